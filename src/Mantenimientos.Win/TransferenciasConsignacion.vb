' Lists transfer orders between two dates, shows the lines of the order the user clicks, and lets
' the user open, cancel, delete or export them. The list loads on the hiloDatos worker and the
' lines load on BackgroundWorker1. Each *_inicio method runs on its worker and only fills a shared
' table or records an error message. The matching *_fin method then binds that table to its grid
' and reports the error. While the list loads, the bar buttons and filter controls stay disabled.
' nuevo needs lines already loaded for the focused order.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class TransferenciasConsignacion

    ''' <summary>
    ''' TB holds the order list and TBDet holds the lines of the selected order. Each is replaced on
    ''' a worker thread and bound to its grid only afterwards.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBDet As New DataTable
    ''' <summary>
    ''' Receives a copy of the edited lines when the edit dialog reports success.
    ''' </summary>
    Dim TBTemp As New DataTable
    Dim msg_error As String
    Dim msg_error_det As String
    Dim BE As New Kardex_BE
    Dim BEMovimiento As New Almacen_Movimiento_BE
    ''' <summary>
    ''' BLPedidos runs the queries, while BL runs the cancel and delete calls on the same business
    ''' class.
    ''' </summary>
    Dim BLPedidos As New Pedidos_BL
    Dim BL As New TelviZo.BusinessLogic.Pedidos_BL

    Private _idmodulo As Integer

    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(value As Integer)
            _idmodulo = value
        End Set
    End Property

    Public Sub inicio()
        ' The range defaults to the first day of the current month through today, so on the 17th
        ' the search covers days 1 to 17.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub

    Public Sub nuevo()
        Try
            ' An empty TBDet means no lines were loaded for the focused order, either because
            ' nothing was clicked or because the focus moved and cleared them.
            If TBDet.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Transferencia.", "", My.Resources.problema)
                Exit Sub
            End If

            Dim frm As New TransferenciasConsignacionEdit
            ' The dialog gets a copy of the lines, so the edits it makes never reach TBDet
            ' directly.
            frm.TB = TBDet.Copy
            frm.fecha_TRF = CDate(gvPrincipal.GetFocusedRowCellValue("fecha_emision"))
            frm.mdi = Me.MdiParent
            ' IIf evaluates both branches, and a null cell falls back to 0, "" or "N" depending on
            ' the field.
            frm.idalmacen_origen = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("idalmacen_origen")), 0, gvPrincipal.GetFocusedRowCellValue("idalmacen_origen"))
            frm.idalmacen_destino = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("idalmacen_destino")), 0, gvPrincipal.GetFocusedRowCellValue("idalmacen_destino"))
            frm.almacen_origen = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("almacen_origen")), 0, gvPrincipal.GetFocusedRowCellValue("almacen_origen"))
            frm.almacen_destino = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("almacen_destino")), "", gvPrincipal.GetFocusedRowCellValue("almacen_destino"))
            frm.idpersona = gvPrincipal.GetFocusedRowCellValue("idpersona")
            frm.idsucursal_destino = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("idsucursal_destino")), 0, gvPrincipal.GetFocusedRowCellValue("idsucursal_destino"))
            frm.Id = gvPrincipal.GetFocusedRowCellValue("idpedido")
            frm.idtipo = gvPrincipal.GetFocusedRowCellValue("idtipo")
            frm.tipo = gvPrincipal.GetFocusedRowCellValue("tipo")
            frm.idpedido_tipo = gvPrincipal.GetFocusedRowCellValue("idpedido_tipo")
            frm.idmovimiento_referencia = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("idmovimiento_referencia")), 0, gvPrincipal.GetFocusedRowCellValue("idmovimiento_referencia"))
            frm.flag_txd = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("flag_txd")), "N", gvPrincipal.GetFocusedRowCellValue("flag_txd"))
            frm.padre = Me
            frm.ShowDialog()
            ' A Tag of "1" from the dialog is the only case that keeps its edited table.
            If frm.Tag = "1" Then
                TBTemp = frm.TB.Copy
            End If

            ' Unbinding and rebinding both grids forces a redraw. Clearing TBDet means the user
            ' must click the order again to see its lines.
            gcPrincipal.DataSource = Nothing
            gcDetalle.DataSource = Nothing
            gcPrincipal.DataSource = TB
            gcPrincipal.RefreshDataSource()
            TBDet.Clear()
            gcDetalle.DataSource = TBDet
            gcDetalle.RefreshDataSource()
            gvPrincipal.BestFitColumns()
            gvPrincipal.RefreshData()
            gvPrincipal.UpdateCurrentRow()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub anular()
        ' Rows whose status code equals "05" are skipped silently, with no message.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim frm As New Mensaje_Confirmacion
            frm.Titulo = "Pregunta"
            frm.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            frm.ShowDialog()
            If frm.Respuesta = True Then
                ' The grid is reloaded only when the business call returns True.
                If BL.Anula(gvPrincipal.GetFocusedRowCellValue("idpedido"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Public Sub eliminar()
        ' Nothing happens unless the focused row yields an id.
        If gvPrincipal.GetFocusedRowCellValue("idpedido") <> Nothing Then
            Dim frm As New Mensaje_Confirmacion
            frm.Titulo = "Pregunta"
            frm.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            frm.ShowDialog()
            If frm.Respuesta = True Then
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idpedido")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Public Sub exportar()
        ' GetTempFileName creates an empty temp file. Appending "_datos.xls" gives a different
        ' path, which becomes the export target that Process.Start then opens with the application
        ' associated with .xls.
        Dim nombre = My.Computer.FileSystem.GetTempFileName + "_datos.xls"
        gvPrincipal.ExportToXls(nombre)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(nombre)
    End Sub

    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' RunWorkerAsync throws if hiloDatos is already running, and locking the buttons first keeps a
    ''' second refresh from being started from the bar.
    ''' </summary>
    Public Sub actualizar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub bloqueaBotones(ByVal sw As Boolean)
        For Each ctrlL In GroupControl1.Controls
            ' Only editors, buttons and the search control placed directly in GroupControl1 are
            ' toggled, so controls nested deeper keep their state.
            If TypeOf ctrlL Is DevExpress.XtraEditors.LookUpEdit Or TypeOf ctrlL Is DevExpress.XtraEditors.SimpleButton Or TypeOf ctrlL Is DevExpress.XtraEditors.DateEdit Or TypeOf ctrlL Is DevExpress.XtraEditors.SpinEdit Or TypeOf ctrlL Is DevExpress.XtraEditors.TextEdit Then
                ctrlL.enabled = sw
            End If
            If TypeOf ctrlL Is UC_Buscador_Nuevo Then
                ctrlL.enabled = sw
            End If
        Next

        For Each item In BarManager1.Items
            If TypeOf item Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Bar items with a non-empty Tag are never toggled. An unset Tag compares equal to
                ' "" in late-bound VB, so untagged items are included.
                If item.tag = "" Then
                    item.enabled = sw
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so a failure is stored in msg_error rather than thrown. When the
    ''' query fails, TB keeps its previous table.
    ''' </summary>
    Public Sub actualizar_inicio()
        Try
            TB = BLPedidos.tranferenciaPedidos(deFechaInicio.EditValue, deFechaFin.EditValue, "")
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub actualizar_fin()
        ' Controls are unlocked before the error check, so a failed load never leaves the form
        ' locked.
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        bloqueaBotones(True)
        ' A msg_error that is Nothing compares equal to "" in VB, so the first load passes this
        ' check. The message is reset after showing, so the next load starts clean.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If
        gcPrincipal.DataSource = TB
        gvPrincipal.BestFitColumns()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnAnular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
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
    ''' The DoWork and RunWorkerCompleted handlers below split each load into a background query and
    ''' a completion step on the UI thread.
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

    Private Sub gcPrincipal_Click(sender As System.Object, e As System.EventArgs) Handles gcPrincipal.Click
        ' Clicking anywhere on the list grid starts a line load for whichever row is focused.
        detalle()
    End Sub

    Private Sub gvPrincipal_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvPrincipal.FocusedRowChanged
        ' TBDet is the table bound to the detail grid, so clearing it empties that grid until the
        ' new order is clicked.
        TBDet.Clear()
    End Sub

    ''////////Actualizar DETALLE////////////
    Public Sub detalle()
        ' A click while lines are still loading is ignored. Disabling the list grid keeps the
        ' focused row fixed while its lines load.
        If BackgroundWorker1.IsBusy Then Exit Sub
        BackgroundWorker1.RunWorkerAsync()
        gcPrincipal.Enabled = False
    End Sub
    Public Sub detalle_inicio()
        Try
            ' Replaces the TBDet reference rather than filling it, so the detail grid must be
            ' rebound in detalle_fin.
            TBDet = BLPedidos.tranferenciaPedidosId(gvPrincipal.GetFocusedRowCellValue("idpedido"))
        Catch ex As Exception
            msg_error_det = ex.Message
        End Try
    End Sub

    Public Sub detalle_fin()
        ' The progress bar and buttons are shared with the list load, and they are restored here
        ' only when hiloDatos is idle.
        If Not hiloDatos.IsBusy Then
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
            bloqueaBotones(True)
        End If
        gcPrincipal.Enabled = True
        ' As in actualizar_fin, a Nothing message counts as empty and the message is reset after
        ' it is shown.
        If msg_error_det <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error_det, My.Resources.problema)
            msg_error_det = ""
            Exit Sub
        End If
        gcDetalle.DataSource = TBDet
        gvDetalle.BestFitColumns()
    End Sub
    Private Sub BackgroundWorker1_DoWork1(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        detalle_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        detalle_fin()
    End Sub
End Class
