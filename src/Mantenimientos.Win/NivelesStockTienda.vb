' Loads store stock levels into a grid for the brands flagged for stores, from a chosen start
' date. From the grid the user can export the data, open the kardex or the movement analysis for
' the focused product, or recalculate the kardex detail of every row shown. The load must run
' first, because it fills the start date and the brand list. Queries run on hiloDatos: actualizar
' starts the worker, actualizar_inicio runs the query and actualizar_fin shows the result.
' Recalculation runs on BackgroundWorker1 the same way: recalcular, then recalculaInicio, then
' RecalculaFin, which reloads the grid. Both workers share msg_error.
Imports TelviZo.BusinessLogic

Public Class NivelesStockTienda

    ''' <summary>
    ''' Result of the last query. It is written on the worker thread and bound to the grid only
    ''' after the worker completes. A failed query leaves the previous table in place.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBMarcas As New DataTable
    ''' <summary>
    ''' An empty value means the last background run succeeded. A worker's catch block sets it, and
    ''' the matching completion routine shows it and resets it. It starts as Nothing, which VB
    ''' compares equal to "", so it also counts as success.
    ''' </summary>
    Private msg_error As String
    Dim BL
    Public Sub inicio()
        ' Any day of the current month gives day 1 of that same month and year.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        ' Passes a filter so that only brands with flag_marca_tienda = 'S' are listed; a null flag
        ' counts as 'N'.
        TBMarcas = Marca_BL.Listar_Todos("ISNULL(flag_marca_tienda,'N')='S'")
        cboMarcas.Properties.DataSource = TBMarcas
    End Sub
    Public Sub nuevo()
        Dim f As New Liquidaciones
        f.ShowDialog()
        ' The dialog sets Tag to "1" to ask for a reload; any other value skips it.
        If f.Tag = "1" Then
            actualizar()
        End If
    End Sub
    Public Sub editar()
    End Sub
    Public Sub anular()
        If gvPrincipal.GetFocusedRowCellValue("CODIGO_ESTADO") <> "02" Then
            Dim f As New Mensaje_Confirmacion
            f.Titulo = "Pregunta"
            f.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            f.ShowDialog()
            If f.Respuesta = True Then
            End If
        End If
    End Sub

    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
            Dim f As New Mensaje_Confirmacion
            f.Titulo = "Pregunta"
            f.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            f.ShowDialog()
            If f.Respuesta = True Then
            End If
        End If
    End Sub

    Public Sub exportar()
        ' The appended .xls name lets Process.Start open the file with whatever program handles
        ' that extension.
        Dim nombre_archivo = My.Computer.FileSystem.GetTempFileName() & "_datos.xls"
        gvPrincipal.ExportToXls(nombre_archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(nombre_archivo)
    End Sub


    Public Sub auditoria()

        ' The audit view opens only when the focused row has an IDAUDITORIA value.
        If gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA") <> Nothing Then
            Dim f As New Ver_Auditoria
            f.Id_Registro = gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA")
            f.ShowDialog()
        End If

    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()

        ' With no brand selected, no query is started and only an alert is shown.
        If cboMarcas.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Debe seleccionar al menos una marca", "", My.Resources.problema)
            Exit Sub
        End If

        ' Disabling the triggers matters because calling RunWorkerAsync on a busy BackgroundWorker
        ' throws InvalidOperationException.
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()
    End Sub
    Public Sub actualizar_inicio()

        Try
            ' The brand selection is sent to the query as one string, together with the start
            ' date.
            Dim VALOR As String = cboMarcas.EditValue
            TB = Varios_BL.NivelesStockTienda(deFechaInicio.EditValue, VALOR)
        Catch ex As Exception
            ' The message is kept for actualizar_fin, which runs on the UI thread and can show an
            ' alert.
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub actualizar_fin()

        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' The buttons and the progress bar are reset before this check, so they recover on both
        ' success and failure.
        If msg_error <> "" Then
            ' The fixed text shows in the alert body, and the exception message goes into the
            ' hot-tracked text argument.
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            ' On error, the grid keeps showing the previous data.
            Return
        End If

        gcPrincipal.DataSource = TB
        ' Column widths are fitted only after binding, so they match the new rows.
        gvPrincipal.BestFitColumns()
    End Sub
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        nuevo()
    End Sub


    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    ''' <summary>
    ''' DoWork runs on a pool thread; RunWorkerCompleted comes back on the UI thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub


    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub


    ''' <summary>
    ''' Despite its name, this handler is wired to DoubleClick.
    ''' </summary>
    Private Sub gcPrincipal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcPrincipal.DoubleClick
        Kardex_Producto()
    End Sub

    Private Sub btnVerKardex_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerKardex.ItemClick
        Kardex_Producto()
    End Sub
    Sub Kardex_Producto()
        ' A new form instance is created on every call.
        Dim f As New KardexProducto
        ' When no row is focused the value is Nothing, which compares equal to "", so the error
        ' alert appears.
        If gvPrincipal.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim hoy As Date = Date.Now
            f.MdiParent = Me.MdiParent
            f.Codigo_Almacen = gvPrincipal.GetFocusedRowCellValue("Idalmacen")
            f.Id_Registro = gvPrincipal.GetFocusedRowCellValue("codigo_producto")
            ' The range runs from January 1 of the current year up to now. Day and month are both
            ' 01, so the day/month order of the culture does not change the result.
            f.Fecha_Ini = "01/01/" & hoy.Year
            f.Fecha_Fin = hoy
            f.Costos = True
            If f.Visible Then
                f.Focus()
                f.Cargar_Datos()
            Else
                f.Show()
            End If

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub

    Private Sub btnRecalcular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecalcular.ItemClick
        recalcular()
    End Sub

    Public Sub recalcular()
        ' Ignores the request while a recalculation or a query is still running.
        If BackgroundWorker1.IsBusy = True Or hiloDatos.IsBusy = True Then
            Exit Sub
        End If
        ' Nothing is disabled or started unless the user confirms.
        If Util.confirmacion("Pregunta", "¿Esta seguro de recalcular todos los códigos?") Then
            btnBuscar.Enabled = False
            btnActualizar.Enabled = False
            ' Export and the grid are also disabled, because recalculaInicio reads the grid rows
            ' while it runs.
            btnExportar.Enabled = False
            gcPrincipal.Enabled = False
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Runs on BackgroundWorker1's thread. RowCount counts only the rows the view currently shows,
    ''' so a filter typed in the auto-filter row limits which products are recalculated; the grid is
    ''' disabled while it runs, so its rows hold still. The first exception stops the loop, and rows
    ''' already processed stay recalculated.
    ''' </summary>
    Public Sub recalculaInicio()
        Try

            Dim fecha As Date
            ' Only the year of the start date is used. Any start date in a given year recalculates
            ' that year's kardex.
            fecha = deFechaInicio.EditValue
            For i = 0 To gvPrincipal.RowCount - 1
                ' Rows whose warehouse id is 0 are skipped and never recalculated.
                If gvPrincipal.GetRowCellValue(i, "Idalmacen") = 0 Then

                    Continue For
                End If
                ' Each visible row sends its warehouse, product code and year to the
                ' recalculation, one row at a time.
                TelviZo.BusinessLogic.ConsultasStock_BL.RecalculaDetalleKardex(gvPrincipal.GetRowCellValue(i, "Idalmacen"), gvPrincipal.GetRowCellValue(i, "codigo_producto"), fecha.Year)
            Next

        Catch ex As Exception
            msg_error = ex.Message
        End Try


    End Sub

    Public Sub RecalculaFin()
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        btnExportar.Enabled = True
        gcPrincipal.Enabled = True

        ' When an error stopped the loop, the success alert and the reload are both skipped.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Return
        End If

        AlertControl1.Show(Me, "Éxito", "Se recalcularon todos los productos.", "", My.Resources.ok)

        ' The reload goes through actualizar. If no brand is selected by then, only the brand
        ' alert is shown.
        actualizar()
    End Sub

    Private Sub BackgroundWorker1_DoWork1(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        recalculaInicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        RecalculaFin()
    End Sub


    Private Sub btnAnalisisMov_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisMov.ItemClick
        AnalisisMov()
    End Sub
    Sub AnalisisMov()
        ' This uses the same focused-row check as Kardex_Producto, so an unfocused grid or an
        ' empty product code shows the alert.
        If gvPrincipal.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim f As New AnalisisMovimientos
            f.MdiParent = Me.MdiParent
            ' The analysis form receives the product code as its filter and the same start date.
            ' flag_interfaz is set to "S" before Show.
            f.txtFlitro.EditValue = gvPrincipal.GetFocusedRowCellValue("codigo_producto")
            f.deFechaInicio.EditValue = deFechaInicio.EditValue
            f.flag_interfaz = "S"
            f.Show()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
