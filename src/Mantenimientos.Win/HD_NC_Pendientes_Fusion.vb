' Loads the list of pending NC records from Help_Desk_BL into the grid without freezing the form,
' and offers refresh, Excel export and close. A refresh calls actualizar, which shows the progress
' bar, locks the controls and starts hiloDatos. On that worker thread actualizar_inicio fills TB
' or stores the failure text in msg_error. When the worker completes, actualizar_fin unlocks the
' controls and then either shows the error or binds TB to the grid.
Imports DevExpress.XtraEditors

Public Class HD_NC_Pendientes_Fusion
    Dim TB As New DataTable
    Dim msg_error As String

    ''' <summary>
    ''' Runs on the worker thread, so it changes no controls; any exception becomes a message for
    ''' actualizar_fin to show.
    ''' </summary>
    Public Sub actualizar_inicio()
        Try
            TB = TelviZo.BusinessLogic.Help_Desk_BL.ListaNCPendientes()
        Catch ex As System.Exception
            msg_error = ex.Message()
        End Try
    End Sub

    Public Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        ' msg_error starts as Nothing, which VB treats as equal to "", so a first successful load
        ' takes the Else branch.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "No se pudieron cargar los datos pendientes", msg_error, My.Resources.problema)
            ' Cleared so the next refresh is not reported as failed.
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs)
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Sub inicio()
        actualizar()
    End Sub
    Sub exportar()
        ' GetTempFileName creates an empty temp file, and the added suffix makes a different path
        ' ending in .xls.
        Dim path As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"

        gvPrincipal.ExportToXls(path)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the export in whatever program the system associates with .xls.
        Process.Start(path)
    End Sub
    Sub salir()
        Me.Close()
    End Sub
    Sub actualizar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' Locking the controls here keeps a second click from starting the worker while a load is
        ' running.
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()
    End Sub
    Sub bloqueaBotones(ByVal sw As Boolean)
        For Each ctrl As Object In gcPrincipal.Controls
            If TypeOf ctrl Is LookUpEdit Or TypeOf ctrl Is SimpleButton Or TypeOf ctrl Is DateEdit Or TypeOf ctrl Is SpinEdit Or TypeOf ctrl Is TextEdit Then
                ctrl.enabled = sw
            End If
            If TypeOf ctrl Is UC_Buscador_Nuevo Then
                ctrl.enabled = sw
            End If
        Next
        For Each tool As Object In BarManager1.Items
            If TypeOf tool Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Large buttons with a non-empty Tag are left out of the locking.
                If tool.tag = "" Then
                    tool.enabled = sw
                End If
            End If
        Next
    End Sub
End Class
