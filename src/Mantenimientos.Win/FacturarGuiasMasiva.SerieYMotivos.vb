' Handles the screen's flow for a selected client. It loads the client's pending stock outputs for
' a date range into a grid on the hiloDatos worker, then fills the header and detail of one
' selected row from its order, and configures series, numbering and reason-dependent warehouse
' controls for the chosen document type. Work done off the UI thread reports failures through the
' shared msg_error field, which the completion or click handlers show and then clear. Choosing a
' document loads series first and then reasons. Setting a reason triggers configuraMotivos, so
' that document's row must already be loaded.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class FacturarGuiasMasiva
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Stores the tax rate looked up for the given year and month in the IGV field; a lookup
    ''' failure only raises an alert and leaves IGV unchanged.
    ''' </summary>
    Public Sub Tasa_IGV(ByVal Anio As Integer, ByVal Mes As Integer)
        Try
            IGV = Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub salir()
        Me.Close()
    End Sub
    Sub actualizar()
        ' Without a client there is nothing to filter the query by, so the load stops before
        ' touching the toolbar.
        If busCliente2.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe selecionar un Cliente", "", My.Resources.problema)
            Exit Sub
        End If
        ' The button is disabled and the progress bar shown even when the worker is busy;
        ' actualizar_fin restores both when the running load completes. Because btnBuscar.Click
        ' has two handlers, one click calls this twice, and the second call stops at the IsBusy
        ' check.
        btnNuevo.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        If (hiloDatos.IsBusy) Then
            Exit Sub
        End If
        hiloDatos.RunWorkerAsync()
    End Sub
    Sub actualizar_inicio()
        Try
            ' Runs on the hiloDatos worker. The client code goes through Int64 and back to an
            ' invariant string, so only a plain number is concatenated into the filter; a
            ' non-numeric code throws and ends up in msg_error.
            Dim idpersona As String = Convert.ToInt64(busCliente2.Codigo).ToString(System.Globalization.CultureInfo.InvariantCulture)
            ' The date bounds are the first eight characters of MiFecha's result for each editor.
            ' The filter also keeps only rows with document '005', status other than '05', this
            ' client and a positive IDPEDIDO.
            TB = Kardex_BL.salidasPorFacturarMayorista(0, " fecha between '" & MiFecha(deFechaInicio.EditValue).Substring(0, 8) & "' and '" & MiFecha(deFechaFin.EditValue).Substring(0, 8) & "' and a.codigo_documento='005' and a.codigo_estado not in ('05') and a.idpersona=" & idpersona & " and rc.IDPEDIDO > 0 ")
            ' Adds an unbound selection column, starts every row unchecked, then AcceptChanges so
            ' the rows report no pending changes.
            TB.Columns.Add("ok", GetType(Boolean))
            For Each dr As DataRow In TB.Rows
                dr.Item("ok") = False
            Next
            TB.AcceptChanges()
            ' The client's price list is loaded only when the client row has an idlista; otherwise
            ' TBListaPrecios keeps its previous contents.
            If Not IsDBNull(busCliente2.Tabla.Rows(0).Item("idlista")) Then
                TBListaPrecios = ListaPrecio_BL.traerListaPreciosDetalleItem(busCliente2.Tabla.Rows(0).Item("idlista"), busCliente2.Tabla.Rows(0).Item("idprecio"), "")
            End If
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Sub actualizar_fin()
        ' Runs on the UI thread after the worker finishes. A non-empty msg_error means the load
        ' failed, so the grid keeps its old data source, and the message is cleared so the next
        ' run starts clean.
        btnNuevo.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If

    End Sub
    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        deFechaInicio.Focus()
        deFechaInicio.Focus()
        ' After confirmation, the documents are saved first and the focused row's detail is then
        ' reloaded.
        If Util.confirmacion("Pregunta", "¿Esta seguro de Generar los documentos?") Then
            Grabar_Venta()
            verDetalle()
        End If
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()

    End Sub

    ''' <summary>
    ''' Loads series before reasons. Selecting the default reason fires configuraMotivos.
    ''' </summary>
    Private Sub busDocumento_Actualizado(Valor As String) Handles busDocumento.Actualizado

        If busDocumento.Codigo <> Nothing Then
            Serie()
            traerMotivos()
        End If

    End Sub
    Sub traerMotivos()
        Try
            TBMotivos = Documento_BL.traerMotivos(busDocumento.Codigo, "")
            cboMotivo.Properties.DataSource = TBMotivos
            ' If several reasons are flagged as default, the last one in the table wins. Setting
            ' EditValue raises cboMotivo_EditValueChanged, which reconfigures the warehouse
            ' controls.
            For Each dr As DataRow In TBMotivos.Select("FLAG_PREDETERMINADO='S'")
                cboMotivo.EditValue = dr.Item("codigo_motivo")
            Next
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Sub Serie()
        Try

            ' Series are filtered by document code, by the idsucursal app setting and by the
            ' selected company. The first series is selected, and the next number is that series'
            ' numero_actual plus one, e.g. 120 gives 121.
            TB_Serie = Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal='" & System.Configuration.ConfigurationManager.AppSettings("idsucursal") & "'", cboEmpresas.EditValue)
            If TB_Serie.Rows.Count > 0 Then
                cbSerie.Properties.DataSource = TB_Serie
                cbSerie.ItemIndex = 0
                ' With no selected value the filter becomes numero_serie=0. If no row matches,
                ' numero_actual keeps whatever it last held.
                For Each dr As DataRow In TB_Serie.Select("numero_serie=" & IIf(cbSerie.EditValue = Nothing, 0, cbSerie.EditValue))
                    numero_actual = dr.Item("numero_actual") + 1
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
    ''' <summary>
    ''' Like Serie, but it selects the given series id instead of leaving the first one selected,
    ''' and it takes the next number from that id's row.
    ''' </summary>
    Sub Serie_Next(ByVal id As Integer)
        Try

            TB_Serie = Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal='" & System.Configuration.ConfigurationManager.AppSettings("idsucursal") & "'", cboEmpresas.EditValue)
            If TB_Serie.Rows.Count > 0 Then
                cbSerie.Properties.DataSource = TB_Serie
                cbSerie.ItemIndex = 0
                For Each dr As DataRow In TB_Serie.Select("numero_serie=" & id)
                    numero_actual = dr.Item("numero_actual") + 1
                Next
                cbSerie.EditValue = id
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

    Private Sub cboMotivo_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboMotivo.EditValueChanged
        configuraMotivos()
    End Sub
    Sub configuraMotivos()
        ' Resets to defaults and then applies each flag in turn, so later checks override earlier
        ' ones. The credit-note block runs last and decides the final state whenever the document
        ' is a credit note.
        chAfectaInventario.EditValue = "N"
        chAfectaInventario.Enabled = True
        busAlmacen.Enabled = True
        cbMovimiento.Enabled = True

        ' Stock-affecting reasons force inventory to 'S', load the warehouse movements and
        ' preselect the reason's warehouse document and movement.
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
        End If
        If cboMotivo.GetColumnValue("FLAG_CONTRA_GUIA") = "S" Then
            chAfectaInventario.EditValue = "N"
            chAfectaInventario.Enabled = False
            busAlmacen.Enabled = False
            cbMovimiento.Enabled = False
            rgDocumentoAlmacen.EditValue = cboMotivo.GetColumnValue("CODIGO_DOCUMENTO_ALMACEN")
        End If
        If cboMotivo.GetColumnValue("FLAG_CONTRA_OD") = "S" Then
            chAfectaInventario.EditValue = "N"
            chAfectaInventario.Enabled = False
            busAlmacen.Enabled = False
            cbMovimiento.Enabled = False
        End If
        ' Reads the first row of the document lookup, so a document must be selected before the
        ' reason changes.
        If busDocumento.Tabla.Rows(0).Item("flag_notacredito") = "S" Then 'N/C

            ' A credit note without discount returns goods, so inventory is forced on. The
            ' warehouse document is set to "007" before loading movements and then replaced by the
            ' reason's own value.
            If cboMotivo.GetColumnValue("FLAG_DESCUENTO") = "N" Then
                lblAlmacen.Visible = True
                busAlmacen.Visible = True
                chAfectaInventario.EditValue = "S"
                chAfectaInventario.Enabled = False
                busAlmacen.Enabled = True
                cbMovimiento.Enabled = True
                rgDocumentoAlmacen.EditValue = "007"
                traerMovimientos()
                rgDocumentoAlmacen.EditValue = cboMotivo.GetColumnValue("CODIGO_DOCUMENTO_ALMACEN")
                cbMovimiento.EditValue = cboMotivo.GetColumnValue("IDMOVIMIENTO")
            Else
                rgDocumentoAlmacen.EditValue = Nothing
                rgDocumentoAlmacen.Enabled = False
                lblAlmacen.Visible = False
                busAlmacen.Visible = False
                chAfectaInventario.EditValue = "N"
                chAfectaInventario.Enabled = False
                busAlmacen.Enabled = False
                cbMovimiento.Enabled = False
            End If

        End If
    End Sub
    Sub traerMovimientos()
        Try

            ' Movements load only when both a warehouse and a document are set; otherwise the list
            ' keeps its previous data source. Credit notes list 'E' movements, and other documents
            ' list 'S'.
            If busAlmacen.EditValue <> Nothing AndAlso busDocumento.Codigo <> Nothing Then
                If busDocumento.Tabla.Rows(0).Item("flag_notacredito") = "S" Then 'N/C
                    cbMovimiento.Properties.DataSource = Almacen_Movimiento_BL.traerMovimientosPorAlmacen(busAlmacen.EditValue, "E")
                Else 'factura
                    cbMovimiento.Properties.DataSource = Almacen_Movimiento_BL.traerMovimientosPorAlmacen(busAlmacen.EditValue, "S")
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub busCliente_Actualizado(Valor As String) Handles busCliente2.Actualizado
        actualizar()
    End Sub

    Private Sub btnBuscar_Click_1(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
    Private Sub gcPrincipal_Click_1(sender As System.Object, e As System.EventArgs) Handles gcPrincipal.Click
        ' Runs verDetalleInicio synchronously on the UI thread, so any error it stored is shown at
        ' once and cleared here.
        verDetalleInicio()
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
        End If
    End Sub
    Sub verDetalle()
        ' With no focused kardex row there is nothing to load. Otherwise the grid and the generate
        ' button stay disabled while BackgroundWorker1 runs.
        If gvPrincipal.GetFocusedRowCellValue("idkardex") = Nothing Then
            Exit Sub
        End If
        btnNuevo.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        cbMoneda.EditValue = gvPrincipal.GetFocusedRowCellValue("codigo_moneda")
        busAlmacen.EditValue = gvPrincipal.GetFocusedRowCellValue("idalmacen")
        busCliente.Codigo = gvPrincipal.GetFocusedRowCellValue("idpersona")
        txtObs.EditValue = gvPrincipal.GetFocusedRowCellValue("comentario")
        gcPrincipal.Enabled = False
        BackgroundWorker1.RunWorkerAsync()

    End Sub
    ''' <summary>
    ''' Runs on the UI thread from the grid click, and on BackgroundWorker1 after Generar. Errors go
    ''' into msg_error, which the click shows at once and verdetalleFin shows after the worker.
    ''' </summary>
    Sub verDetalleInicio()
        Try
            Dim idpedido As Integer = Convert.ToInt32(gvPrincipal.GetFocusedRowCellValue("idpedido"))
            Dim idkardex As Integer = Convert.ToInt32(gvPrincipal.GetFocusedRowCellValue("idkardex"))
            Dim idalmacen As Integer = Convert.ToInt32(gvPrincipal.GetFocusedRowCellValue("idalmacen"))
            ' For an Integer, Nothing equals 0, so a row without an order exits here before any
            ' header field is changed.
            If idpedido = Nothing Then
                Exit Sub
            End If

            Dim pedidosBL As New Pedidos_BL
            Dim pedido As Pedidos_BE = pedidosBL.traerPedidoPorId(idpedido)
            cbFormaPago.EditValue = pedido.CODIGO_FORPAG.Trim
            cbMoneda.EditValue = pedido.CODIGO_MONEDA
            txtObs.Text = pedido.COMENTARIO
            txtFrecuencia.Text = pedido.frecuencia.ToString
            txtDias.Text = pedido.dias
            cboVendedor.Codigo = pedido.IDVENDEDOR
            busAlmacen.EditValue = pedido.IDALMACEN
            busCliente.Codigo = pedido.IDPERSONA
            busDocumento.Codigo = "001"
            txtCantidadLetra.Text = pedido.cantidadletra

            TB_DTPedGR = Kardex_BL.Listar_Todos_Detalles(idkardex, idalmacen)

            Dim dtPrecios As DataTable = pedidosBL.traerDetallePorId(idpedido)

            Dim nSubTotal As Decimal = 0
            Dim nImpuesto As Decimal = 0
            Dim nTotal As Decimal = 0

            For Each drg As DataRow In TB_DTPedGR.Rows
                ' Each stock line takes its unit price from column index 4 of the first
                ' order-detail row with the same product code. A product missing from the order
                ' makes drX empty, and the indexing throws into msg_error, leaving the header half
                ' filled.
                Dim drX() As DataRow = dtPrecios.Select("codigo_producto = '" + drg.Item("codigo_producto") + "'", "")

                drg.Item("precio_unitario") = Convert.ToDecimal(drX(0).ItemArray(4).ToString)
                ' Line amount = price × quantity, e.g. 59.00 × 2 = 118.00. The sum of all line
                ' amounts is treated as a tax-inclusive total.
                drg.Item("importe_total") = Decimal.Multiply(Convert.ToDecimal(drg.Item("precio_unitario")), Convert.ToDecimal(drg.Item("cantidad")))
                nSubTotal = Decimal.Add(nSubTotal, Convert.ToDecimal(drg.Item("importe_total")))

            Next
            ' Splits that total with a fixed 1.18 divisor rather than the IGV field. For 118.00
            ' the net is 100.00 and the tax is 18.00. Each value is rounded to two decimals
            ' through the "n" format before being shown.
            txtImporteNeto.Text = CDec(Format((nSubTotal / 1.18), "n")).ToString
            nImpuesto = CDec(Format((Convert.ToDecimal(nSubTotal) - (Convert.ToDecimal(nSubTotal) / 1.18)), "n")).ToString
            txtImporteImpuesto.Text = CDec(Format(nImpuesto, "n")).ToString
            txtImporteTotal.Text = CDec(Format(nSubTotal, "n")).ToString
            txtImportePed.Text = CDec(Format(pedido.IMPORTE_TOTAL, "n")).ToString

            ' Installment labels are built only when both days and frequency are positive.
            If pedido.dias > 0 And pedido.frecuencia > 0 Then
                Actualizar_Labels_cuotas(pedido.cantidadletra, pedido.frecuencia, pedido.dias)
            End If
            txtNumero.Enabled = True
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
End Class
