' Shows a cost-of-sales grid for a chosen date range and lets the user recalculate and drill into
' the listed products. A refresh runs Varios_BL.costoVenta on the hiloDatos worker, and its
' completion handler binds the result to the grid. A recalculation runs on BackgroundWorker1,
' calling RecalculaDetalleKardex for each warehouse and product row, and then triggers a refresh.
' Both workers hand errors to the UI thread through msg_error. Row actions open kardex or
' movement-analysis forms seeded with the focused product and this form's dates.
Imports RabbitMQ.Client
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports SPM.Win
Imports Util
Imports Util_vb
Imports Notificaciones

Public Class CostoVentas
    Inherits DevExpress.XtraEditors.XtraForm

#Region "\\ Declaraciones \\"
    ''' <summary>
    ''' Written by the refresh worker and bound to the grid on completion; a failed query leaves the
    ''' previous table here, but actualizar_fin exits before rebinding it.
    ''' </summary>
    Dim TB As DataTable = New DataTable()
    ''' <summary>
    ''' Set only inside the workers' catch blocks and cleared by the completion handlers; in VB an
    ''' uninitialised Nothing compares equal to "", so the first run counts as error-free.
    ''' </summary>
    Dim msg_error As String

    Dim BL
#End Region
    Sub inicio()
        ' Default range runs from the first of the current month to today; a run on the 17th gives
        ' the 1st through the 17th.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
    End Sub

