' Turns the order focused in gvPrincipal into a sales document and saves it. Grabar_Venta
' validates, prices the TBDet lines with atender_ahora above zero and fills BE with header data,
' details and totals. It then calls Grabar_Kardex and movimientoDocumento, which read BE.Detalles,
' BE.Importe_Total and the stored idsucursal setting, so they must run after those are set. BE,
' BE_Kardex and BEmovimiento then go together to Documento_Transaccion_BL.Nuevo_Online. SerieGuias
' and buscaCorrelativo choose the dispatch series and number that Grabar_Kardex uses, and
' actualizaLabels shows the same line arithmetic on screen.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports Newtonsoft.Json
Imports Reportes.Win
Imports System.Configuration
Imports System.Drawing
Imports System.Math
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
' Methods this screen calls, as its twin FacturarPedidos has them.
Partial Public Class GeneraDocMasivos

    ''' <summary>
    ''' Any exception, including a failed cast of a grid or editor value, ends the save and is shown
    ''' as an alert. When that happens the screen is not refreshed.
    ''' </summary>
    Public Sub Grabar_Venta()
        Try

            If Not PedidoElegido() OrElse Not Validar_Cabecera() Then
                Exit Sub
            End If


            Dim jj As Integer
            jj = TBDet.Compute("count(codigo_producto)", "atender_ahora>0")

            Dim NumeroItems As Integer
            NumeroItems = cbSerie.GetColumnValue("numero_items")
            ' These form-level totals are reset on each save so that sums from an earlier document
            ' are not carried into this one.
            total = 0
            subtotal = 0
            impuesto = 0
            total_descuento = 0
            descuento_global = 0
            total_inafecto = 0
            descuento_importe = 0
            Dim flag_cola As String = "N"
            Dim numero_pedido As String = "0"
            Dim idpedido_tipo As String = "0"

            ' Works out each line's discount and net importe and writes them back into the row,
            ' because the detail loop below reads them. For example, 2 units at 50 with 10%
            ' discount gives descuento 10 and importe 90. Exempt lines (flag_inafecto "S") add to
            ' total_inafecto, not to subtotal. The price is the order's (precio_unitario), which holds
            ' IGV when flag_precio_imponible is "N"; precio_publico is that price less IGV.
            For Each fila As DataRow In TBDet.Select("atender_ahora>0")

                Dim ima As Decimal = 0
                Dim desc As Decimal = 0
                ima = (fila("atender_ahora") * fila("precio_unitario"))
                desc = (ima * (fila("porcentaje_descuento") / 100))
                fila("descuento") = desc
                ima = ima - desc
                fila("importe") = ima
                total_descuento = total_descuento + desc
                If fila("flag_inafecto") = "S" Then
                    total_inafecto = total_inafecto + ima
                Else
                    subtotal = subtotal + ima
                End If
            Next
            TB.AcceptChanges()

            ' This is the global discount of the focused order. A DBNull there makes CDec throw,
            ' which lands in the Catch.
            descuento_importe = CDec(gvPrincipal.GetFocusedRowCellValue("importe_descuento"))
            flag_cola = gvPrincipal.GetFocusedRowCellValue("flag_cola")
            numero_pedido = gvPrincipal.GetFocusedRowCellValue("numero_pedido")

            ' The global discount comes off the taxable subtotal only, not off the exempt total.
            subtotal -= descuento_importe
            idpedido_tipo = gvPrincipal.GetFocusedRowCellValue("idpedido_tipo")


            ' Treats subtotal as holding IGV: with IGV 18, a subtotal of 118 gives impuesto 118 −
            ' 100 = 18, which total then adds to subtotal.
            impuesto = subtotal - (subtotal / (((100 + IGV) / 100)))
            total = subtotal + impuesto

            BE.IdTransaccion = 0
            BE.IdSucursal = gvPrincipal.GetFocusedRowCellValue("idsucursal")

            ' The focused order's branch goes into the in-memory settings, where
            ' movimientoDocumento reads it back. The branch type is set to 9 every time.
            ConfigurationManager.AppSettings.Set("idsucursal", BE.IdSucursal)
            ConfigurationManager.AppSettings.Set("idtipo_sucursal", 9)



            ' With the value set just above, the Case 9 branch is the one taken, which gives
            ' idcanal 9.
            Select Case ConfigurationManager.AppSettings("idtipo_sucursal")
                Case 1
                    BE.idcanal = 1
                Case 3
                    BE.idcanal = 1
                Case 2
                    BE.idcanal = 10
                Case 4
                    BE.idcanal = 12
                Case 9
                    BE.idcanal = 9
                Case 10
                    BE.idcanal = 2
            End Select
            BE.flag_cola_pedido = flag_cola
            BE.nroPedido = numero_pedido
            BE.IdAuditoria = 0
            BE.IdVoucher = 0
            BE.Codigo_Documento = busDocumento.Codigo
            ' CInt throws on a non-numeric series or number, which ends the save in the Catch.
            BE.Numero_Serie = CInt(cbSerie.EditValue)
            BE.Numero_Establecimiento = 0
            BE.Numero_Punto_Emision = 0
            BE.Autorizacion = ""
            BE.Numero_Documento = CInt(txtNumero.EditValue)
            BE.Fecha_Documento = CDate(deFechaEmision.EditValue)
            BE.Tipo_Persona = 1
            BE.IdPersona = CInt(busCliente.Codigo)
            BE.Fecha_Vencimiento = CDate(deFechaVencimiento.EditValue)
            BE.Fecha_Entrega = CDate(deFechaEmision.EditValue)
            BE.Codigo_ForPag = cbFormaPago.EditValue
            BE.Codigo_Moneda = CStr(cbMoneda.EditValue)
            BE.Glosa = txtObs.EditValue
            BE.Importe_Descuento = descuento_importe
            BE.Flag_consignacion = "N"
            BE.FlagVentaInafecta = "N"
            BE.FlagTransferenciaGratuita = "N"
            BE.IdDistribucion = 0
            BE.IdProyecto = 0
            BE.Codigo_motivo = cboMotivo.EditValue
            BE.flag_contra_guia = cboMotivo.GetColumnValue("FLAG_CONTRA_GUIA")
            BE.Idmovimiento = cbMovimiento.EditValue
            BE.Tipo_Cambio = txtTipoCambio.EditValue
            BE.Porc_Impuesto = IGV
            ' An empty perception rate or perception amount is saved as 0.
            BE.porc_percepcion = IIf(txtPorcPercepcion.EditValue = Nothing, 0.0, txtPorcPercepcion.EditValue)
            BE.importe_percepcion = IIf(txtImportePercepcion.EditValue = Nothing, 0.0, txtImportePercepcion.EditValue)
            BE.Flag_Venta_Personal = "N"

            ' A blank porc_descuento is saved as 0; this includes DBNull, whose ToString is empty.
            BE.Porc_Descuento = IIf(gvPrincipal.GetFocusedRowCellValue("porc_descuento").ToString = "", 0, gvPrincipal.GetFocusedRowCellValue("porc_descuento"))

            ' Order type 7 marks the document as POS. The same type also selects the rounding
            ' branch for line amounts and the header total branch.
            If idpedido_tipo = 7 Then
                BE.Flag_Pos = "S"
            Else
                BE.Flag_Pos = "N"
            End If
            BE.Flag_Pos_Manual = "N"
            BE.Codigo_Documento_Pos = ""
            ' Customer data comes from the first row of busCliente.Tabla. The name and both
            ' addresses are upper-cased, and the delivery address repeats the main one.
            BE.Nombre = busCliente.Tabla.Rows(0)("persona").ToString.ToUpper
            BE.Identidad = busCliente.Tabla.Rows(0)("numero_identidad")
            BE.Telefono = busCliente.Tabla.Rows(0)("movil")
            BE.Correo_Electronico = busCliente.Tabla.Rows(0)("email1")
            BE.Direccion = busCliente.Tabla.Rows(0)("direccion").ToString.ToUpper
            BE.Direccion_Entrega = busCliente.Tabla.Rows(0)("direccion").ToString.ToUpper
            BE.Flag_Precio_Imponible = chIncluyeIGV.EditValue
            BE.Flag_Afecta_Inventario = chAfectaInventario.EditValue
            BE.Vales = gvPrincipal.GetFocusedRowCellValue("vales")

            BE.flag_PDF = "S"
            ' The header warehouse is set only when the sale affects inventory. The detail lines
            ' below take busAlmacen's value either way, and Val gives 0 when it is empty.
            If chAfectaInventario.EditValue = "S" Then
                BE.IdAlmacen = CInt(busAlmacen.EditValue)
            Else
                BE.IdAlmacen = 0
            End If

            BE.Flag_IGV_Diferido = "N"

            BE.Documento_Referencia = ""
            BE.IdTransaccion_Origen = 0
            BE.IdVendedor = CInt(cboVendedor.Codigo)

            BE.IMPORTE_ICBPER = 0

            Dim Tcuentas As DataTable
            ' The first bank account of the branch is used; a branch with no account leaves bank
            ' and account empty.
            Tcuentas = Cuenta_Banco_BL.Listar_Todos("a.idsucursal=" & BE.IdSucursal)

            Dim codigo_banco As String = String.Empty
            Dim cuenta_banco As String = String.Empty
            If Tcuentas.Rows.Count > 0 Then
                codigo_banco = Tcuentas.Rows(0)("codigo_banco")
                cuenta_banco = Tcuentas.Rows(0)("cuenta_banco")
            End If


            BE.Cuenta_Banco = cuenta_banco
            BE.Codigo_Banco = codigo_banco

            Dim K As Integer = 0
            Dim Lista_D As New List(Of Documento_Transaccion_BE.DetalleBE)
            Dim item As Integer = 0
            ' This walks the same lines as the pricing loop, in the same order, so each detail
            ' reads the descuento and importe written there. Secuencia counts from 1.
            For Each fila As DataRow In TBDet.Select("atender_ahora>0")

                Dim Detalle As New Documento_Transaccion_BE.DetalleBE
                item = item + 1
                K = K + 1
                Detalle.Secuencia = K
                Detalle.Codigo_Producto = Trim(fila("codigo_producto"))
                Detalle.Producto = Trim(fila("producto"))
                ' Format rounds the quantity to four decimals (n4) and money amounts to two (n)
                ' before the value is stored.
                Detalle.Cantidad = Format(fila("atender_ahora"), "n4")
                ' A DBNull price or discount percentage becomes 0.
                Detalle.Precio_Unitario = IIf(IsDBNull(fila("precio_unitario")) = True, 0, fila("precio_unitario"))
                Detalle.Porc_Descuento = IIf(IsDBNull(fila("porcentaje_descuento")) = True, 0, fila("porcentaje_descuento"))
                Detalle.Codigo_UniMed = Trim(fila("codigo_unimed"))
                Detalle.Codigo_UniMed_SUNAT = Trim(fila("codigo_sunat"))
                Detalle.Flag_Inafecto = fila("flag_inafecto")
                Detalle.Anio_Afiliado = 0
                Detalle.Mes_Afiliado = 0
                Detalle.Placa_Afiliado = ""
                Detalle.Cuenta = ""
                Detalle.Partida = ""
                Detalle.Codigo_Concepto = 0
                Detalle.Cantidad_Regalo = 0
                Detalle.Cantidad_Reporte = Format(fila("atender_ahora"), "n4")
                Detalle.IdAlmacen = Val(busAlmacen.EditValue)
                Detalle.Porc_Impuesto = IGV
                Detalle.Precio_Publico = Format(fila("precio_publico"), "n")
                Detalle.Precio_Bruto = Format(fila("precio_publico"), "n")
                Detalle.Descuento = Format(fila("descuento"), "n")
                Detalle.Glosa = fila("obs")
                Detalle.Flag_Titulo = fila("flag_titulo")
                Detalle.idkardex = 0
                ' Every line carries the id of the focused order.
                Detalle.idpedido = CInt(gvPrincipal.GetFocusedRowCellValue("idpedido"))

                Dim importe_impuesto As Decimal
                ' This is IGV on a price without it: importe 100 at IGV 18 gives 18. It is used
                ' only when chIncluyeIGV is "S".
                importe_impuesto = (fila("importe") * IGV) / 100
                ' Exempt lines carry no tax, so subtotal and total are both the importe.
                If Detalle.Flag_Inafecto = "S" Then
                    Detalle.Importe_SubTotal = Format(fila("importe"), "n")
                    Detalle.Importe_Impuesto = 0
                    Detalle.Importe_Total = Format(fila("importe"), "n")

                Else
                    If chIncluyeIGV.EditValue = "N" Then

                        ' For order type 7 the subtotal is taken from the rounded total and tax is
                        ' the remainder, so subtotal plus tax equals the total. In the other
                        ' branch the subtotal is rounded and tax is the rest of the rounded total.
                        If idpedido_tipo = 7 Then
                            Detalle.Importe_Total = Format(fila("importe"), "n")
                            Detalle.Importe_SubTotal = Detalle.Importe_Total / (1 + (IGV / 100))
                            Detalle.Importe_Impuesto = Detalle.Importe_Total - Detalle.Importe_SubTotal
                        Else
                            ' For example, importe 118 at IGV 18 gives subtotal 100.00 and tax
                            ' 18.00.
                            Detalle.Importe_SubTotal = Format(fila("importe") / (1 + (IGV / 100)), "n")
                            Detalle.Importe_Total = Format(fila("importe"), "n")
                            Detalle.Importe_Impuesto = Detalle.Importe_Total - Detalle.Importe_SubTotal
                        End If

                    Else
                        ' Prices without IGV: importe is the subtotal and the tax is added on top,
                        ' so 100 becomes a total of 118 at IGV 18.
                        Detalle.Importe_SubTotal = Format(fila("importe"), "n")
                        Detalle.Importe_Impuesto = importe_impuesto
                        Detalle.Importe_Total = Format(fila("importe") + importe_impuesto, "n")
                    End If

                End If

                Lista_D.Add(Detalle)
            Next
            BE.Detalles = Lista_D
            If TBDet.Rows.Count <> 0 Then
                Dim BED As New Documento_Transaccion_BE.DetalleBE
                Dim importe_subtotal As Decimal = 0
                Dim importe_impuesto As Decimal = 0
                Dim importe_total As Decimal = 0
                Dim importe_inafecto As Decimal = 0
                ' Exempt subtotals go to importe_inafecto and the rest go to importe_subtotal. Tax
                ' and total add up over every detail.
                For Each BED In BE.Detalles
                    If BED.Flag_Inafecto = "S" Then
                        importe_inafecto = importe_inafecto + BED.Importe_SubTotal
                    Else
                        importe_subtotal = importe_subtotal + BED.Importe_SubTotal
                    End If
                    importe_impuesto = importe_impuesto + BED.Importe_Impuesto
                    importe_total = importe_total + BED.Importe_Total
                Next

                If idpedido_tipo = 7 OrElse descuento_importe <> 0 Then
                    ' Only this branch takes the global discount off the summed header total and
                    ' re-derives subtotal and IGV. For example, total 236 less discount 36 gives
                    ' 200, then subtotal 169.49 and IGV 30.51. An order of any type with a global
                    ' discount comes here, as its total (PedidosEdit) has the discount taken off.
                    If chIncluyeIGV.EditValue = "N" Then
                        BE.Importe_Total = Format(importe_total - descuento_importe, "n")
                        BE.Importe_SubTotal = Format((BE.Importe_Total - importe_inafecto) / (1 + (IGV / 100)), "n")
                        BE.Importe_Inafecto = Format(importe_inafecto, "n")
                        BE.Importe_IGV = Format((BE.Importe_SubTotal * IGV) / 100, "n")
                    Else
                        BE.Importe_Total = Format(importe_total, "n")
                        BE.Importe_SubTotal = Format(importe_subtotal, "n")
                        BE.Importe_Inafecto = Format(importe_inafecto, "n")
                        BE.Importe_IGV = Format(importe_impuesto, "n")
                    End If
                Else
                    ' Without order type 7 and without a global discount, the header is just the
                    ' detail sums, each rounded to two decimals.
                    BE.Importe_Total = Format(importe_total, "n")
                    BE.Importe_SubTotal = Format(importe_subtotal, "n")
                    BE.Importe_Inafecto = Format(importe_inafecto, "n")
                    BE.Importe_IGV = Format(importe_impuesto, "n")
                End If
            End If

            ' The document's electronic-invoice answer is kept in the in-memory settings.
            Dim ESDOCFACTURAELECTRONICA As String = General_BL.EsDocumentoconFacturaElectronica(BE.Codigo_Documento)
            ConfigurationManager.AppSettings.Set("EsDocFactElect", ESDOCFACTURAELECTRONICA)
            BE.isFacturaElectronica = "1"
            ' The SUNAT codes come from the first rows of the document and customer lookups.
            BE.Codigo_Documento_SUNAT = busDocumento.Tabla.Rows(0)("codigo_sunat")
            BE.Abreviado_documento = busDocumento.Tabla.Rows(0)("Abreviado")
            BE.RucCliente = busCliente.Tabla.Rows(0)("numero_identidad")

            BE.Tipo_Identidad_Sunat = busCliente.Tabla.Rows(0)("codigo_sunat")

            ' Both calls read what was just filled in: Grabar_Kardex copies BE.Detalles and
            ' movimientoDocumento uses BE.Importe_Total.
            Grabar_Kardex(BE)
            movimientoDocumento(BE)

            BE_Vou = Nothing
            ' This finds the currency row matching cbMoneda. When none matches, FirstOrDefault
            ' gives Nothing, and reading from it throws into the Catch.
            Dim monedaCE As DataRow = CType(cbMoneda.Properties.DataSource, DataTable).Select("codigo_moneda='" & cbMoneda.EditValue & "'").FirstOrDefault
            If (monedaCE("codigo_sunat") <> Nothing) Then
                BE.Codigo_Moneda_SUNAT = monedaCE("codigo_sunat")
            End If
            Dim rpta As Integer

            ''''Vinculada a RabbitMQ (Cola de Mensajeria)
            Dim Envio As New RabbitMQ.EnviarColaMQ

            ' BE_Vou is always Nothing here, and the kardex is sent only when the sale affects
            ' inventory. An rpta above zero counts as saved.
            rpta = Documento_Transaccion_BL.Nuevo_Online(BE, BE_Vou, IIf(chAfectaInventario.EditValue = "S", BE_Kardex, Nothing), BEmovimiento, Nothing, Envio)

            ' The number moves on whether or not the save worked, but it reaches txtNumero only
            ' when rpta is above zero.
            BE.Numero_Documento += 1

            If rpta > 0 Then
                AlertControl1.Show(Me, "Nuevo Doc. Venta", "Se grabo el Doc. Venta", "Ok", My.Resources.ok)
                ' The next document takes the numbers after these: the invoice's next and the guide's series moved on.
                txtNumero.EditValue = BE.Numero_Documento
                buscaCorrelativo()
                ' The list comes back and the lines shown are those of the order it focuses (none when it is empty), as a click on it shows them.
                TBDet.Clear()
                actualizaLabels()
                actualizar_inicio()
                actualizar_fin()
                verDetalle()

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Fills BE_Kardex only when the sale affects inventory. Otherwise BE_Kardex is left as it was,
    ''' and Grabar_Venta sends Nothing in its place.
    ''' </summary>
    Public Sub Grabar_Kardex(ByVal BEx As Documento_Transaccion_BE)
        If chAfectaInventario.EditValue = "S" Then
            Dim CorrPed As String
            If (gvPrincipal.GetFocusedRowCellValue("IDORDER").ToString <> "") Then
                ' The reference adds the document's abbreviation, series and number, so series 1
                ' with number 245 gives 001-000245.
                CorrPed = " | " & BE.Abreviado_documento & " " & BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("000000")
            Else
                CorrPed = " | " & BE.Abreviado_documento & " " & BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("000000")
            End If

            BE_Kardex.Glosa += CorrPed

            Dim glosaDoc As String = String.Empty

            ' An empty or Nothing observation gives the movement text plus the reference.
            ' Otherwise the observation comes first, joined by " | ".
            If (txtObs.EditValue = "") Then
                glosaDoc = cbMovimiento.Text + CorrPed
            Else
                glosaDoc = txtObs.EditValue & " | " & cbMovimiento.Text & CorrPed

            End If


            BE_Kardex.IdKardex = 0
            BE_Kardex.IdAlmacen = busAlmacen.EditValue
            ' The dispatch series and number come from the controls that SerieGuias and
            ' buscaCorrelativo fill.
            BE_Kardex.Numero_Serie = cboSeriesAlmacen.EditValue
            BE_Kardex.Numero_Documento = txtNumeroDocumentoAlmacen.EditValue
            BE_Kardex.IdAuditoria = 0
            BE_Kardex.Codigo_Documento = rgDocumentoAlmacen.EditValue
            BE_Kardex.Fecha = deFechaEmision.EditValue
            BE_Kardex.Tipo_Cambio_Almacen = txtTipoCambio.EditValue
            BE_Kardex.Tipo_Persona = 1
            BE_Kardex.IdPersona = busCliente.Codigo
            BE_Kardex.Nombre = BE.Nombre
            BE_Kardex.IDORDER = gvPrincipal.GetFocusedRowCellValue("IDORDER")
            BE_Kardex.Glosa = glosaDoc
            BE_Kardex.IdMovimiento = cbMovimiento.EditValue
            BE_Kardex.Codigo_Moneda = cbMoneda.EditValue
            BE_Kardex.Codigo_Documento_Factura = ""
            BE_Kardex.Numero_Documento_Factura = ""
            BE_Kardex.Codigo_Transportista = 0
            BE_Kardex.Fecha_traslado = deFechaEmision.EditValue
            BE_Kardex.Direccion_entrega = busCliente.Tabla.Rows(0).Item("direccion_entrega_cliente")

            Dim iSecuencia As Integer = 0

            Dim lstDetallesKardex As New List(Of Kardex_BE.DetalleBE)

            Dim det As New Documento_Transaccion_BE.DetalleBE
            Dim detKardex As Kardex_BE.DetalleBE

            ' Each document detail gets one kardex line at zero cost, except products whose name
            ' starts with "GASTOS ENVIO". Secuencia counts only the kept lines, so details A, a
            ' shipping line and B get 1 and 2.
            For Each det In BEx.Detalles
                detKardex = New Kardex_BE.DetalleBE
                If (InStr(det.Producto, "GASTOS ENVIO") = 1) Then
                Else
                    iSecuencia += 1
                    detKardex.Secuencia = iSecuencia
                    detKardex.Codigo_Producto = det.Codigo_Producto
                    detKardex.Cantidad = det.Cantidad
                    detKardex.Precio_Unitario = det.Precio_Unitario
                    detKardex.Costo_Movimiento = 0.00
                    detKardex.Codigo_UniMed = det.Codigo_UniMed
                    detKardex.Partida = ""
                    detKardex.IdOrden = 0
                    detKardex.Cantidad_Atendida_Orden_Compra = 0.00
                    detKardex.IdRequerimiento = 0
                    detKardex.Cantidad_Atendida_Requerimiento = 0.00
                    detKardex.idpedido = gvPrincipal.GetFocusedRowCellValue("idpedido")
                    lstDetallesKardex.Add(detKardex)
                End If
            Next
            BE_Kardex.Detalles = lstDetallesKardex
        End If
    End Sub

    Public Sub movimientoDocumento(ByVal BEx As Documento_Transaccion_BE)
        ' The gateway name is compared in upper case, so any casing of "mercado_pago" matches. Any other gateway empties BEmovimiento, so that order saves no payment line.
        Dim MODOPAGO As String = gvPrincipal.GetFocusedRowCellValue("payment_gateway").ToString.ToUpper
        If MODOPAGO = "MERCADO_PAGO" Then
            Dim movBE As New Documento_Transaccion_BE.MovimientoBE
            ' Reads the branch that Grabar_Venta stored in the settings, so this must run after
            ' that step. The first account found is used, or empty values when there is none.
            Dim dtBanco As DataTable = Cuenta_Banco_BL.Listar_Todos("a.idsucursal=" & CInt(ConfigurationManager.AppSettings("idsucursal")))

            Dim codBanco As String = String.Empty
            Dim codCuenta As String = String.Empty

            If dtBanco.Rows.Count > 0 Then
                codBanco = dtBanco.Rows(0).Item("codigo_banco")
                codCuenta = dtBanco.Rows(0).Item("cuenta_banco")
            End If


            ' A new list is made on each call, so only the current document's payment line goes
            ' with it.
            BEmovimiento = New List(Of Documento_Transaccion_BE.MovimientoBE)
            movBE.codigo_banco = codBanco
            movBE.codigo_moneda = cbMoneda.EditValue
            movBE.cuenta_banco = codCuenta
            movBE.importe = BEx.Importe_Total
            movBE.iddistribucion = 0
            movBE.fecha = Now.Date
            movBE.idtransaccion = 0
            movBE.tipo_cambio = txtTipoCambio.EditValue
            movBE.codigo_estado = "01"
            movBE.flag_cancelacion_auto = "S"
            movBE.flag_pos = "N"
            movBE.idauditoria = 0
            ' For currency "01", importe_mn is the document amount and importe_me is that amount
            ' divided by the rate; "02" is the reverse. At rate 3.70, 370 in "01" gives an
            ' importe_me of 100. Any other code leaves both unset.
            If cbMoneda.EditValue = "01" Then
                movBE.importe_mn = BEx.Importe_Total
                movBE.importe_me = BEx.Importe_Total / txtTipoCambio.EditValue
            ElseIf cbMoneda.EditValue = "02" Then
                movBE.importe_mn = BEx.Importe_Total * txtTipoCambio.EditValue
                movBE.importe_me = BEx.Importe_Total
            End If
            ' Payment form "019" and the predeterminado flag are set to these same values on every
            ' such line.
            movBE.codigo_forma_pagoventa = "019"
            movBE.flag_predeterminado = "S"
            BEmovimiento.Add(movBE)

        Else
            BEmovimiento = New List(Of Documento_Transaccion_BE.MovimientoBE)
        End If

    End Sub

    ''' <summary>
    ''' The checks run in order and stop at the first failure, which is alerted and given focus. The
    ''' function returns True only when all checks pass.
    ''' </summary>
    Public Function Validar_Cabecera() As Boolean
        txtObs.Focus()

        'PARÁMETROS DE VALIDACIÓN
        If busCliente.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Cliente", "", My.Resources.problema)
            busCliente.Focus()
            Return False
        End If
        If cbMoneda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir la Moneda", "", My.Resources.problema)
            cbMoneda.Focus()
            Return False
        End If

        If busDocumento.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Documento", "", My.Resources.problema)
            busDocumento.Focus()
            Return False
        End If
        If cbSerie.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir la Serie del Documento", "", My.Resources.problema)
            cbSerie.Focus()
            Return False
        End If
        ' A number of 0 counts as missing.
        If txtNumero.EditValue = 0 Then
            AlertControl1.Show(Me, "Denegado", "Falta ingresar el Numero del Documento", "", My.Resources.problema)
            txtNumero.Focus()
            Return False
        End If
        'PARÁMETROS DE FORMA PAGO
        If cbFormaPago.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir la Forma de Pago", "", My.Resources.problema)
            cbFormaPago.Focus()
            Return False
        End If
        'PARÁMETROS DE INVENTARIO
        If chAfectaInventario.EditValue = "S" Then
            ' A warehouse is required only when the sale affects inventory.
            If busAlmacen.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Falta elegir el Almacen", "", My.Resources.problema)
                busAlmacen.Focus()
                Return False
            End If
        End If

        'PARÁMETROS DE EMISIÓN
        If CDate(deFechaVencimiento.EditValue).Date < CDate(deFechaEmision.EditValue).Date Then
            AlertControl1.Show(Me, "Denegado", "La Fecha de Vencimiento no puede ser menor a la Fecha de Emisión.", "", My.Resources.problema)
            deFechaVencimiento.Focus()
            Return False
        End If
        If txtTipoCambio.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta ingresar el Tipo de Cambio.", "", My.Resources.problema)
            txtTipoCambio.Focus()
            Return False
        End If

        ' This is not a check: a document flagged flag_notacredito "S" disables busCliente2, and
        ' validation goes on.
        If (busDocumento.Tabla.Rows(0).Item("flag_notacredito") = "S") Then busCliente2.Enabled = False

        If (cboMotivo.EditValue = Nothing) Then
            AlertControl1.Show(Me, "Denegado", "Debe indicar el Motivo.", "", My.Resources.problema)
            cboMotivo.Focus()
            Return False
        End If

        ' Motivo "01" also requires a dispatch document number.
        If (cboMotivo.EditValue = "01" AndAlso (txtNumeroDocumentoAlmacen.EditValue Is Nothing OrElse txtNumeroDocumentoAlmacen.EditValue.ToString = "")) Then
            AlertControl1.Show(Me, "Denegado", "Debe indicar Nro Serie.", "", My.Resources.problema)
            txtNumeroDocumentoAlmacen.Focus()
            Return False
        End If

        Return True
    End Function

    Public Sub SerieGuias()
        ' Loads the series of document "005" for the branches tied to the chosen warehouse, within
        ' the chosen company.
        TBSeries = Documento_Serie_BL.Lista_CB("005", "a.idsucursal IN ( SELECT IDSUCURSAL FROM M_SUCURSALES WITH (NOLOCK) WHERE IDALMACEN = " & CInt(busAlmacen.EditValue) & ")", cboEmpresas.EditValue)

        ' The first series is chosen and its number is numero_actual plus one, so 120 gives 121.
        ' With no series, the lookup is cleared, the number is set to 0 and the user is alerted.
        If TBSeries.Rows.Count > 0 Then
            cboSeriesAlmacen.Properties.DataSource = TBSeries
            cboSeriesAlmacen.ItemIndex = 0
            txtNumeroDocumentoAlmacen.EditValue = Val(TBSeries.Rows(0).Item("numero_actual")) + 1
        Else
            cboSeriesAlmacen.Properties.DataSource = Nothing
            txtNumeroDocumentoAlmacen.EditValue = 0

            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
        End If

    End Sub

    Public Sub buscaCorrelativo()
        ' For "005" the next number follows the chosen series' numero_actual. For "008" it comes
        ' from Almacen_BL for the warehouse. Any other value leaves the number as it is.
        Select Case rgDocumentoAlmacen.EditValue
            Case "005"
                TBDocumento = SeriesDocumento_BL.buscaCorrelativoPorDocumentoPorSerie("005", cboSeriesAlmacen.EditValue, cboEmpresas.EditValue)
                If (TBDocumento.Rows.Count > 0) Then
                    txtNumeroDocumentoAlmacen.EditValue = Val(TBDocumento.Rows(0).Item("numero_actual")) + 1
                End If
            Case "008" 'SALIDA DE MERCADERIA
                txtNumeroDocumentoAlmacen.EditValue = Almacen_BL.Obtener_Numero_Documento("S", Val(busAlmacen.EditValue))
        End Select
    End Sub

    ''' <summary>
    ''' Recomputes every TBDet row's descuento and importe the same way Grabar_Venta does and writes
    ''' them back, then totals them; rows with nothing to serve add zero. For example, 3 units at 20
    ''' with 5% off give descuento 3 and importe 57.
    ''' </summary>
    Public Sub actualizaLabels()
        Dim impLinea As Decimal = 0
        Dim P_INAFECTO As Decimal = 0
        Dim P_DSCTO As Decimal = 0
        Dim P_NETO As Decimal = 0
        Dim P_IGV As Decimal = 0
        Dim P_TOTAL As Decimal = 0
        txtImporteNeto.EditValue = 0.0
        txtImporteDescuento.EditValue = 0.0
        txtImporteImpuesto.EditValue = 0.0
        txtImportePercepcion.EditValue = 0.0
        txtImporteTotal.EditValue = 0.0


        For Each ROW As DataRow In TBDet.Rows

            Dim impDet As Decimal = 0
            Dim dsctoDet As Decimal = 0

            impDet = ROW.Item("atender_ahora") * ROW.Item("precio_unitario")
            dsctoDet = impDet * (ROW.Item("porcentaje_descuento") / 100)

            ROW.Item("descuento") = dsctoDet
            impDet = impDet - dsctoDet
            ROW.Item("importe") = impDet

            P_DSCTO += dsctoDet

            If ROW.Item("flag_inafecto") = "S" Then
                P_INAFECTO += impDet
            Else
                P_NETO += impDet
            End If
        Next
        TBDet.AcceptChanges()

        P_NETO = P_NETO
        ' Here P_NETO is taken to be without IGV: 100 at IGV 18 gives 18, for a total of 118.
        P_IGV = P_NETO * (IGV / 100)
        P_TOTAL = P_NETO + P_IGV

        ' The order's global discount with IGV, as Nuevo takes it from the focused order: shown in the discount, and taken off a
        ' total with IGV ("N"), so an order of 567.70 with 23.60 off shows 544.10, the total saved.
        Dim descuento_pedido As Decimal = If(TBDet.Rows.Count = 0, 0D, CDec(gvPrincipal.GetFocusedRowCellValue("importe_descuento")))
        P_DSCTO += descuento_pedido

        ' "N" means the net holds IGV. After the discount the net is split back, so 118 at IGV 18
        ' shows net 100 and IGV 18. Exempt amounts are added to net and total after the split.
        If chIncluyeIGV.EditValue = "N" Then
            P_NETO -= descuento_pedido
            txtImporteDescuento.EditValue = P_DSCTO
            txtImporteNeto.EditValue = P_NETO / (1 + (IGV / 100))
            txtImporteImpuesto.EditValue = txtImporteNeto.EditValue * (IGV / 100)
            txtImporteNeto.EditValue = txtImporteNeto.EditValue + P_INAFECTO
            txtImporteTotal.EditValue = P_NETO + P_INAFECTO
        Else
            txtImporteDescuento.EditValue = P_DSCTO
            txtImporteNeto.EditValue = P_NETO + P_INAFECTO
            txtImporteImpuesto.EditValue = P_IGV
            txtImporteTotal.EditValue = P_TOTAL + P_INAFECTO
        End If

        ' PERCEPCION
        If (IsNothing(TBPercepciones) = False AndAlso TBPercepciones.Rows.Count > 0) Then
            Select Case busDocumento.Codigo
                Case "001"      ' Factura
                    If txtPorcPercepcion.EditValue > 0 Then
                        txtImportePercepcion.EditValue = txtImporteTotal.EditValue * (txtPorcPercepcion.EditValue / 100)
                        txtImporteTotal.EditValue += txtImportePercepcion.EditValue
                    Else
                        txtImportePercepcion.EditValue = 0
                    End If

                Case "002"      ' Boleta
                    If P_TOTAL > base_percepcion Then
                        If txtPorcPercepcion.EditValue > 0 Then
                            txtImportePercepcion.EditValue = txtImporteTotal.EditValue * (txtPorcPercepcion.EditValue / 100)
                            txtImporteTotal.EditValue += txtImportePercepcion.EditValue
                        End If
                    Else
                        txtImportePercepcion.EditValue = 0
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' With flag_agente_percepcion True, the perception fields are shown and the rate and base for
    ''' the emission month and year are loaded, or set to zero when none exist. Otherwise both are
    ''' zero.
    ''' </summary>
    Sub Percepciones()
        If flag_agente_percepcion = True Then
            lblPorcPercepcion.Visible = True
            txtPorcPercepcion.Visible = True
            lblImportePercepcion.Visible = True
            txtImportePercepcion.Visible = True
            TBPercepciones = TelviZo.BusinessLogic.Parametro_BL.traerPercepciones(Month(CDate(deFechaEmision.EditValue)), Year(CDate(deFechaEmision.EditValue)))

            If Not IsNothing(TBPercepciones) AndAlso TBPercepciones.Rows.Count > 0 Then
                txtPorcPercepcion.EditValue = TBPercepciones.Rows(0).Item("porc_percepcion_normal")
                base_percepcion = CDec(TBPercepciones.Rows(0).Item("base_percepcion"))
            Else
                txtPorcPercepcion.EditValue = 0
                base_percepcion = 0
            End If
        Else
            txtPorcPercepcion.EditValue = 0
            base_percepcion = 0
        End If
    End Sub

End Class
