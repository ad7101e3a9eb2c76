' Queries unit-cost variation per warehouse and shows the result in a grid that can be exported to
' Excel or used to open a product's kardex. A query runs on the hiloDatos background worker:
' actualizar disables the buttons and starts the worker, actualizar_inicio fills TB or msg_error
' off the UI thread, and actualizar_fin restores the UI and binds TB. TB and msg_error are the
' only hand-off between those two steps.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic

Public Class VariacionCostoUnitario

    ''' <summary>
    ''' Holds the last query result and is bound to the grid only when the query raised no
    ''' exception.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Starts as Nothing, which VB string comparison treats as equal to "", so no error is shown
    ''' until a query fails.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New AuditoriaInventarios_BL

    Public Sub inicio()
        ' The default range runs from the first day of the current month to today.
        deFechaInicio.EditValue = New Date(Now.Year(), Now.Month(), 1)
        deFechaFin.EditValue = New Date(Now.Year(), Now.Month(), Now.Day())
        cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
    End Sub

    Public Sub exportar()
        ' GetTempFileName creates its own empty file, and the export goes to a separate path built
        ' by adding a suffix to that name.
        Dim fileXLS As String = My.Computer.FileSystem.GetTempFileName() & "_datos.xls"
        gvPrincipal.ExportToXls(fileXLS)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(fileXLS)
    End Sub
    Public Sub salir()
        Close()
    End Sub

    Public Sub actualizar()
        ' The query needs a warehouse, so it stops here before any controls are disabled.
        If cbAlmacen.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar al menos un almacén.", "", My.Resources.problema)
            Exit Sub
        End If

        ' The buttons that start a query stay disabled until actualizar_fin runs, so
        ' RunWorkerAsync is not called while the worker is busy.
        btnVerKardex.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        lblProgreso.Visible = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        hiloDatos.RunWorkerAsync()
    End Sub

#Region "Metodos para actualizacion multithreading"
    Public Sub actualizar_inicio()
        Try
            ' Only the end date and the warehouse reach the query, and the first argument is
            ' Nothing.
            Me.TB = BL.VariacionCostoUnitario(Nothing, deFechaFin.EditValue, cbAlmacen.EditValue)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub actualizar_fin()
        btnVerKardex.Enabled = True
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        lblProgreso.Visible = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' Clearing the message lets the next successful run bind its data.
            msg_error = ""
        Else
            Me.gcPrincipal.DataSource = TB
            Me.gvPrincipal.BestFitColumns()
        End If
    End Sub
#End Region

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnVerKardex_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerKardex.ItemClick
        Kardex_Producto()
    End Sub

    Public Sub Kardex_Producto()
        Dim kardex As New KardexProducto

        ' With no focused row the cell value is Nothing, which compares equal to "", so the error
        ' alert is shown.
        If (gvPrincipal.GetFocusedRowCellValue("codigo_producto") <> "") Then
            kardex.MdiParent = Me.MdiParent
            kardex.Codigo_Almacen = gvPrincipal.GetFocusedRowCellValue("idalmacen")
            kardex.Id_Registro = gvPrincipal.GetFocusedRowCellValue("codigo_producto")
            Dim fechaFin As Date = deFechaFin.EditValue
            ' The kardex starts on January 1 of the end date's year, so an end date in March
            ' covers January through that March date.
            kardex.Fecha_Ini = "01/01/" & fechaFin.Year
            kardex.Fecha_Fin = fechaFin
            kardex.Costos = True
            If kardex.Visible Then
                kardex.Focus()
                kardex.Cargar_Datos()
            Else
                kardex.Show()
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
