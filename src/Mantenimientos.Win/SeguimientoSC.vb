' Shows purchase requests for a date range and, one level at a time, the purchase orders and
' proformas of the clicked request and the detail lines of the clicked order or proforma. Each
' level uses the same three steps: a UI method disables controls, shows the progress bar and
' starts a BackgroundWorker; DoWork calls a business-logic method and stores the result in a
' DataTable field, catching exceptions into msg_error; RunWorkerCompleted either shows an alert or
' binds that table to its grid. There are four workers (hiloDatos, BackgroundWorker1, bwCompras,
' bwProforma), and they share msg_error.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class SeguimientoSC
    ''' <summary>
    ''' Request list filled by actualizar_inicio on the worker thread and bound to gcSolicitudes in
    ''' actualizar_fin.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Order and proforma headers for the focused request, filled together by BuscarSCInicio; the
    ''' Detalle tables hold the lines of the focused order or proforma.
    ''' </summary>
    Dim TBOC As New DataTable
    Dim TBOCDetalle As New DataTable
    Dim TBPF As New DataTable
    Dim TBPFDetalle As New DataTable

    ''' <summary>
    ''' Set in every worker's catch and read and cleared by the next completion handler that runs;
    ''' an unset (Nothing) value compares equal to "" in VB, so it counts as no error.
    ''' </summary>
    Dim msg_error As String
    Sub inicio()

        ' The default range runs from the first day of the current month to today, and the list
        ' loads right away.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub

    Sub nuevo()
        actualizar()

    End Sub
    Sub editar()
        If gvSolicitudes.GetFocusedRowCellValue("") <> Nothing Then
            actualizar()
        End If
    End Sub
    Sub anular()
        If gvSolicitudes.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim a As New Mensaje_Confirmacion
        End If
    End Sub

    Sub eliminar()
        If gvSolicitudes.GetFocusedRowCellValue("") <> Nothing Then
            Dim a As New Mensaje_Confirmacion
        End If
    End Sub
    Sub exportar()
        ' GetTempFileName creates an empty temp file; adding the suffix gives a different path
        ' ending in .xls, which the export writes and Process.Start then opens with the
        ' application associated with that extension.
        Dim tmpName As String = My.Computer.FileSystem.GetTempFileName + "_datos.xls"
        gvSolicitudes.ExportToXls(tmpName)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(tmpName)
    End Sub
    Sub auditoria()
        ' Opens the audit viewer only when the focused row has an idauditoria value.
        If gvSolicitudes.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Dim a As New Ver_Auditoria
            a.Id_Registro = gvSolicitudes.GetFocusedRowCellValue("idauditoria")
            a.ShowDialog()
        End If
    End Sub
    Sub salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reloads the request list; the buttons are disabled because RunWorkerAsync throws if
    ''' hiloDatos is already running.
    ''' </summary>
    Sub actualizar()
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()

        ' The order, proforma and detail grids belong to the previously focused request, so they
        ' are cleared while the list reloads.
        gcOrdenCompra.DataSource = Nothing
        gvOrdenCompra.RefreshData()
        gcDetalleOC.DataSource = Nothing
        gvDetalleOC.RefreshData()
        gcProforma.DataSource = Nothing
        gvProformas.RefreshData()
        gcDetallePF.DataSource = Nothing
        gvDetallePF.RefreshData()
    End Sub

    Sub actualizar_inicio()
        Try
            ' Filters are read from the form's controls inside DoWork; chkResumen's value is
            ' passed through as the summary flag.
            TB = Compra_Solicitud_BL.traerSolicitudesPorCodigo(CDate(deFechaInicio.EditValue), CDate(deFechaFin.EditValue), cboProductos.Codigo, chkResumen.EditValue)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Sub buscarSC()
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' The request grid is locked so that the focused row BuscarSCInicio reads on the worker
        ' thread cannot change mid-load.
        gcSolicitudes.Enabled = False
        BackgroundWorker1.RunWorkerAsync()

        gcOrdenCompra.DataSource = Nothing
        gvOrdenCompra.RefreshData()
        gcDetalleOC.DataSource = Nothing
        gvDetalleOC.RefreshData()
        gcProforma.DataSource = Nothing
        gvProformas.RefreshData()
        gcDetallePF.DataSource = Nothing
        gvDetallePF.RefreshData()

    End Sub

    Sub BuscarSCInicio()
        Try
            ' Both header queries use the same idsolicitud and codigo_producto; if the first
            ' throws, TBPF keeps its previous contents and only the error is shown.
            TBOC = Compra_Orden_BL.listaCabeceraPorSC(gvSolicitudes.GetFocusedRowCellValue("idsolicitud"), gvSolicitudes.GetFocusedRowCellValue("codigo_producto"))

            TBPF = Compra_Proforma_BL.ListaCabeceraPorSC(gvSolicitudes.GetFocusedRowCellValue("idsolicitud"), gvSolicitudes.GetFocusedRowCellValue("codigo_producto"))


        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Sub buscarSCFin()
        ' The request-list worker can still be running, because clicking a request starts
        ' BackgroundWorker1 without waiting for it, so these buttons come back only once hiloDatos
        ' is idle.
        btnAuditoria.Enabled = Not hiloDatos.IsBusy
        btnBuscar.Enabled = Not hiloDatos.IsBusy
        btnActualizar.Enabled = Not hiloDatos.IsBusy
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        gcSolicitudes.Enabled = True
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' Detail grids stay empty, as buscarSC left them, until an order or proforma row is
            ' clicked.
            gcOrdenCompra.DataSource = TBOC
            gvOrdenCompra.BestFitColumns()
            gcProforma.DataSource = TBPF
            gvProformas.BestFitColumns()
        End If
    End Sub

    Sub actualizar_fin()
        ' Unlike the other completion handlers, this one re-enables the buttons without checking
        ' the other workers.
        btnAuditoria.Enabled = True
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcSolicitudes.DataSource = TB

            gvSolicitudes.BestFitColumns()
        End If
    End Sub

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    ''' <summary>
    ''' Despite its name, this handler and the next are wired to hiloDatos; the handlers ending in 1
    ''' serve BackgroundWorker1.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub BackgroundWorker1_DoWork1(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        BuscarSCInicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        buscarSCFin()
    End Sub

    Private Sub gcSolicitudes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcSolicitudes.Click
        ' Val gives 0 when no row is focused or the id has no leading digits, so the search starts
        ' only for a positive id.
        If Val(gvSolicitudes.GetFocusedRowCellValue("idsolicitud")) > 0 Then
            buscarSC()
        End If
    End Sub

    
    Private Sub gcOrdenCompra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcOrdenCompra.Click
        traerDetalleOC()
    End Sub
    ''' <summary>
    ''' Locks the request and order grids so the focused idorden read in traerDetalleOCInicio stays
    ''' fixed while bwCompras runs.
    ''' </summary>
    Sub traerDetalleOC()
        gcSolicitudes.Enabled = False
        gcOrdenCompra.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bwCompras.RunWorkerAsync()
    End Sub
    Sub traerDetalleOCInicio()
        Try
            ' Loads the lines of the order focused when the grid was clicked.
            TBOCDetalle = Compra_Orden_BL.Listar_Todos_Detalles(gvOrdenCompra.GetFocusedRowCellValue("idorden"))
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Sub traerDetalleOCFin()
        gcSolicitudes.Enabled = True
        gcOrdenCompra.Enabled = True
        ' Search and refresh stay off if a request-list load is still running, matching
        ' buscarSCFin.
        btnBuscar.Enabled = Not hiloDatos.IsBusy
        btnActualizar.Enabled = Not hiloDatos.IsBusy
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcDetalleOC.DataSource = TBOCDetalle

            gvDetalleOC.BestFitColumns()
        End If
    End Sub

    Private Sub bwCompras_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwCompras.DoWork
        traerDetalleOCInicio()
    End Sub

    Private Sub bwCompras_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwCompras.RunWorkerCompleted
        traerDetalleOCFin()
    End Sub
    ''' <summary>
    ''' Same sequence as traerDetalleOC, but for the proforma grid and bwProforma; the two detail
    ''' loads use separate workers and tables, so both can run at once.
    ''' </summary>
    Sub traerDetalleProforma()
        gcSolicitudes.Enabled = False
        gcProforma.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bwProforma.RunWorkerAsync()
    End Sub
    Sub traerDetelleProformaInicio()
        Try
            ' Loads the lines of the proforma focused when the grid was clicked.
            TBPFDetalle = Compra_Proforma_BL.Listar_Todos_Detalles(gvProformas.GetFocusedRowCellValue("idproforma"))
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Sub traerdetalleProformaFin()
        gcSolicitudes.Enabled = True
        gcProforma.Enabled = True
        ' Re-enables only what the request-list worker is not still holding.
        btnBuscar.Enabled = Not hiloDatos.IsBusy
        btnActualizar.Enabled = Not hiloDatos.IsBusy
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcDetallePF.DataSource = TBPFDetalle

            gvDetallePF.BestFitColumns()
        End If
    End Sub

    Private Sub gcProforma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcProforma.Click
        traerDetalleProforma()
    End Sub

    Private Sub bwProforma_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwProforma.DoWork
        traerDetelleProformaInicio()
    End Sub

    Private Sub bwProforma_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwProforma.RunWorkerCompleted
        traerdetalleProformaFin()
    End Sub

    
    ''' <summary>
    ''' Shows the order number and order and request quantity columns only in summary mode; changing
    ''' the box does not reload, and the flag takes effect at the next actualizar.
    ''' </summary>
    Private Sub Resumen_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkResumen.CheckedChanged

        If chkResumen.EditValue Then
            colNroOC.Visible = True
            colCantidadOC.Visible = True
            colCantidadSC.Visible = True
        Else
            colNroOC.Visible = False
            colCantidadOC.Visible = False
            colCantidadSC.Visible = False

        End If
    End Sub
End Class
