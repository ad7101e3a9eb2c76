' Configures the document to be generated in bulk from orders. Picking a document type loads its
' series, the next number and its reasons, and picking a reason sets the inventory and
' warehouse-document controls from that reason's flags. Clicking an order copies its header values
' into the editors and loads its lines on BackgroundWorker1, while hiloDatos drives the main list
' through actualizar_inicio and actualizar_fin. In each worker pair the DoWork side does the
' loading and the completed side updates the controls, with errors passed between them in
' msg_error. Changing the payment term recomputes the due date once init is set.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration
Partial Public Class GeneraDocMasivos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs on a worker thread; only the completed handler below touches the controls afterwards.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

   
#Region "Detalle"


#End Region

    ''' <summary>
    ''' Series and reasons are reloaded only when a document code is set, so clearing the selector
    ''' leaves the previous lists bound.
    ''' </summary>
    Private Sub busDocumento_Actualizado(ByVal Valor As String) Handles busDocumento.Actualizado
        If busDocumento.Codigo <> Nothing Then
            Serie()
            traerMotivos()
        End If
    End Sub
    Sub traerMotivos()
        Try
            TBMotivos = Documento_BL.traerMotivos(busDocumento.Codigo, "")
            cboMotivo.Properties.DataSource = TBMotivos
            ' If several reasons carry FLAG_PREDETERMINADO='S', the loop leaves the last one
            ' selected. Setting EditValue raises cboMotivo_EditValueChanged, so configurarMotivos
            ' runs for the default reason.
            For Each dw As DataRow In TBMotivos.Select("FLAG_PREDETERMINADO='S'")
                cboMotivo.EditValue = dw.Item("codigo_motivo")
            Next
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Sub Serie()
        Dim dw As DataRow
        Try
            ' Series are limited to the branch whose id is read from the idsucursal app setting
            ' and spliced into the filter text.
            TB_Serie = Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'", 0)

            If TB_Serie.Rows.Count > 0 Then
                cbSerie.Properties.DataSource = TB_Serie
                cbSerie.ItemIndex = 0
                ' Selecting index 0 sets EditValue, and this filter finds its row. A null value
                ' becomes 0 so the expression stays valid. Example: series 1 with numero_actual
                ' 250 puts 251 in txtNumero.
                For Each dw In TB_Serie.Select("numero_serie=" & IIf(cbSerie.EditValue = Nothing, 0, cbSerie.EditValue))
                    numero_actual = dw.Item("numero_actual") + 1
                Next
                txtNumero.EditValue = numero_actual
            Else
                cbSerie.Properties.DataSource = Nothing
                txtNumero.EditValue = 0
                AlertControl1.Show(Me, "Denegado", "No se encontro ninguna serie, no puede continuar.", "", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Private Sub cboMotivo_EditValueChanged(sender As Object, e As EventArgs) Handles cboMotivo.EditValueChanged
        configurarMotivos()
    End Sub
    ''' <summary>
    ''' Every editor is first reset to an editable state with no inventory effect, then each flag
    ''' block below can override it. Blocks run in order, so a later flag wins. For example, a
    ''' reason with both CONTRA_STOCK and CONTRA_PEDIDO ends with the warehouse-document fields
    ''' hidden by the check at 115.
    ''' </summary>
    Sub configurarMotivos()
        Try
            chAfectaInventario.EditValue = "N"
            chAfectaInventario.Enabled = True
            busAlmacen.Enabled = True
            cbMovimiento.Enabled = True
            If cboMotivo.GetColumnValue("FLAG_CONTRA_PEDIDO") = "S" Then

                chAfectaInventario.EditValue = "S"
                chAfectaInventario.Enabled = False
                busAlmacen.Enabled = True
                cbMovimiento.Enabled = True
                traerMovimientos()
                rgDocumentoAlmacen.EditValue = cboMotivo.GetColumnValue("CODIGO_DOCUMENTO_ALMACEN")
                cbMovimiento.EditValue = cboMotivo.GetColumnValue("IDMOVIMIENTO")

                ' Code "005" takes its series from SerieGuias; any other warehouse document gets
                ' its number from buscaCorrelativo.
                If rgDocumentoAlmacen.EditValue = "005" Then
                    Me.SerieGuias()
                Else
                    buscaCorrelativo()
                End If

            End If

            If cboMotivo.GetColumnValue("FLAG_CONTRA_STOCK") = "S" Then
                lblAlmacen.Visible = True
                busAlmacen.Visible = True
                chAfectaInventario.EditValue = "S"
                chAfectaInventario.Enabled = False
                busAlmacen.Enabled = True
                cbMovimiento.Enabled = True
                traerMovimientos()
                rgDocumentoAlmacen.EditValue = cboMotivo.GetColumnValue("CODIGO_DOCUMENTO_ALMACEN")
                cbMovimiento.EditValue = cboMotivo.GetColumnValue("IDMOVIMIENTO")
                camposDocAlmacen(True)
                documentoAlmacen()

            End If

            If cboMotivo.GetColumnValue("FLAG_REQUIERE_FACTURA") = "S" Then
            Else
            End If
            If cboMotivo.GetColumnValue("FLAG_CONTRA_PEDIDO") = "S" Then
                camposDocAlmacen(False)
            End If

            ' Guide- and OD-based reasons lock the inventory checkbox at "N" and disable the
            ' warehouse and movement pickers.
            If cboMotivo.GetColumnValue("FLAG_CONTRA_GUIA") = "S" Then
                chAfectaInventario.EditValue = "N"
                chAfectaInventario.Enabled = False
                busAlmacen.Enabled = False
                cbMovimiento.Enabled = False
                rgDocumentoAlmacen.EditValue = cboMotivo.GetColumnValue("CODIGO_DOCUMENTO_ALMACEN")
                camposDocAlmacen(False)
            End If
            If cboMotivo.GetColumnValue("FLAG_CONTRA_OD") = "S" Then
                chAfectaInventario.EditValue = "N"
                chAfectaInventario.Enabled = False
                busAlmacen.Enabled = False
                cbMovimiento.Enabled = False
                camposDocAlmacen(False)
            End If
            If cboMotivo.GetColumnValue("FLAG_CONSIGNACIONES") = "S" Then
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Shows or hides the warehouse series and number controls together. rgDocumentoAlmacen is
    ''' outside this set and keeps its visibility.
    ''' </summary>
    Sub camposDocAlmacen(ByVal flag As Boolean)
        lblSerieAlmacen.Visible = flag
        lblNumeroAlmacen.Visible = flag
        lbldocumentosAlmacen.Visible = flag
        cboSeriesAlmacen.Visible = flag
        txtNumeroDocumentoAlmacen.Visible = flag
    End Sub
    Sub documentoAlmacen()
        ' This local table shadows the form's TB_Serie, so loading warehouse series never replaces
        ' the document series bound to cbSerie.
        Dim TB_Serie As New DataTable
        ' An existing transaction (IdTransaccion above zero) hides every warehouse-document
        ' control, including the radio group, instead of loading series.
        If BE.IdTransaccion > 0 Then
            lbldocumentosAlmacen.Visible = False
            cboSeriesAlmacen.Visible = False
            lblSerieAlmacen.Visible = False
            txtNumeroDocumentoAlmacen.Visible = False
            lblNumeroAlmacen.Visible = False
            rgDocumentoAlmacen.Visible = False
        Else
            If rgDocumentoAlmacen.EditValue = "005" Then
                cboSeriesAlmacen.Enabled = True
                TB_Serie = Documento_Serie_BL.Lista_CB("005", "a.idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'", 0)
                If TB_Serie.Rows.Count > 0 Then
                    cboSeriesAlmacen.Properties.DataSource = TB_Serie
                    cboSeriesAlmacen.ItemIndex = 0
                    ' Only the first series row is used. Example: numero_actual 40 gives 41. Val
                    ' turns the stored value into a number before adding.
                    txtNumeroDocumentoAlmacen.EditValue = Val(TB_Serie.Rows(0)("numero_actual")) + 1
                Else
                    cboSeriesAlmacen.Properties.DataSource = Nothing
                    txtNumeroDocumentoAlmacen.EditValue = 0
                    AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
                End If
            Else
                cboSeriesAlmacen.Properties.DataSource = Nothing
                cboSeriesAlmacen.Enabled = False
                buscaCorrelativo()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Movements load only when both a warehouse and a document type are chosen. The first row of
    ''' the document table decides the direction: "E" for credit notes, "S" otherwise. A document
    ''' table with no rows raises an error that the handler reports.
    ''' </summary>
    Sub traerMovimientos()
        Try
            If busAlmacen.EditValue <> Nothing Then
                If busDocumento.Codigo <> Nothing Then
                    If busDocumento.Tabla.Rows(0).Item("flag_notacredito") = "S" Then
                        cbMovimiento.Properties.DataSource = Almacen_Movimiento_BL.traerMovimientosPorAlmacen(busAlmacen.EditValue, "E")
                    Else
                        cbMovimiento.Properties.DataSource = Almacen_Movimiento_BL.traerMovimientosPorAlmacen(busAlmacen.EditValue, "S")
                    End If

                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Private Sub busCliente_Actualizado(ByVal Valor As String) Handles busCliente2.Actualizado
        actualizar()
    End Sub

    Private Sub btnBuscar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub gcPrincipal_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles gcPrincipal.Click
        verDetalle()
    End Sub
    ''' <summary>
    ''' The New button and the progress indicators are switched for the duration of the load. When
    ''' no order is focused they are restored at once and nothing is loaded.
    ''' </summary>
    Sub verDetalle()
        btnNuevo.Enabled = False
        lblProgreso.Visible = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        If gvPrincipal.GetFocusedRowCellValue("idpedido") = Nothing Then
            btnNuevo.Enabled = True
            lblProgreso.Visible = False
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Exit Sub
        End If
        cbMoneda.EditValue = gvPrincipal.GetFocusedRowCellValue("codigo_moneda")
        cbFormaPago.EditValue = gvPrincipal.GetFocusedRowCellValue("codigo_forpag")
        busAlmacen.EditValue = gvPrincipal.GetFocusedRowCellValue("idalmacen")
        cboVendedor.Codigo = gvPrincipal.GetFocusedRowCellValue("idvendedor")
        busCliente.Codigo = gvPrincipal.GetFocusedRowCellValue("idpersona")
        chIncluyeIGV.EditValue = gvPrincipal.GetFocusedRowCellValue("flag_precio_imponible")
        txtObs.EditValue = gvPrincipal.GetFocusedRowCellValue("comentario")
        ' The order grid stays disabled until verdetalleFin re-enables it, so another click cannot
        ' start BackgroundWorker1 while it is already busy.
        gcPrincipal.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Sub verDetalleInicio()
        Try
            ' Runs inside DoWork, so failures are saved in msg_error rather than shown.
            ' verdetalleFin reports them on the UI thread.
            TBDet = BL.traerDetallePorId(gvPrincipal.GetFocusedRowCellValue("idpedido"))
            ' atender_ahora starts at what is left of the line, so cantidad 10 with 6 invoiced gives
            ' atender_ahora 4. AcceptChanges marks every row Unchanged, so only later edits in
            ' the grid count as modifications.
            TBDet.Columns.Add("atender_ahora", GetType(Decimal))
            For Each dw As DataRow In TBDet.Rows
                ' The quantity already sent from the warehouse is subtracted too. Example:
                ' cantidad 10, cantidad_atendida 6 and atendido_almacen 1 give 3.
                dw.Item("atender_ahora") = dw.Item("cantidad") - dw.Item("cantidad_atendida") - dw.Item("atendido_almacen")
            Next
            TBDet.AcceptChanges()
        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub
    Sub verdetalleFin()
        btnNuevo.Enabled = True
        lblProgreso.Visible = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' The grid and buttons are restored before the error check, so they come back whether or
        ' not loading failed.
        gcPrincipal.Enabled = True
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' Clearing msg_error lets the next load start without a stale error. On failure the
            ' detail grid keeps its previous data source.
            msg_error = ""
            Exit Sub
        End If
        gcDetalle.DataSource = TBDet
        gvDetalle.BestFitColumns()
        actualizaLabels()
    End Sub

    Private Sub BackgroundWorker1_DoWork1(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        verDetalleInicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        verdetalleFin()
    End Sub

   
    Private Sub cbFormaPago_EditValueChanged(sender As Object, e As EventArgs) Handles cbFormaPago.EditValueChanged
        ' Nothing happens until init is True, and nothing happens when the value did not actually
        ' change. This keeps loading and re-selecting the same term from overwriting the due date.
        If init = True Then
            If cbFormaPago.EditValue <> cbFormaPago.OldEditValue Then
                Foma_Pago()
            End If
        End If
    End Sub
    Sub Foma_Pago()
        Try
            ' The due date is the emission date plus the term's day count. Example: a 30-day term
            ' puts the due date 30 days after emission.
            deFechaVencimiento.EditValue = DateAdd(DateInterval.Day, Varios_BL.ObenerDiasPago(cbFormaPago.EditValue), deFechaEmision.EditValue)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