#Region "Permisos"
    Sub nuevo()
        Dim objFrm As New Liquidaciones()

        objFrm.ShowDialog()

        If objFrm.Tag = "1" Then 'Indica que es necesario actualizar

            Call actualizar()

        End If

    End Sub

    Sub editar()

    End Sub

    Sub anular()

        Dim Mensaje_Confirmacion As Mensaje_Confirmacion

        ' Rows whose state code is "02" get no confirmation prompt at all.
        If gvPrincipal.GetFocusedRowCellValue("CODIGO_ESTADO") <> "02" Then
            Mensaje_Confirmacion = New Mensaje_Confirmacion

            Mensaje_Confirmacion.Titulo = "Pregunta"
            Mensaje_Confirmacion.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            Mensaje_Confirmacion.ShowDialog()

            If Mensaje_Confirmacion.Respuesta Then
            End If
        End If
    End Sub

    Sub eliminar()
        Dim Mensaje_Confirmacion As Mensaje_Confirmacion
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
            Mensaje_Confirmacion = New Mensaje_Confirmacion
            Mensaje_Confirmacion.Titulo = "Pregunta"
            Mensaje_Confirmacion.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            Mensaje_Confirmacion.ShowDialog()
            If Mensaje_Confirmacion.Respuesta Then
            End If
        End If
    End Sub

    Sub exportar()
        ' GetTempFileName creates an empty temp file, and appending the suffix yields a second,
        ' distinct path that ExportToXls then creates.
        Dim archivo_temporal As String = My.Computer.FileSystem.GetTempFileName + "_datos.xls"

        gvPrincipal.ExportToXls(archivo_temporal)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)

        ' Opens the file with whatever program the system associates with .xls.
        System.Diagnostics.Process.Start(archivo_temporal)
    End Sub

    Sub auditoria()
        ' Nothing is shown for rows without an audit id.
        If gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA") <> Nothing Then
            Dim objFrmAuditoria As New Ver_Auditoria
            objFrmAuditoria.Id_Registro = CInt(gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA"))
            objFrmAuditoria.ShowDialog()
        End If
    End Sub

    Sub salir()
        Me.Close()
    End Sub

#End Region
    ''' <summary>
    ''' Controls are disabled before starting the worker so the user cannot queue another refresh
    ''' while hiloDatos is busy; RunWorkerAsync raises InvalidOperationException on a busy worker.
    ''' </summary>
    Sub actualizar()
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread; exceptions are caught into msg_error instead of surfacing through
    ''' RunWorkerCompleted's e.Error, which the completion handler never reads.
    ''' </summary>
    Sub actualizar_inicio()
        Try
            TB = TelviZo.BusinessLogic.Varios_BL.costoVenta(CDate(deFechaInicio.EditValue), CDate(deFechaFin.EditValue))
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread; controls are restored before the error check so a failed query still
    ''' leaves the form usable.
    ''' </summary>
    Sub actualizar_fin()
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        If msg_error <> "" Then
            ' The fixed caption text is followed by the real exception message, and the message is
            ' cleared so the next run starts clean.
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.Resources.problema)
            msg_error = ""
            Exit Sub
        End If

        gcPrincipal.DataSource = TB
        ' Column widths are refitted after each rebind because the returned columns' content
        ' changes with the date range.
        gvPrincipal.BestFitColumns()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Call nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Call editar()
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Call anular()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Call eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Call exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Call actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Call auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Call salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        Call actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        Call actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Call actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        Kardex_Producto()
    End Sub

    Private Sub btnVerKardex_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerKardex.ItemClick
        Kardex_Producto()
    End Sub


    Sub Kardex_Producto()
        Dim frm As New KardexProducto
        Dim Fecha As Date
        ' A blank product code on the focused row means nothing usable is selected.
        If gvPrincipal.GetFocusedRowCellValue("codigo_producto") <> "" Then
            frm.MdiParent = Me.MdiParent
            frm.Codigo_Almacen = CInt(gvPrincipal.GetFocusedRowCellValue("Idalmacen"))
            frm.Id_Registro = CStr(gvPrincipal.GetFocusedRowCellValue("codigo_producto"))

            Fecha = CDate(deFechaFin.EditValue)

            ' The kardex covers year-to-date up to this form's end date: an end date in year Y
            ' gives 1 January of Y as the start. "01/01/" parses to the same day whether the
            ' culture reads day or month first.
            frm.Fecha_Ini = CDate("01/01/" & CStr(Fecha.Year))
            frm.Fecha_Fin = Fecha

            ' Costos is switched on before the form is shown, so the kardex opens with it already
            ' set.
            frm.Costos = True
            If frm.Visible = True Then
                frm.Focus()
                frm.Cargar_Datos()
            Else
                frm.Show()
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.Resources.problema)
        End If
    End Sub

    Private Sub btnRecalcular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecalcular.ItemClick
        recalcular()
    End Sub

    Sub recalcular()
        ' Both workers share msg_error and the same buttons, so a recalculation is silently
        ' refused while either is running.
        If BackgroundWorker1.IsBusy = True OrElse hiloDatos.IsBusy = True Then
            Exit Sub
        End If

        ' Recalculation touches every listed product, so it requires explicit confirmation.
        If Not Util.confirmacion("Pregunta", "¿Esta seguro de recalcular todos los códigos?") Then
            Exit Sub
        End If

        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        ' Export is also disabled here, unlike in a plain refresh, so the grid being walked is not
        ' exported mid-run.
        btnExportar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Walks the grid's current rows by index and recalculates each product's kardex detail for the
    ''' year of the start date. The first exception ends the loop, and rows already processed stay
    ''' recalculated.
    ''' </summary>
    Sub recalculaInicio()
        Try
            Dim Fecha As Date
            Dim i As Integer

            Fecha = CDate(deFechaInicio.EditValue)

            For i = 0 To gvPrincipal.RowCount - 1
                ' Rows with warehouse id 0 are skipped rather than sent to the recalculation.
                If gvPrincipal.GetRowCellValue(i, "Idalmacen") = 0 Then
                    Continue For
                End If
                ConsultasStock_BL.RecalculaDetalleKardex(CInt(gvPrincipal.GetRowCellValue(i, "Idalmacen")), CStr(gvPrincipal.GetRowCellValue(i, "codigo_producto")), Fecha.Year)
            Next

        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' On success it starts a refresh so the grid shows the recalculated costs; on error no refresh
    ''' is done and the grid keeps its earlier figures.
    ''' </summary>
    Sub RecalculaFin()
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        btnExportar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.Resources.problema)
            msg_error = ""
            Exit Sub
        End If

        AlertControl1.Show(Me, "Éxito", "Se recalcularon todos los productos.", "", My.Resources.Resources.ok)
        actualizar()
    End Sub


    Private Sub BackgroundWorker1_DoWork1(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        recalculaInicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        RecalculaFin()
    End Sub

    Private Sub btnAnalisisMov_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisMov.ItemClick
        AnalisisMov()
    End Sub

    Sub AnalisisMov()
        ' Same selection check as the kardex action: a blank product code aborts with an alert.
        If gvPrincipal.GetFocusedRowCellValue("codigo_producto") = "" Then
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.Resources.problema)
            Exit Sub
        End If

        Dim frm As New AnalisisMovimientos
        frm.MdiParent = Me.MdiParent
        ' The analysis form is pre-filled with the focused product and this form's range, and
        ' shown modeless as a child of the same MDI parent.
        frm.txtFlitro.EditValue = gvPrincipal.GetFocusedRowCellValue("codigo_producto")
        frm.deFechaInicio.EditValue = deFechaInicio.EditValue
        frm.deFechaFin.EditValue = deFechaFin.EditValue
        frm.flag_interfaz = "S"
        frm.Show()
    End Sub


End Class
