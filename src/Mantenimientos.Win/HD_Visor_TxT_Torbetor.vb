' Loads a help-desk list from Help_Desk_BL into the gcPrincipal grid without freezing the form,
' and lets the user refresh it, export it to Excel or close the form. Loading runs from the
' constructor and on refresh: actualizar shows progress, the hiloDatos worker fills TB or
' msg_error off the UI thread, and the completion handler then either alerts or binds TB.
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Public Class HD_Visor_TxT_Torbetor
    ''' <summary>
    ''' The worker thread writes this, and it is bound to the grid only on success, so a failed load
    ''' leaves the previous rows shown.
    ''' </summary>
    Dim TB As New DataTable
    Dim msg_error As String

    Public Sub New()
        InitializeComponent()
        actualizar()
    End Sub

    Sub inicio()
        'cargar pantalla 
        actualizar()
    End Sub
    Sub exportar()
        ' GetTempFileName creates an empty temp file, and the suffix makes a separate .xls path
        ' beside it, which Process.Start opens with its associated program.
        Dim a As String = My.Computer.FileSystem.GetTempFileName() + "_datos.xls"
        gvPrincipal.ExportToXls(a)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(a)
    End Sub
    Sub salir()
        Me.Close()
    End Sub
    Sub actualizar() 'carga inicial de datos
        beProgreso.Visibility = BarItemVisibility.Always
        ' Disabling refresh while the worker runs prevents RunWorkerAsync being called on a busy
        ' worker, which throws.
        btnActualizar.Enabled = False
        btnExportar.Enabled = False
        hiloDatos.RunWorkerAsync()
    End Sub
    Sub actualizar_inicio() 'lo que se va a procesar en segundo plano
        ' This runs on the worker thread, so it touches no controls and only records the failure
        ' text.
        Try
            TB = CType(Help_Desk_BL.Lista_Txt_Torbetor_HD(), DataTable)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
        'luego regresa donde fue llamado
    End Sub
    Sub actualizar_fin() 'lo que se hace al finalizar el proceso en segundo plano
        beProgreso.Visibility = BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnExportar.Enabled = True

        ' An unset msg_error is Nothing, which VB compares equal to "", so the first load takes
        ' the success branch.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' Clearing the error here lets the next successful refresh bind its data.
            msg_error = ""
        Else
            'aqui fue asignado en el proceso background
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub
    Private Sub btnExportar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs)
        actualizar()
    End Sub

End Class
