' Fills the inventory (kardex) record and the payment movement for orders invoiced in bulk, and
' drives how the order-invoicing form reacts to changes of document, motive, warehouse and grid
' row. Grabar_KardexMasivo and movimientoDocumentoMasivo read a transaction plus the header
' controls into the form-level BE_Kardex and BEmovimiento; they do not save anything themselves.
' Choosing a document reloads its series and then its motives, and the motive's flags, applied in
' configurarMotivos, decide whether inventory is affected, which is the flag Grabar_KardexMasivo
' checks. Clicking an order in the grid copies its header into the controls, locks the grid and
' starts the background refresh.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports System.ComponentModel
Imports DevExpress.Utils.Extensions
Imports System.Configuration
Imports System.Drawing.Text
Imports TelviZo.Negocio
Imports DevExpress.Office.Utils
Imports System.Math
Imports Notificaciones.Controlador
Imports Reportes.Win
Imports SPM.Win.PuntoVenta
Imports Newtonsoft.Json
Imports DevExpress.XtraNavBar
Imports DevExpress.Data.Linq.Helpers

Partial Public Class FacturarPedidos
    Inherits XtraForm

    ''' <summary>
    ''' Fills the form-level BE_Kardex from the header controls and from BEx's lines, with each line
    ''' tagged with idpedido. It only acts when chAfectaInventario is "S", a value set by
    ''' configurarMotivos; otherwise BE_Kardex keeps whatever it already held.
    ''' </summary>
    Public Sub Grabar_KardexMasivo(BEx As Documento_Transaccion_BE, idpedido As Integer, idorder As Integer)

        If chAfectaInventario.EditValue = "S" Then

            Dim itemDet As Integer = 0

            Dim detBE As New Documento_Transaccion_BE.DetalleBE
            Dim detKardex As Kardex_BE.DetalleBE
            Dim detallesKardex As List(Of Kardex_BE.DetalleBE)

            ' The document suffix comes from the form-level BE, not from BEx. For example, series
            ' 1 and number 42 give " | " plus the abbreviation plus " 001-000042".
            Dim sGlosaDoc As String
            If idorder <> 0 Then
                sGlosaDoc = " | " & BE.Abreviado_documento & " " & BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("000000")
            Else
                sGlosaDoc = " | " & BE.Abreviado_documento & " " & BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("000000")
            End If
            BE_Kardex.Glosa += sGlosaDoc
            Dim strGlosaMovimiento As String = String.Empty
            ' With no observation the gloss is the movement text plus the suffix. With one, the
            ' observation goes first, separated by " | ".
            If txtObs.EditValue = "" Then
                strGlosaMovimiento = cbMovimiento.Text & sGlosaDoc
            Else
                strGlosaMovimiento = txtObs.EditValue & " | " & cbMovimiento.Text & sGlosaDoc
            End If

            BE_Kardex.IdKardex = 0
            BE_Kardex.IdAlmacen = busAlmacen.EditValue
            BE_Kardex.Numero_Serie = cboSeriesAlmacen.EditValue
            BE_Kardex.Numero_Documento = txtNumeroDocumentoAlmacen.EditValue
            BE_Kardex.IdAuditoria = 0
            BE_Kardex.Codigo_Documento = rgDocumentoAlmacen.EditValue
            BE_Kardex.Fecha = deFechaEmision.EditValue
            BE_Kardex.Tipo_Cambio_Almacen = txtTipoCambio.EditValue
            BE_Kardex.Tipo_Persona = 1
            BE_Kardex.IdPersona = busCliente.Codigo
            BE_Kardex.Nombre = BE.Nombre
            BE_Kardex.IDORDER = idorder
            BE_Kardex.Glosa = strGlosaMovimiento
            BE_Kardex.IdMovimiento = cbMovimiento.EditValue
            BE_Kardex.Codigo_Moneda = cbMoneda.EditValue
            BE_Kardex.Codigo_Documento_Factura = ""
            BE_Kardex.Numero_Documento_Factura = ""
            BE_Kardex.Codigo_Transportista = 0
            BE_Kardex.Fecha_traslado = deFechaEmision.EditValue
            ' Needs the client lookup to have loaded at least one row, or Rows(0) throws.
            BE_Kardex.Direccion_entrega = busCliente.Tabla.Rows(0).Item("direccion_entrega_cliente")

            detallesKardex = New List(Of Kardex_BE.DetalleBE)
            ' Shipping-cost lines, whose product text starts with "GASTOS ENVIO" (InStr returns 1
            ' only for a match at the first character), are left out of the stock movement.
            For Each detBE In BEx.Detalles
                detKardex = New Kardex_BE.DetalleBE
                If InStr(detBE.Producto, "GASTOS ENVIO") = 1 Then
                    Continue For
                End If
                ' Sequence numbers count only the kept lines, so they stay contiguous. For
                ' example, lines A, GASTOS ENVIO, B get sequences 1 and 2.
                itemDet += 1
                detKardex.Secuencia = itemDet
                detKardex.Codigo_Producto = detBE.Codigo_Producto

                detKardex.Cantidad = detBE.Cantidad

                detKardex.Precio_Unitario = detBE.Precio_Unitario
                ' Cost is left at zero, and the purchase-order and requirement links are cleared;
                ' only the order id links each line back to its source.
                detKardex.Costo_Movimiento = 0
                detKardex.Codigo_UniMed = detBE.Codigo_UniMed
                detKardex.Partida = ""

                detKardex.IdOrden = 0
                detKardex.Cantidad_Atendida_Orden_Compra = 0
                detKardex.IdRequerimiento = 0
                detKardex.Cantidad_Atendida_Requerimiento = 0
                detKardex.idpedido = idpedido
                detallesKardex.Add(detKardex)

            Next

            BE_Kardex.Detalles = detallesKardex


        End If

    End Sub

    ''' <summary>
    ''' Replaces BEmovimiento on every call, so a payment list left over from a previous order never
    ''' carries into the next one.
    ''' </summary>
    Public Sub movimientoDocumentoMasivo(BEx As Documento_Transaccion_BE, payment_gateway As String)

        ' A payment_gateway of Nothing throws on ToUpper. The upper-casing makes "mercado_pago"
        ' match too. Any other gateway empties BEmovimiento, so that order saves no payment line.
        Dim payment_gatewayMAY As String = payment_gateway.ToUpper
        Select Case payment_gatewayMAY
            Case "MERCADO_PAGO"

                Dim detPago As New Documento_Transaccion_BE.MovimientoBE
                Dim tbBancos As DataTable


                ' Takes the bank accounts of the branch named by the idsucursal app setting and
                ' uses the first row. If the branch has none, bank code and account stay empty
                ' strings and the movement is still added.
                tbBancos = Cuenta_Banco_BL.Listar_Todos("a.idsucursal=" & ConfigurationManager.AppSettings("idsucursal"))
                Dim codigo_banco As String = String.Empty
                Dim cuenta_banco As String = String.Empty

                If tbBancos.Rows.Count > 0 Then
                    codigo_banco = tbBancos.Rows(0).Item("codigo_banco")
                    cuenta_banco = tbBancos.Rows(0).Item("cuenta_banco")
                End If

                BEmovimiento = New List(Of Documento_Transaccion_BE.MovimientoBE)

                detPago.codigo_banco = codigo_banco
                detPago.codigo_moneda = cbMoneda.EditValue
                detPago.cuenta_banco = cuenta_banco
                detPago.importe = BEx.Importe_Total
                detPago.iddistribucion = 0
                detPago.fecha = Now.Date
                detPago.idtransaccion = 0
                detPago.tipo_cambio = txtTipoCambio.EditValue
                detPago.codigo_estado = "01"
                detPago.flag_cancelacion_auto = "S"
                detPago.flag_pos = "N"
                detPago.idauditoria = 0

                ' Fills both currency amounts from the total and the exchange rate. For a total of
                ' 100 at rate 4: in "01", importe_mn is 100 and importe_me is 25; in "02",
                ' importe_mn is 400 and importe_me is 100. Any other currency code leaves both
                ' unset.
                If cbMoneda.EditValue = "01" Then
                    detPago.importe_mn = BEx.Importe_Total
                    detPago.importe_me = BEx.Importe_Total / txtTipoCambio.EditValue
                ElseIf cbMoneda.EditValue = "02" Then
                    detPago.importe_mn = BEx.Importe_Total * txtTipoCambio.EditValue
                    detPago.importe_me = BEx.Importe_Total

                End If

                ' The payment is always recorded with payment form "019" and marked as the default
                ' payment line.
                detPago.codigo_forma_pagoventa = "019"
                detPago.flag_predeterminado = "S"

                BEmovimiento.Add(detPago)
            Case Else
                BEmovimiento = New List(Of Documento_Transaccion_BE.MovimientoBE)

        End Select

    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    ''' <summary>
    ''' Runs actualizar_inicio on the worker thread, so it must not touch controls directly.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    ''' <summary>
    ''' Called when DoWork finishes; actualizar_fin is the place for work on the results.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    ''' <summary>
    ''' A search needs a warehouse selected in cbAlmacen.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        If cbAlmacen.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar al menos un almacén", "", My.Resources.Resources.problema)
        Else
            actualizar()
        End If
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()

    End Sub


    ''' <summary>
    ''' Series is loaded before motives. Setting the default motive then fires configurarMotivos,
    ''' which relies on the document already being set.
    ''' </summary>
    Private Sub busDocumento_Actualizado(Valor As String) Handles busDocumento.Actualizado
        If busDocumento.Codigo = Nothing Then
        Else
            Serie()
            traerMotivos()
        End If
    End Sub


    ''' <summary>
    ''' Binds the motives of the current document. Every row flagged FLAG_PREDETERMINADO = 'S' is
    ''' assigned in turn, so if there are several the last one wins. If there are none, the previous
    ''' EditValue stays.
    ''' </summary>
    Sub traerMotivos()

        Try
            TBMotivos = TelviZo.BusinessLogic.Documento_BL.traerMotivos(busDocumento.Codigo, "")
            cboMotivo.Properties.DataSource = TBMotivos
            Dim row As DataRow
            For Each row In TBMotivos.Select("FLAG_PREDETERMINADO='S'")

                cboMotivo.EditValue = row.Item("codigo_motivo")

            Next

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)

        End Try


    End Sub

    ''' <summary>
    ''' Limits the series to branches attached to the chosen warehouse and preselects the first one.
    ''' An empty warehouse makes CInt throw, and the handler below reports it.
    ''' </summary>
    Sub Serie()
        Try
            TB_Serie = CType(TelviZo.BusinessLogic.Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal IN ( SELECT IDSUCURSAL FROM M_SUCURSALES WITH (NOLOCK) WHERE IDALMACEN = " & CInt(busAlmacen.EditValue) & ")", 0), DataTable)
            If TB_Serie.Rows.Count > 0 Then
                cbSerie.Properties.DataSource = TB_Serie
                cbSerie.ItemIndex = 0
                ' The next number is the stored current number plus one, so 120 becomes 121. If no
                ' row matches, the field numero_actual keeps its value from an earlier call.
                For Each row As DataRow In TB_Serie.Select("numero_serie=" & IIf(cbSerie.EditValue = Nothing, 0, cbSerie.EditValue))
                    numero_actual = row.Item("numero_actual") + 1
                Next

                txtNumero.EditValue = numero_actual
            Else
                cbSerie.Properties.DataSource = Nothing
                txtNumero.EditValue = 0
                AlertControl1.Show(Me, "Denegado", "No se encontro ninguna serie, no puede continuar.", "", My.Resources.Resources.problema)
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)

        End Try

    End Sub

    Private Sub cboMotivo_EditValueChanged(sender As Object, e As EventArgs) Handles cboMotivo.EditValueChanged
        configurarMotivos()
    End Sub

    ''' <summary>
    ''' Starts from a neutral state (inventory "N", editors enabled) and then applies each motive
    ''' flag in turn. Later blocks override earlier ones, so a motive with both FLAG_CONTRA_STOCK
    ''' and FLAG_CONTRA_GUIA ends with inventory "N" and the editors disabled.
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
                ' Movements are loaded before cbMovimiento.EditValue is set, so the motive's
                ' IDMOVIMIENTO can be found in the new data source.
                traerMovimientos()

                rgDocumentoAlmacen.EditValue = cboMotivo.GetColumnValue("CODIGO_DOCUMENTO_ALMACEN")
                cbMovimiento.EditValue = cboMotivo.GetColumnValue("IDMOVIMIENTO")
                ' Warehouse document "005" takes its number from a series (SerieGuias); any other
                ' document uses a correlative.
                If rgDocumentoAlmacen.EditValue = "005" Then
                    SerieGuias()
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
                If rgDocumentoAlmacen.EditValue = "005" Then
                    SerieGuias()
                Else
                    buscaCorrelativo()
                End If
                camposDocAlmacen(True)
                documentoAlmacen()

                cboSeriesAlmacen.Visible = True

                rgDocumentoAlmacen.Visible = True
            End If

            If cboMotivo.GetColumnValue("FLAG_REQUIERE_FACTURA") = "S" Then

            Else

            End If

            ' Runs after the stock block, so an order-based motive hides the warehouse number
            ' fields even if it also has FLAG_CONTRA_STOCK.
            If cboMotivo.GetColumnValue("FLAG_CONTRA_PEDIDO") = "S" Then
                camposDocAlmacen(False)
            End If

            If cboMotivo.GetColumnValue("FLAG_CONTRA_GUIA") = "S" Then
                chAfectaInventario.EditValue = "N"
                chAfectaInventario.Enabled = False
                busAlmacen.Enabled = False
                cbMovimiento.Enabled = False
                rgDocumentoAlmacen.Visible = False
                cboSeriesAlmacen.Visible = False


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
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)

        End Try
    End Sub

    ''' <summary>
    ''' Shows or hides the labels and the number box only; the series combo and the document radio
    ''' group are handled by their callers.
    ''' </summary>
    Sub camposDocAlmacen(flag As Boolean)
        lblSerieAlmacen.Visible = flag
        lblNumeroAlmacen.Visible = flag
        lbldocumentosAlmacen.Visible = flag
        txtNumeroDocumentoAlmacen.Visible = flag
    End Sub
    Sub documentoAlmacen()
        Dim tbSeries As New DataTable

        ' For an existing transaction (IdTransaccion > 0), the warehouse document fields stay
        ' visible only for movement 3.
        If BE.IdTransaccion > 0 Then

            If cbMovimiento.EditValue <> 3 Then
                lbldocumentosAlmacen.Visible = False
                cboSeriesAlmacen.Visible = False
                lblSerieAlmacen.Visible = False
                txtNumeroDocumentoAlmacen.Visible = False
                lblNumeroAlmacen.Visible = False

                rgDocumentoAlmacen.Visible = False
            End If
        Else

            If rgDocumentoAlmacen.EditValue = "005" Then
                cboSeriesAlmacen.Enabled = True
                ' Same warehouse-limited series query as Serie, but fixed to document "005". The
                ' number is the first row's current number plus one.
                tbSeries = CType(TelviZo.BusinessLogic.Documento_Serie_BL.Lista_CB("005", "a.idsucursal IN ( SELECT IDSUCURSAL FROM M_SUCURSALES WITH (NOLOCK) WHERE IDALMACEN = " & CInt(busAlmacen.EditValue) & ")", 0), DataTable)

                If tbSeries.Rows.Count > 0 Then

                    cboSeriesAlmacen.Properties.DataSource = tbSeries
                    cboSeriesAlmacen.ItemIndex = 0
                    txtNumeroDocumentoAlmacen.EditValue = Val(tbSeries.Rows(0).Item("numero_actual")) + 1
                Else

                    cboSeriesAlmacen.Properties.DataSource = Nothing
                    txtNumeroDocumentoAlmacen.EditValue = 0
                    AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.Resources.problema)
                End If

            Else
                cboSeriesAlmacen.Properties.DataSource = Nothing
                cboSeriesAlmacen.Enabled = False

                buscaCorrelativo()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does nothing until both a warehouse and a document are chosen. The movement list is filtered
    ''' with "E" when the document's flag_notacredito is "S", and with "S" otherwise.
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
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)

        End Try

    End Sub

    Private Sub busCliente_Actualizado(Valor As String) Handles busCliente2.Actualizado

        actualizar()

    End Sub

    Private Sub gcPrincipal_Click_1(sender As Object, e As EventArgs) Handles gcPrincipal.Click
        verDetalle()
    End Sub
    ''' <summary>
    ''' Copies the focused order's header into the controls, then locks the grid and starts the
    ''' background worker. Rows with no idpedido only disable btnNuevo and show the progress bar.
    ''' </summary>
    Sub verDetalle()

        btnNuevo.Enabled = False
        beProgreso.Visibility = BarItemVisibility.Always
        If Not gvPrincipal.GetFocusedRowCellValue("idpedido") = Nothing Then
            cbMoneda.EditValue = gvPrincipal.GetFocusedRowCellValue("codigo_moneda")
            cbFormaPago.EditValue = gvPrincipal.GetFocusedRowCellValue("codigo_forpag")
            busAlmacen.EditValue = gvPrincipal.GetFocusedRowCellValue("idalmacen")

            If Not gvPrincipal.GetFocusedRowCellValue("idvendedor").ToString = "" Then
                cboVendedor.Codigo = gvPrincipal.GetFocusedRowCellValue("idvendedor").ToString
            End If

            busDocumento.Codigo = gvPrincipal.GetFocusedRowCellValue("codigo_documento_generar")

            ' Assigned after the document code, so for document "068" motive "01" takes precedence
            ' over any default motive picked when the document loads.
            If gvPrincipal.GetFocusedRowCellValue("codigo_documento_generar") = "068" Then
                cboMotivo.EditValue = "01"
            End If

            busCliente.Codigo = gvPrincipal.GetFocusedRowCellValue("idpersona")
            chIncluyeIGV.EditValue = gvPrincipal.GetFocusedRowCellValue("flag_precio_imponible")
            txtObs.EditValue = gvPrincipal.GetFocusedRowCellValue("comentario")

            gcPrincipal.Enabled = False

            BackgroundWorker1.RunWorkerAsync()
        End If


    End Sub


End Class
