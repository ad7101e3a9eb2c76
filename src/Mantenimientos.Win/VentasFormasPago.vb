' Shows a sales-by-payment-method report for a chosen date range in a DevExpress grid. On load,
' the range defaults to the current month up to today. Actualizar or Buscar disables the inputs,
' shows a progress item and runs hiloDatos in the background. The worker fills the shared TB table
' or stores the exception text in msg_error. The completion handler, back on the UI thread,
' re-enables the controls and then shows that error or binds TB to the grid.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Data


Public Class VentasFormasPago
    ''' <summary>
    ''' Written on the worker thread and bound to the grid only in actualizar_fin, after the worker
    ''' has finished.
    ''' </summary>
    Dim TB As New DataTable 'tabla de datos principal
    ''' <summary>
    ''' A non-empty value means the last query failed; actualizar_fin shows it and clears it so the
    ''' next run starts clean.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New Documento_Transaccion_BL

#Region "METODOS"
    Sub inicio()
        ' Example: opened on the 17th, the range runs from the 1st to the 17th of the current
        ' month.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
    End Sub

    Sub exportar()
        ' Appending a suffix to the temp name gives a new path beside the empty file
        ' GetTempFileName creates, so the export does not write over it.
        Dim path_excel As String = My.Computer.FileSystem.GetTempFileName & "_MillasBenefit.xlsX"
        gvPrincipal.ExportToXlsx(path_excel)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the workbook with the program the system associates with xlsx files.
        System.Diagnostics.Process.Start(path_excel)

    End Sub

    Sub salir()
        Me.Close()
    End Sub

    Sub actualizar()
        beProgreso.Visibility = BarItemVisibility.Always
        bloqueaBotones(False)
        ' Controls are disabled first to keep a second run from starting while the worker is busy,
        ' since RunWorkerAsync throws if called again before it finishes.
        hiloDatos.RunWorkerAsync()
    End Sub

    Sub bloqueaBotones(ByVal sw As Boolean)
        For Each c In GroupControl1.Controls
            If TypeOf c Is LookUpEdit Or TypeOf c Is SimpleButton Or TypeOf c Is DateEdit Or TypeOf c Is SpinEdit Or TypeOf c Is TextEdit Then
                c.enabled = sw
            End If
            If TypeOf c Is UC_Buscador_Nuevo Then
                c.enabled = sw
            End If
        Next

        For Each c In BarManager1.Items
            If TypeOf c Is BarLargeButtonItem Then
                ' Bar buttons that carry a Tag are skipped, so their enabled state is left as it
                ' is.
                If c.tag = "" Then
                    c.enabled = sw
                End If
            End If
        Next
    End Sub

    Sub actualizar_inicio()
        Try
            ' Runs on the background thread; any exception is caught here so the completion
            ' handler can report it instead of the worker failing.
            TB = Documento_Transaccion_BL.VentasFormasPago(deFechaInicio.Text, deFechaFin.Text)

        Catch ex As Exception
            msg_error = ex.Message

        End Try


    End Sub

    Sub actualizar_fin()
        Dim col As GridColumn
        beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)

        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            For Each col In gvPrincipal.Columns
                If col.FieldName = "DOCUMENTO" Then
                    ' Makes the DOCUMENTO column's summary count rows, giving the number of
                    ' documents returned.
                    col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
                End If
            Next
            gvPrincipal.BestFitColumns()

        End If

    End Sub


#End Region

#Region "PRINCIPALES"
    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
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
#End Region

#Region "EVENTOS LOCALES"
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
#End Region

    ''' <summary>
    ''' Loading only sets the default dates; no query runs until the user asks for one.
    ''' </summary>
    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
End Class
