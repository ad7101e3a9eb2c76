' Builds and saves one sales document for one order in a batch. Its rows are the detail rows in
' TBDet with a positive atender_ahora, and its header comes from the order row in TB plus the
' form's selectors. It first prices the rows and writes descuento and importe back into TBDet. It
' then fills the form-level BE entity and its detail list from those values, and totals the lines
' by tax flag and order type. Grabar_KardexMasivo and movimientoDocumentoMasivo run before
' Documento_Transaccion_BL.Nuevo_Online receives BE together with the BE_Kardex and BEmovimiento
' fields. On success it returns the order number; otherwise it returns Nothing.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Columns
Imports Utilitarios.ComboBoxItem
Imports System.Drawing.Imaging
Imports RabbitMQ
Imports DevExpress.Utils

Partial Public Class FacturarPedidosLinio
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function Grabar_VentaMasivo(ByVal idpedido As Integer) As String
        Try

            ' Nothing is priced or saved unless the header passes Validar_Cabecera; when it fails,
            ' the function returns Nothing.
            If Validar_Cabecera() Then

                ' Compute counts the non-null codigo_producto values among the rows with
                ' atender_ahora above zero.
                Dim cant_items As Integer = CType(TBDet.Compute("count(codigo_producto)", "atender_ahora>0"), Integer)

                Dim cant_items_guia As Integer = cbSerie.GetColumnValue("numero_items")

                ' The totals are form fields that persist from one call to the next, so they are
                ' zeroed before each order is accumulated.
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
                Dim rows As DataRow = Nothing

                For Each row In TBDet.Select("atender_ahora > 0")

                    Dim importe_item As Decimal = 0
                    Dim descuento_item As Decimal = 0

                    ' For example, atender_ahora 2 at precio_publico 50 with porcentaje_descuento
                    ' 10 gives 100, a discount of 10 and an importe of 90. Both are written back
                    ' into the row because the detail loop below reads them from there.
                    importe_item = row.Item("atender_ahora") * row.Item("precio_publico")
                    descuento_item = importe_item * (row.Item("porcentaje_descuento") / 100)
                    row.Item("descuento") = descuento_item
                    importe_item = importe_item - descuento_item
                    row.Item("importe") = importe_item

                    total_descuento += descuento_item

                    ' Exempt lines accumulate in total_inafecto and all others in subtotal, so the
                    ' header discount and tax below apply only to the taxed part.
                    If row.Item("flag_inafecto") = "S" Then
                        total_inafecto += importe_item
                    Else
                        subtotal += importe_item
                    End If

                Next

                TB.AcceptChanges()

                ' Takes the first TB row for this order. When there is none, indexing (0) throws
                ' and the Catch block shows the alert.
                rows = TB.Select("idpedido=" & idpedido)(0)
                descuento_importe = rows.Item("importe_descuento")
                flag_cola = rows.Item("flag_cola")
                numero_pedido = rows("numero_pedido")
                subtotal = subtotal - descuento_importe

                idpedido_tipo = rows.Item("idpedido_tipo")

                ' Extracts the tax already contained in subtotal. With IGV 18 and a subtotal of
                ' 118, 118 / 1.18 = 100, so impuesto is 18.
                impuesto = subtotal - (subtotal / ((100 + IGV) / 100))

                total = subtotal + impuesto

                BE.IdTransaccion = 0
                BE.IdSucursal = rows.Item("idsucursal")

                ' Stores the order's branch and a branch type of 9 in the in-memory appSettings,
                ' which the next line reads back.
                ConfigurationManager.AppSettings.Set("idsucursal", BE.IdSucursal)
                ConfigurationManager.AppSettings.Set("idtipo_sucursal", 9)

                Dim idtipo_sucursal As String = ConfigurationManager.AppSettings("idtipo_sucursal")
                ' The string value is converted for each numeric Case. With 9 stored above, Case 9
                ' assigns canal 9.
                Select Case idtipo_sucursal
                    Case 1
                        BE.idcanal = 1 'sera el canal web
                    Case 3
                        BE.idcanal = 1
                    Case 2
                        BE.idcanal = 10
                    Case 4
                        BE.idcanal = 12 '// Canal Despensa Cash
                    Case 9
                        BE.idcanal = 9 ''//esta linea es para la sucursal Online
                    Case 10 ' Estas sucursales deberian de ir en el cash
                        BE.idcanal = 2 ''//Este IdCanal es para identificar que es Un mayorista
                End Select

                BE.flag_cola_pedido = flag_cola
                BE.nroPedido = numero_pedido

                BE.IdAuditoria = 0
                BE.IdVoucher = 0
                BE.Codigo_Documento = busDocumento.Codigo
                BE.Numero_Serie = cbSerie.EditValue
                BE.Numero_Establecimiento = 0
                BE.Numero_Punto_Emision = 0
                BE.Autorizacion = ""
                BE.Numero_Documento = txtNumero.EditValue
                BE.Fecha_Documento = deFechaEmision.EditValue
                BE.Tipo_Persona = 1
                BE.IdPersona = CInt(busCliente.Codigo)
                BE.Fecha_Vencimiento = deFechaVencimiento.EditValue
                BE.Fecha_Entrega = deFechaEmision.EditValue
                BE.Codigo_ForPag = cbFormaPago.EditValue
                BE.Codigo_Moneda = cbMoneda.EditValue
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

                ' Empty percepcion fields become 0.0 so that the entity never receives Nothing.
                BE.porc_percepcion = IIf(txtPorcPercepcion.EditValue = Nothing, 0.0, txtPorcPercepcion.EditValue)
                BE.importe_percepcion = IIf(txtImportePercepcion.EditValue = Nothing, 0.0, txtImportePercepcion.EditValue)

                BE.Flag_Venta_Personal = "N"
                ' A DBNull porc_descuento turns into an empty string through ToString, so it is
                ' replaced by 0.
                BE.Porc_Descuento = IIf(rows("porc_descuento").ToString = "", 0, rows("porc_descuento"))

                ' idpedido_tipo is a string compared numerically. Type 7 marks the document as
                ' POS, and the same value selects the separate tax splits below.
                If idpedido_tipo = 7 Then
                    BE.Flag_Pos = "S"
                Else
                    BE.Flag_Pos = "N"
                End If

                BE.Flag_Pos_Manual = "N"
                BE.Codigo_Documento_Pos = ""
                ' Customer data is read from the first row of the customer selector's table, so
                ' that table must already hold the chosen customer.
                BE.Nombre = busCliente.Tabla.Rows(0)("persona").ToString.ToUpper()
                BE.Identidad = busCliente.Tabla.Rows(0)("numero_identidad")
                BE.Telefono = busCliente.Tabla.Rows(0)("movil")
                BE.Correo_Electronico = busCliente.Tabla.Rows(0)("email1")
                BE.Direccion = busCliente.Tabla.Rows(0)("direccion").ToString.ToUpper()
                BE.Direccion_Entrega = busCliente.Tabla.Rows(0)("direccion").ToString.ToUpper()
                BE.Flag_Precio_Imponible = chIncluyeIGV.EditValue
                BE.Flag_Afecta_Inventario = chAfectaInventario.EditValue
                BE.Vales = rows.Item("vales")

                BE.flag_PDF = "S"

                ' A warehouse is attached only when the document affects inventory; otherwise
                ' IdAlmacen is 0.
                If chAfectaInventario.EditValue = "S" Then
                    BE.IdAlmacen = busAlmacen.EditValue
                Else
                    BE.IdAlmacen = 0
                End If

                BE.Flag_IGV_Diferido = "N"
                BE.Documento_Referencia = ""
                BE.IdTransaccion_Origen = 0
                BE.IdVendedor = Me.cboVendedor.Codigo
                BE.IMPORTE_ICBPER = 0.0D

                'datos de cuenta - banco
                Dim tbl_cuenta As DataTable
                ' Uses the first bank account listed for the branch. With no account, both bank
                ' fields stay empty strings.
                tbl_cuenta = Cuenta_Banco_BL.Listar_Todos("a.idsucursal=" & BE.IdSucursal)
                Dim codigo_banco As String = String.Empty
                Dim cuenta_banco As String = String.Empty
                If tbl_cuenta.Rows.Count > 0 Then
                    codigo_banco = tbl_cuenta.Rows(0).Item("codigo_banco")
                    cuenta_banco = tbl_cuenta.Rows(0).Item("cuenta_banco")
                End If

                BE.Cuenta_Banco = cuenta_banco
                BE.Codigo_Banco = codigo_banco
                'Detalle
                Dim sec As Integer = 0

                Dim BEDetalles As New List(Of Documento_Transaccion_BE.DetalleBE)

                Dim cont_BEDetalles As Integer = 0


                ' Repeats the filter of the first loop, so sequence numbers follow the same rows
                ' and reuse the importe and descuento written there.
                For Each row In TBDet.Select("atender_ahora>0")

                    Dim BED As New Documento_Transaccion_BE.DetalleBE

                    cont_BEDetalles = cont_BEDetalles + 1
                    sec = sec + 1
                    BED.Secuencia = sec
                    BED.Codigo_Producto = Trim(row("codigo_producto"))
                    BED.Producto = Trim(row("producto"))
                    ' Format returns text rounded to four decimals, and the property receives its
                    ' converted value.
                    BED.Cantidad = Format(row("atender_ahora"), "n4")
                    BED.Precio_Unitario = IIf(IsDBNull(row("precio_publico")), 0, row("precio_publico"))

                    BED.Porc_Descuento = IIf(IsDBNull(row("porcentaje_descuento")), 0, row("porcentaje_descuento"))
                    BED.Codigo_UniMed = Trim(row("codigo_unimed"))
                    BED.Codigo_UniMed_SUNAT = Trim(row("codigo_sunat"))
                    BED.Flag_Inafecto = row("flag_inafecto")
                    BED.Anio_Afiliado = 0
                    BED.Mes_Afiliado = 0
                    BED.Placa_Afiliado = ""
                    BED.Cuenta = ""
                    BED.Partida = ""
                    BED.Codigo_Concepto = 0
                    BED.Cantidad_Regalo = 0
                    BED.Cantidad_Reporte = Format(row("atender_ahora"), "n4")
                    BED.IdAlmacen = Val(busAlmacen.EditValue)
                    BED.Porc_Impuesto = IGV


                    BED.Precio_Publico = Format(row("precio_publico"), "n")
                    BED.Precio_Bruto = Format(row("precio_publico"), "n")

                    BED.Descuento = Format(row("descuento"), "n")

                    BED.Glosa = row("obs")
                    BED.Flag_Titulo = row("flag_titulo")
                    BED.idkardex = 0

                    BED.idpedido = idpedido


                    ' Tax added on top of the line amount, used only when chIncluyeIGV is not "N".
                    Dim impuestodetalle As Decimal = (row("importe") * IGV) / 100

                    ' Exempt lines carry no tax, and their total equals their amount.
                    If BED.Flag_Inafecto = "S" Then
                        BED.Importe_SubTotal = Format(row("importe"), "n")
                        BED.Importe_Impuesto = 0.0
                        BED.Importe_Total = Format(row("importe"), "n")
                    Else
                        ' With "N", importe is treated as tax-inclusive and split. With importe
                        ' 118 and IGV 18, the subtotal is 100, the tax 18 and the total 118. In
                        ' the other branch the result is subtotal 118, tax 21.24 and total 139.24.
                        If chIncluyeIGV.EditValue = "N" Then
                            ' For type 7 the total is fixed first and the tax is the remainder, so
                            ' subtotal plus tax equals the total exactly.
                            If idpedido_tipo = 7 Then
                                BED.Importe_Total = Format(row("importe"), "n")
                                BED.Importe_SubTotal = BED.Importe_Total / (1 + (IGV / 100))
                                BED.Importe_Impuesto = BED.Importe_Total - BED.Importe_SubTotal
                            Else
                                ' Here the subtotal is rounded first and the tax is computed from
                                ' it, so their sum can differ from the total by a cent.
                                BED.Importe_SubTotal = Format(row("importe") / (1 + (IGV / 100)), "n")
                                BED.Importe_Impuesto = (BED.Importe_SubTotal * IGV) / 100
                                BED.Importe_Total = Format(row("importe"), "n")
                            End If
                        Else
                            BED.Importe_SubTotal = Format(row("importe"), "n")
                            BED.Importe_Impuesto = impuestodetalle
                            BED.Importe_Total = Format(row("importe") + impuestodetalle, "n")
                        End If
                    End If
                    BEDetalles.Add(BED)
                Next

                BE.Detalles = BEDetalles

                ' This checks every TBDet row, not only those being served, before replacing the
                ' header amounts with sums of the detail lines.
                If TBDet.Rows.Count <> 0 Then
                    Dim totales As New Documento_Transaccion_BE.DetalleBE
                    Dim subTotalProcesoAcumulacion As Decimal = 0.0D
                    Dim IGVProcesoAcumulacion As Decimal = 0.0D
                    Dim totalProcesoAcumulacion As Decimal = 0.0D
                    Dim inafectoProcesoAcumulacion As Decimal = 0.0D
                    ' Exempt subtotals are summed apart from taxed ones. Tax and totals are summed
                    ' across all lines.
                    For Each totales In BE.Detalles
                        If totales.Flag_Inafecto = "S" Then
                            inafectoProcesoAcumulacion += totales.Importe_SubTotal
                        Else
                            subTotalProcesoAcumulacion += totales.Importe_SubTotal
                        End If
                        IGVProcesoAcumulacion += totales.Importe_Impuesto
                        totalProcesoAcumulacion += totales.Importe_Total
                    Next

                    If idpedido_tipo = 7 Then
                        If chIncluyeIGV.EditValue = "N" Then
                            ' For type 7 with "N", the header discount is taken from the summed
                            ' total, the taxed base is recomputed without the exempt part, and IGV
                            ' is recomputed from it. A total of 236 less a discount of 11.8 gives
                            ' 224.2, a subtotal of 190 and IGV of 34.2.
                            BE.Importe_Total = Format((totalProcesoAcumulacion - Me.descuento_importe), "n")
                            BE.Importe_SubTotal = Format(((BE.Importe_Total - inafectoProcesoAcumulacion) / (1 + (IGV / 100))), "n")
                            BE.Importe_Inafecto = Format(inafectoProcesoAcumulacion, "n")
                            BE.Importe_IGV = Format(((BE.Importe_SubTotal * IGV) / 100), "n")
                        Else
                            BE.Importe_Total = Format(totalProcesoAcumulacion, "n")
                            BE.Importe_SubTotal = Format(subTotalProcesoAcumulacion, "n")
                            BE.Importe_Inafecto = Format(inafectoProcesoAcumulacion, "n")
                            BE.Importe_IGV = Format(IGVProcesoAcumulacion, "n")
                        End If
                    Else
                        ' For every other order type the header takes the line sums unchanged, and
                        ' descuento_importe is not subtracted from them.
                        BE.Importe_Total = Format(totalProcesoAcumulacion, "n")
                        BE.Importe_SubTotal = Format(subTotalProcesoAcumulacion, "n")
                        BE.Importe_Inafecto = Format(inafectoProcesoAcumulacion, "n")
                        BE.Importe_IGV = Format(IGVProcesoAcumulacion, "n")
                    End If

                End If

                'Begin: Factura Electronica
                Dim vEsDocFactElect As String = General_BL.EsDocumentoconFacturaElectronica(BE.Codigo_Documento)
                ' The lookup result is kept in appSettings, while isFacturaElectronica on the next
                ' line is set to "1" whatever that result is.
                ConfigurationManager.AppSettings.Set("EsDocFactElect", vEsDocFactElect)
                'End: Factura Electronica
                BE.isFacturaElectronica = "1"
                ' The SUNAT document code and the customer's SUNAT identity data come from the
                ' first rows of the selector tables.
                BE.Codigo_Documento_SUNAT = busDocumento.Tabla.Rows(0)("codigo_sunat")
                BE.Abreviado_documento = busDocumento.Tabla.Rows(0)("Abreviado")
                BE.RucCliente = busCliente.Tabla.Rows(0)("numero_identidad")
                BE.Tipo_Identidad_Sunat = busCliente.Tabla.Rows(0)("codigo_sunat")
                ' Both calls receive the filled BE and run before the save, which is passed the
                ' BE_Kardex and BEmovimiento fields.
                Grabar_KardexMasivo(BE, idpedido, rows("idorder"))
                movimientoDocumentoMasivo(BE, rows("payment_gateway"))
                ' The voucher field is cleared, so Nuevo_Online receives Nothing as the voucher.
                BE_Vou = Nothing


                ' Looks up the currency row for the chosen currency, and its SUNAT code is copied
                ' only when it is not Nothing.
                Dim row_moneda As DataRow = TBMonedas.Select("codigo_moneda='" & cbMoneda.EditValue & "'").FirstOrDefault
                If row_moneda("codigo_sunat") <> Nothing Then
                    BE.Codigo_Moneda_SUNAT = row_moneda("codigo_sunat")
                End If
                'FE
                Dim EnviaColaMQ_BL As New RabbitMQ.EnviarColaMQ

                ' The kardex entity is passed only when the document affects inventory. The
                ' message-queue sender is handed to the business layer with the rest.
                Dim resultado As Integer = Documento_Transaccion_BL.Nuevo_Online(BE, BE_Vou, IIf(chAfectaInventario.EditValue = "S", BE_Kardex, Nothing), BEmovimiento, Nothing, EnviaColaMQ_BL)

                ' The document number is incremented on BE after the call, whatever the result.
                BE.Numero_Documento += 1

                ' A positive result counts as a successful save. The form is then refreshed and
                ' the order number returned, while a result of zero or less falls through and
                ' returns Nothing.
                If resultado > 0 Then

                    Me.txtNumeroDocumentoAlmacen.EditValue = ""

                    actualizar()

                    Return numero_pedido

                End If

            End If

        Catch ex As Exception
            ' Any exception is shown to the user with its message, and the function then returns
            ' Nothing.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Function

End Class
