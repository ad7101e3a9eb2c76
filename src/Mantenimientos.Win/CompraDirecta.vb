' Lists received purchase-request items, lets the user mark which items to buy and in what
' quantity, and opens the purchase-order editor pre-filled with them as a direct purchase. Loading
' starts in Inicio, which calls Actualizar to start BackgroundWorker1. The worker runs
' Actualizar_Inicio, which leaves either a new table in TB_Carga or an error text in Msje_Error,
' and RunWorkerCompleted calls Actualizar_Fin, which shows the error or binds the table to the
' grid on the UI thread. The grid edit handlers keep the "ok" and "atender_ahora" columns of TB in
' step, and Nuevo turns the rows with ok set into order detail and cost-centre distribution
' tables. Auditoria and LiquidarItem act on the focused row and then reload, which discards any
' marks the user has made.
Imports System.ComponentModel
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class CompraDirecta
    ''' <summary>
    ''' Table bound to the grid. It starts empty, so Nuevo and the edit handlers find no rows before
    ''' the first load completes.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Hands the loaded table from the worker thread to the UI thread. Only Actualizar_Inicio
    ''' writes it, and only on success, and only Actualizar_Fin reads it.
    ''' </summary>
    Dim TB_Carga As DataTable
    ''' <summary>
    ''' An empty value means the last load succeeded. It is reset at the start of each load and
    ''' checked in Actualizar_Fin.
    ''' </summary>
    Dim Msje_Error As String
    Dim Filtro As String

    ''' <summary>
    ''' While a load is running, answering Yes requests cancellation and lets the form close, and No
    ''' or Cancel keep the form open. When no load is running, the form closes without asking.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub
  
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcSolicitudes.DoubleClick
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The worker can finish after the form has closed, and binding to a disposed grid would
        ' fail, so completion is ignored in that case.
        If Me.IsDisposed OrElse Me.Disposing Then Exit Sub
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Actualizar()
    End Sub

    Public Sub Exportar()

        ' GetTempFileName creates an empty temp file, and appending the suffix gives a second name
        ' beside it, so the export goes to a new file ending in ".xls" and not to the temp file
        ' itself.
        Dim _Tempfile As String = My.Computer.FileSystem.GetTempFileName() & "_Compra_Directa.xls"
        gvSolicitudes.ExportToXls(_Tempfile)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program the system associates with .xls files.
        Process.Start(_Tempfile)

    End Sub

    Public Sub Valida_Usuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Paints the grid's six format conditions with colours from General.TB_Estados, so condition
    ''' indexes 0 to 5 must stay in this status order. If any status code is missing, Select returns
    ''' an empty array and indexing (0) throws; the Catch then shows the alert and skips Actualizar,
    ''' so the grid is never loaded.
    ''' </summary>
    Public Sub Inicio()
        Try
            '--------------------------------------------------------------
            Dim drEstados_Fill() As DataRow
            Dim drEstados_Liquidado() As DataRow
            Dim drEstados_Atendido() As DataRow
            Dim drEstados_Parcial() As DataRow
            Dim drEstados_Anulado() As DataRow
            Dim drEstados_Denegado() As DataRow

            Valida_Usuario()
            '---------------------------------------------------------------------
            drEstados_Fill = General.TB_Estados.Select("codigo_estado='09'")
            ' id_color is used as a packed ARGB integer.
            gvSolicitudes.FormatConditions(0).Appearance.BackColor = Color.FromArgb(drEstados_Fill(0)("id_color"))

            drEstados_Liquidado = General.TB_Estados.Select("codigo_estado='25'")
            gvSolicitudes.FormatConditions(1).Appearance.BackColor = Color.FromArgb(drEstados_Liquidado(0)("id_color"))

            drEstados_Atendido = General.TB_Estados.Select("codigo_estado='10'")
            gvSolicitudes.FormatConditions(2).Appearance.BackColor = Color.FromArgb(drEstados_Atendido(0)("id_color"))

            drEstados_Parcial = General.TB_Estados.Select("codigo_estado='26'")
            gvSolicitudes.FormatConditions(3).Appearance.BackColor = Color.FromArgb(drEstados_Parcial(0)("id_color"))

            drEstados_Anulado = General.TB_Estados.Select("codigo_estado='05'")
            gvSolicitudes.FormatConditions(4).Appearance.BackColor = Color.FromArgb(drEstados_Anulado(0)("id_color"))

            drEstados_Denegado = General.TB_Estados.Select("codigo_estado='06'")
            gvSolicitudes.FormatConditions(5).Appearance.BackColor = Color.FromArgb(drEstados_Denegado(0)("id_color"))


            ' The project column is shown only when the setting is exactly "S". A missing setting
            ' compares as not equal, so the column stays hidden.
            If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                colProyecto.Visible = True
            Else
                colProyecto.Visible = False
            End If

            ' Runs last so the first load starts only after the colours are set.
            Actualizar()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Nuevo()
        Try
            ' Commits any cell still being edited into TB, so a quantity typed just before
            ' clicking is counted. The commit is repeated after focus moves back to the grid.
            gvSolicitudes.UpdateCurrentRow()

            Me.Focus()
            gcSolicitudes.Focus()
            gvSolicitudes.UpdateCurrentRow()

            Dim Tb_Detalles As New DataTable()
            Dim Tb_Dist As New DataTable()
            Dim Tb_Dist_Aux As New DataTable()

            ' Both calls pass 0, and the rows below are appended to the returned tables, so those
            ' tables must have every column name assigned here.
            Tb_Detalles = Compra_Orden_BL.Listar_Todos_Detalles(0)
            Tb_Dist = Compra_Orden_BL.Listar_Todos_Detalles_Distribuciones_centrocosto(0)

            ' The Boolean concatenates as "True", giving the filter ok='True'. Rows whose ok is
            ' False or null are excluded.
            Dim drSeleccionados() As DataRow = TB.Select("ok='" & True & "'")

            For i As Integer = 0 To drSeleccionados.Length - 1
                Dim drSeleccionado As DataRow
                drSeleccionado = drSeleccionados(i)

                Dim drOrden As DataRow
                drOrden = Tb_Detalles.NewRow

                drOrden("codigo_producto") = drSeleccionado("codigo_producto")
                drOrden("producto") = drSeleccionado("producto")
                drOrden("marca") = ""
                drOrden("flag_inafecto") = drSeleccionado("flag_inafecto")
                drOrden("obs") = drSeleccionado("obs_item")
                drOrden("codigo_unimed") = drSeleccionado("codigo_unimed").ToString.Trim
                ' The ordered quantity is the amount typed or filled in "atender_ahora", not the
                ' full requested quantity. Discount and total start at zero for the editor to
                ' compute.
                drOrden("cantidad") = drSeleccionado("atender_ahora")
                drOrden("precio_unitario") = drSeleccionado("precio_referencial")
                drOrden("porc_descuento") = 0
                drOrden("importe_total") = 0.0

                drOrden("codigo_compra") = ""
                drOrden("numero_solicitud") = drSeleccionado("documento")
                drOrden("idsolicitud") = drSeleccionado("idsolicitud")

                drOrden("idproforma") = 0
                drOrden("idauditoria_solicitud") = 0
                drOrden("idauditoria_proforma") = 0

                drOrden("cantidad_atendida_solicitud") = 0.0 ' POR DEFECTO NO SE ESTA ACUMULANDO EN PROFORMA.
                drOrden("cantidad_atendida_proforma") = 0.0

                drOrden("cantidad_solicitada") = drSeleccionado("cantidad_solicitada")
                drOrden("cantidad_proforma") = 0.0

                drOrden("cantidad_oc_solicitada") = 0.0
                drOrden("cantidad_oc_proformada") = 0.0

                drOrden("idalmacen") = drSeleccionado("idalmacen")
                drOrden("abreviado") = drSeleccionado("almacen")
                drOrden("fecha_entrega") = drSeleccionado("fecha_entrega")
                drOrden("centro_costo") = ""
                drOrden("flag_acuerdo") = "N"

                drOrden("codigo_barras") = drSeleccionado("codigo_barras")
                drOrden("flag_complementarios") = "N"

                ' IIf evaluates both branches, but both are safe to read here, and a null account,
                ' item or item name becomes an empty string.
                drOrden("cuenta") = IIf(IsDBNull(drSeleccionado("cuenta")), "", drSeleccionado("cuenta"))
                drOrden("partida") = IIf(IsDBNull(drSeleccionado("partida")), "", drSeleccionado("partida"))
                drOrden("nombre_partida") = IIf(IsDBNull(drSeleccionado("nombre_partida")), "", drSeleccionado("nombre_partida"))

                Tb_Detalles.Rows.Add(drOrden)

                ' Fetches the cost-centre split for this request and product and appends it to the
                ' shared distribution table. A Nothing result adds no rows, and the order line is
                ' kept anyway.
                Tb_Dist_Aux = Compra_Solicitud_BL.DistribucionCentroCostoPorCodigo(drSeleccionado("idsolicitud"), drSeleccionado("codigo_producto"))

                If Not (IsNothing(Tb_Dist_Aux)) Then
                    For Each Dr3 As DataRow In Tb_Dist_Aux.Rows
                        drOrden = Tb_Dist.NewRow()
                        drOrden("codigo_producto") = Dr3.Item("codigo_producto")
                        drOrden("idalmacen") = Dr3.Item("idalmacen")
                        drOrden("centro_costo") = Dr3.Item("centro_costo")
                        ' A null quantity becomes 0, and the value is stored as text formatted
                        ' with four decimals in the current culture, for example 2.5 becomes
                        ' "2.5000".
                        drOrden("cantidad") = Format(IIf(IsDBNull(Dr3.Item("cantidad")), 0, Dr3.Item("cantidad")), "n4")
                        drOrden("peso") = Dr3.Item("peso")
                        drOrden("porcentaje") = Dr3.Item("porcentaje")
                        drOrden("importe") = Dr3.Item("importe")
                        Tb_Dist.Rows.Add(drOrden)
                    Next
                End If
            Next

            ' Marks all new rows as Unchanged before they go to the editor, so they carry no Added
            ' state.
            Tb_Detalles.AcceptChanges()
            Tb_Dist.AcceptChanges()

            If Tb_Detalles.Rows.Count > 0 Then

                Dim frm_edit As New Tran_Orden_Compra_Edit
                frm_edit.Id_Registro = 0

                frm_edit.Detalles = Tb_Detalles
                frm_edit.Dist = Tb_Dist
                frm_edit.MdiParent = Me.MdiParent

                Dim CabSolicitud As New Compra_Solicitud_BE
                ' The header values (currency, notes, title, work area, project) come from the
                ' focused row's request only. If the selected items belong to several requests,
                ' only that one request's header is used.
                CabSolicitud = Compra_Solicitud_BL.Obtener_Cabecera(gvSolicitudes.GetFocusedRowCellValue("idsolicitud"))

                frm_edit.cbMoneda.EditValue = CabSolicitud.Codigo_moneda
                frm_edit.txtObs.EditValue = CabSolicitud.Observacion
                frm_edit.txtTitulo.EditValue = CabSolicitud.Titulo_uso
                frm_edit.cboAreaTrabajo.Codigo = CabSolicitud.Area_trabajo

                frm_edit.PadreCompraDirecta = Me
                frm_edit.Compra_directa = True

                frm_edit.cboProyecto.Codigo = CabSolicitud.Idproyecto
                frm_edit.rgTipoDocumento.EditValue = "013"
                frm_edit.Show()
            Else
                ' Shown when no row has ok set, for example when every quantity was left at 0.
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar al menos un item para generar una OC.", "", My.Resources.problema)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Actualizar()
        ' RunWorkerAsync throws if the worker is already running, so a second request is refused
        ' with a message instead.
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        ' Shows the progress item and disables the actions that read TB or reload, until
        ' Actualizar_Fin restores them.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnNuevo.Enabled = False
        btnActualizar.Enabled = False
        btnAuditoria.Enabled = False

        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Public Sub Actualizar_Inicio()
        ' Cleared first so an error from an earlier load is not reported again.
        Msje_Error = ""

        Try
            ' Runs on the worker thread, so no control is touched here. The new table is built
            ' apart from TB, and TB and the grid keep the previous table until Actualizar_Fin swaps it in.
            Dim TB_Nueva As DataTable = Compra_Solicitud_BL.traerDetallesRecepcionados
            
            '---------------------------------------------------------------
            TB_Nueva.Columns.Add("atender_ahora", GetType(Decimal))

            ' Every reload starts each item at zero quantity to attend, so earlier marks are not
            ' kept.
            For Each row As DataRow In TB_Nueva.Rows
                row("atender_ahora") = 0.0
            Next
            '---------------------------------------------------------------
            TB_Nueva.AcceptChanges()
            ' Reached only on success. On failure TB_Carga keeps its previous table, and
            ' Actualizar_Fin returns before reading it.
            TB_Carga = TB_Nueva
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread through RunWorkerCompleted. The controls are restored before the error
    ''' check, so they are re-enabled even when the load failed.
    ''' </summary>
    Public Sub Actualizar_Fin()
        
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnNuevo.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.btnAuditoria.Enabled = True

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            ' On error, TB and the grid keep the previous data unchanged.
            Exit Sub
        End If

        TB = TB_Carga
        gcSolicitudes.DataSource = TB
       
        gvSolicitudes.BestFitColumns()
         
    End Sub

    Public Sub Auditoria()
        ' With no row focused, the cell value is Nothing, the comparison with 0 is False, and the
        ' denial is shown.
        If gvSolicitudes.GetFocusedRowCellValue("idsolicitud") > 0 Then
            Dim frm As New Ver_Auditoria

            frm.Id_Registro = gvSolicitudes.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
            frm.Dispose()

            ' Reloading after the dialog closes resets all marks and quantities the user had
            ' entered.
            Actualizar()
        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
        End If
    End Sub


    Private Sub btnOCExtraordinaria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOCExtraordinaria.ItemClick
        ' Opens an empty order editor with no detail rows taken from the grid.
        Dim frm As New Tran_Orden_Compra_Edit
        frm.Id_Registro = 0
        frm.MdiParent = Me.MdiParent
        frm.Codigo_estado = "30"
        frm.Show()

    End Sub

    ''' <summary>
    ''' Keeps "ok" consistent with "atender_ahora" on every TB row with the focused request and
    ''' product. With 10 requested, typing 0 clears ok, typing 4 sets it, and typing 12 resets the
    ''' quantity to 0, clears ok and shows a denial.
    ''' </summary>
    Private Sub gvSolicitudes_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvSolicitudes.CellValueChanged
        Dim fieldName As String = e.Column.FieldName

        If fieldName = "atender_ahora" Then

            Dim drArray() As DataRow
            Dim dr As DataRow

            '-----------------------------------------------------------------------------------------------------------------------
            drArray = TB.Select("idsolicitud=" & gvSolicitudes.GetFocusedRowCellValue("idsolicitud") & " and codigo_producto='" & gvSolicitudes.GetFocusedRowCellValue("codigo_producto") & "'")
            '-----------------------------------------------------------------------------------------------------------------------

            For i As Integer = 0 To drArray.Length - 1
                dr = drArray(i)

                If gvSolicitudes.GetFocusedRowCellValue("atender_ahora") = 0 Then
                    dr("ok") = False
                Else
                    If gvSolicitudes.GetFocusedRowCellValue("atender_ahora") > gvSolicitudes.GetFocusedRowCellValue("cantidad_solicitada") Then
                        dr("ok") = False
                        dr("atender_ahora") = 0
                        AlertControl1.Show(Me, "Denegado", "No puede ingresar una cantidad mayor a la solicitada.", "", My.Resources.problema)
                    Else
                        dr("ok") = True
                    End If
                End If
            Next
            ' Leaves TB with no pending row changes after the handler's own edits.
            TB.AcceptChanges()

        ElseIf fieldName = "ok" Then
            If e.Value Then
                Dim drArray() As DataRow
                Dim dr As DataRow

                '-----------------------------------------------------------------------------------------------------------------------
                drArray = TB.Select("idsolicitud=" & gvSolicitudes.GetFocusedRowCellValue("idsolicitud") & " and codigo_producto='" & gvSolicitudes.GetFocusedRowCellValue("codigo_producto") & "'")
                '-----------------------------------------------------------------------------------------------------------------------

                For i As Integer = 0 To drArray.Length - 1
                    dr = drArray(i)

                    ' Ticking an item orders the full requested quantity by default.
                    dr("atender_ahora") = dr("cantidad_solicitada")
                    dr("ok") = True

                Next

            End If
        End If

    End Sub


    ''' <summary>
    ''' Runs while the check box is being toggled, before the value is committed. It sets the
    ''' focused row's quantity to the full request or to 0, then writes the new "ok" value so the
    ''' toggle takes effect at once.
    ''' </summary>
    Private Sub GridView1_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvSolicitudes.CellValueChanging
        Dim fieldName As String = e.Column.FieldName

        If fieldName = "ok" Then
            If e.Value Then
                gvSolicitudes.SetFocusedRowCellValue("atender_ahora", gvSolicitudes.GetFocusedRowCellValue("cantidad_solicitada"))
            Else
                gvSolicitudes.SetFocusedRowCellValue("atender_ahora", 0)
            End If
            gvSolicitudes.SetFocusedValue(e.Value)
        End If
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvSolicitudes.DoubleClick
        ' Toggles every TB row of the focused row's request, not only the focused item. Each row
        ' flips from its own current "ok" value, so mixed rows stay mixed but swap states. Val
        ' turns a missing cell value into 0.
        For Each dr As DataRow In TB.Rows
            If dr("idsolicitud") = Val(gvSolicitudes.GetFocusedRowCellValue("idsolicitud")) Then
                Dim flag As Boolean
                flag = (dr("ok") = True)
                If flag = True Then
                    dr("ok") = False
                    dr("atender_ahora") = 0
                Else
                    dr("ok") = True
                    dr("atender_ahora") = dr("cantidad_solicitada")
                End If

            End If
        Next
        TB.AcceptChanges()
        ' The rows were changed in TB directly, so the view is redrawn to show them.
        gvSolicitudes.RefreshData()
    End Sub

    Private Sub btnLiquidarItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiquidarItem.ItemClick
        LiquidarItem()
    End Sub

    Public Sub LiquidarItem()

        ' With no focused row these values convert to empty text or 0, and the empty product code
        ' leads to the "no record selected" denial.
        Dim CodigoProducto As String = gvSolicitudes.GetFocusedRowCellValue("codigo_producto")
        Dim Producto As String = gvSolicitudes.GetFocusedRowCellValue("producto")
        Dim CodigoEstado As String = gvSolicitudes.GetFocusedRowCellValue("codigo_estado")
        Dim Estado As String = gvSolicitudes.GetFocusedRowCellValue("estado")
        Dim Idsolicitud As Integer = gvSolicitudes.GetFocusedRowCellValue("idsolicitud")

        Dim buscarEstado As String
        Dim dt_Estado As New DataTable

        If CodigoProducto <> "" Then
            '----------------------------------------------------------------------Validando Estados---------------------------------------------------
            If CodigoEstado = "03" Or CodigoEstado = "06" Or CodigoEstado = "25" Or CodigoEstado = "35" Or CodigoEstado = "37" Then

                '-----------------------------------------------------Liquidando el item--------------------------------------------------------------
                Dim ofrm As New Mensaje_Confirmacion
                ofrm.Titulo = "Cancelar Item"
                ofrm.Mensaje = "¿Esta seguro de Liquidar el item " & Producto & "?"
                ofrm.ShowDialog()

                ' Respuesta is read after the modal dialog closes. Any answer other than True
                ' leaves the item unchanged.
                If ofrm.Respuesta = True Then

                    Dim flag As Boolean
                    ' The item is liquidated in the business layer with a fixed message naming the
                    ' product code. Only a True result shows success and reloads, and False gives
                    ' no message.
                    flag = Compra_Solicitud_BL.liquidarItem(Idsolicitud, CodigoProducto, "EL ITEM " & CodigoProducto & " CAMBIO AL ESTADO LIQUIDADO.")
                    If flag = True Then
                        AlertControl1.Show(Me, "Éxito", "El código " & CodigoProducto & " fue Liquidado.", "", My.Resources.accept)
                        Actualizar()
                    End If

                End If

            Else
                Dim drArrayEstado() As DataRow
                Dim drEstado As DataRow

                buscarEstado = "codigo_estado='" & CodigoEstado & "'"

                drArrayEstado = General.TB_Estados.Select(buscarEstado)

                ' Takes the name from the last matching status row. If no row matches, Estado
                ' keeps the value read from the grid's "estado" column.
                For i As Integer = 0 To drArrayEstado.Length - 1
                    drEstado = drArrayEstado(i)
                    Estado = drEstado("estado")
                Next

                AlertControl1.Show(Me, "Denegado", "No puede Liquidar un item en el estado " & Estado, "", My.Resources.problema)

            End If
        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
        End If

    End Sub

End Class
