' Lists transfer orders for a date range, optionally narrowed to one order type, and loads the
' detail lines of an order when its row is clicked; that order and its detail are then handed to
' an edit dialog. Two background workers split the loading. hiloDatos runs actualizar →
' actualizar_inicio → actualizar_fin for the list, and BackgroundWorker1 runs detalle →
' detalle_inicio → detalle_fin for the detail. Each worker stores any exception text in its own
' message field, and the matching completion handler on the UI thread shows it and clears it.
' Buttons stay locked until the list load is no longer running.
Imports Utilitarios
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Public Class TransferenciasConsignacionComercial
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Order list, replaced on each list load and bound to gcPrincipal once the load completes
    ''' without error.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Detail lines of the last clicked order, replaced by detalle_inicio; nuevo requires at least
    ''' one row here and gives the dialog a copy.
    ''' </summary>
    Dim TBDet As New DataTable
    ''' <summary>
    ''' Gets a copy of the dialog's table when the dialog reports a save.
    ''' </summary>
    Dim TBTemp As New DataTable

    Dim BLPedido As New Pedidos_BL

    ''' <summary>
    ''' Holds the list worker's exception text; a non-empty value makes actualizar_fin show an alert
    ''' instead of binding TB, then it is reset to empty.
    ''' </summary>
    Private msg_error As String
    ''' <summary>
    ''' Holds the detail worker's exception text, used by detalle_fin the same way msg_error is used
    ''' for the list.
    ''' </summary>
    Private msg_error_det As String

    Dim BE As New Kardex_BE
    Dim BEMovimiento As New Almacen_Movimiento_BE
    Dim BLPedidos As New Pedidos_BL

    Dim BL As New TelviZo.BusinessLogic.Pedidos_BL
    Private _idmodulo As Integer
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property

    Public Sub inicio()

        ' Default range runs from the first of the current month to today, so on the 17th it
        ' covers the 1st through the 17th.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)

        cbPedidoTipo.Properties.DataSource = BLPedido.listarTodosTipo

    End Sub


    Public Sub nuevo()
        Try
            ' TBDet only has rows after a row was clicked and its detail loaded, so this is the
            ' check that an order was chosen.
            If TBDet.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Transferencia.", "", My.Resources.problema)
                Exit Sub
            End If

            Dim F As New TransferenciasConsignacionEdit
            ' The dialog gets a copy, so its edits do not touch the table bound to gcDetalle.
            F.TB = TBDet.Copy
            F.fecha_TRF = gvPrincipal.GetFocusedRowCellValue("fecha_emision")
            F.mdi = Me.MdiParent
            ' DBNull cells of the focused row are turned into 0, or "" for almacen_destino, before
            ' being assigned to the dialog.
            F.idalmacen_origen = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("idalmacen_origen")), 0, gvPrincipal.GetFocusedRowCellValue("idalmacen_origen"))
            F.idalmacen_destino = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("idalmacen_destino")), 0, gvPrincipal.GetFocusedRowCellValue("idalmacen_destino"))
            F.almacen_origen = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("almacen_origen")), 0, gvPrincipal.GetFocusedRowCellValue("almacen_origen"))
            F.almacen_destino = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("almacen_destino")), "", gvPrincipal.GetFocusedRowCellValue("almacen_destino"))
            F.idpersona = gvPrincipal.GetFocusedRowCellValue("idpersona")
            F.idsucursal_destino = IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("idsucursal_destino")), 0, gvPrincipal.GetFocusedRowCellValue("idsucursal_destino"))
            F.Id = gvPrincipal.GetFocusedRowCellValue("idpedido")
            F.idtipo = gvPrincipal.GetFocusedRowCellValue("idtipo")
            F.tipo = gvPrincipal.GetFocusedRowCellValue("tipo")
            F.padre = Me
            ' The dialog is modal, so the code below runs only after it closes.
            F.ShowDialog()


            'si se guarda el pedido 

            If F.Tag = "1" Then

                TBTemp = F.TB.Copy

            End If

            ' Both grids are unbound and rebound so their views refresh, and TBDet is emptied, so
            ' another detail must be loaded before nuevo can run again.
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
        ' Nothing happens for a row whose state code is "05".
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim mensaje As New Mensaje_Confirmacion
            mensaje.Titulo = "Pregunta"
            mensaje.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            mensaje.ShowDialog()

            If mensaje.Respuesta Then
                ' Anula receives the order id and its audit id; on success the whole list is
                ' reloaded through the background worker.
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
        ' Skips when the focused row gives no idpedido.
        If gvPrincipal.GetFocusedRowCellValue("idpedido") <> Nothing Then
            Dim mensaje As New Mensaje_Confirmacion
            mensaje.Titulo = "Pregunta"
            mensaje.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            mensaje.ShowDialog()


            If mensaje.Respuesta Then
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
        Dim archivo As String
        ' GetTempFileName creates an empty temp file; adding the suffix gives a new path ending in
        ' .xlsx, so Process.Start opens it with the program tied to that extension.
        archivo = My.Computer.FileSystem.GetTempFileName & "_datos.xlsx"

        gvPrincipal.ExportToXlsx(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(archivo)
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

    Public Sub actualizar()
        ' The progress item is shown and the controls are locked before the worker starts, and the
        ' grids are unbound so TB can be replaced in the background while nothing displays it.
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        gcPrincipal.DataSource = Nothing
        gcDetalle.DataSource = Nothing
        hiloDatos.RunWorkerAsync()
    End Sub


    ''' <summary>
    ''' Sets Enabled on the editors, buttons and search control inside GroupControl1 and on the
    ''' large bar buttons; a bar button with a non-empty Tag is left untouched.
    ''' </summary>
    Public Sub bloqueaBotones(ByVal sw As Boolean)
        For Each c As Object In GroupControl1.Controls

            If TypeOf c Is DevExpress.XtraEditors.LookUpEdit Or _
              TypeOf c Is DevExpress.XtraEditors.SimpleButton Or _
              TypeOf c Is DevExpress.XtraEditors.DateEdit Or _
              TypeOf c Is DevExpress.XtraEditors.SpinEdit Or _
              TypeOf c Is DevExpress.XtraEditors.TextEdit Then
                c.enabled = sw
            End If

            If TypeOf c Is UC_Buscador_Nuevo Then
                c.enabled = sw
            End If

        Next
        For Each c As Object In BarManager1.Items
            If TypeOf c Is DevExpress.XtraBars.BarLargeButtonItem Then
                If c.tag = "" Then c.enabled = sw
            End If
        Next

    End Sub

    Public Sub actualizar_inicio()

        Try

            Dim sqlfiltro As String
            ' The filter is an SQL fragment on table alias a, built only when an order type is
            ' selected.
            If cbPedidoTipo.EditValue <> Nothing Then sqlfiltro = " a.idpedido_tipo = " & CInt(cbPedidoTipo.EditValue)
            TB = BLPedidos.tranferenciaPedidosComercial(deFechaInicio.EditValue, deFechaFin.EditValue, sqlfiltro)

        Catch ex As Exception
            msg_error = ex.Message
            Exit Sub
        End Try
    End Sub

    Public Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)

        ' An error leaves the grid unbound, because actualizar cleared its data source.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()

        End If

    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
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
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
#Region "detalle"
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.Click


        detalle()

    End Sub
    Public Sub detalle()
        ' A click while a detail is still loading is ignored rather than queued; the grid stays
        ' disabled until detalle_fin runs.
        If BackgroundWorker1.IsBusy Then Exit Sub
        BackgroundWorker1.RunWorkerAsync()
        gcPrincipal.Enabled = False

    End Sub

    ''' <summary>
    ''' Runs on the BackgroundWorker1 thread. Errors go into msg_error_det, apart from the list load.
    ''' </summary>
    Public Sub detalle_inicio()

        Try
            TBDet = BLPedidos.tranferenciaPedidosIdComercial(gvPrincipal.GetFocusedRowCellValue("idpedido"))
        Catch ex As Exception
            msg_error_det = ex.Message
            Exit Sub
        End Try
    End Sub

    Public Sub detalle_fin()
        ' Controls are unlocked only when no list load is running, so a detail load that finishes
        ' during a list load does not unlock them early.
        If Not hiloDatos.IsBusy Then
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            bloqueaBotones(True)
        End If
        gcPrincipal.Enabled = True

        If msg_error_det <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error_det, My.Resources.problema)
            msg_error_det = ""
        Else
            ' Binds the table that detalle_inicio stored in TBDet.
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()

        End If

    End Sub

    ''' <summary>
    ''' Runs on the worker thread for the detail load.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork1(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        detalle_inicio()

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the detail worker finishes.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted1(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        detalle_fin()


    End Sub

#End Region
End Class
