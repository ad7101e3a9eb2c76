' Builds and saves the sales document for one order during bulk invoicing. It recalculates the
' discount and net amount of each TBDet line with atender_ahora above zero and reads the order's
' header values from TB by idpedido. It then fills the form's shared BE with document, customer,
' bank and per-line data and sums the lines into the header amounts. Grabar_KardexMasivo and
' movimientoDocumentoMasivo are called with BE before BE, BE_Kardex and BEmovimiento go to
' Documento_Transaccion_BL.Nuevo_Online. Form-level totals and BE are reset or overwritten on each
' call.
Imports System.Data.SqlClient
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios
Imports System.Configuration
Imports Utilitarios.Printing
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars
Imports RabbitMQ
Imports SPM

Partial Public Class FacturarPedidos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns the order number when Nuevo_Online gives a positive id. It returns Nothing when
    ''' header validation fails, when the id is zero or negative, or after a caught exception.
    ''' </summary>
    Public Function Grabar_VentaMasivo(ByVal idpedido As Integer) As String

        Dim str_electronica As String

        Try
            If Validar_Cabecera() = False Then
            Else

                Dim cantidadItems As Integer = TBDet.Compute("count(codigo_producto)", "atender_ahora>0")
                Dim numeroitemsseriedoc As Integer = cbSerie.GetColumnValue("numero_items")

                ' These are form-level accumulators, so they are zeroed here to keep the previous
                ' order's sums out of this one.
                total = 0
                subtotal = 0
                impuesto = 0
                total_descuento = 0
                descuento_global = 0
                total_inafecto = 0
                descuento_importe = 0
                Dim flag_cola As String = "N"
                Dim numero_pedido As String = "0"
                Dim idpTipoPedido As String = "0"

                ' Example: atender_ahora 2, precio_publico 10 and porcentaje_descuento 15 give
                ' importe 20 and descuento 3. The row stores importe 17, which is added to
                ' total_inafecto when flag_inafecto is "S" and to subtotal otherwise. A null
                ' discount counts as 0.
                For Each row As DataRow In TBDet.Select("atender_ahora > 0")
                    Dim importe, descuento As Decimal
                    importe = 0
                    descuento = 0
                    importe = row("atender_ahora") * row("precio_publico")
                    descuento = importe * (IIf(IsDBNull(row("porcentaje_descuento")) = True, 0, row("porcentaje_descuento")) / 100)
                    row("descuento") = descuento
                    importe = importe - descuento
                    row("importe") = importe
                    total_descuento += descuento
                    If row("flag_inafecto") = "S" Then
                        total_inafecto += importe
                    Else
                        subtotal += importe
                    End If
                Next
                TB.AcceptChanges()

                ' At least one TB row must match idpedido. If none does, row_aux(0) throws and the
                ' catch block shows the alert.
                Dim row_aux() = TB.Select("idpedido=" & idpedido)
                descuento_importe = row_aux(0)("importe_descuento")
                flag_cola = row_aux(0)("flag_cola")
                numero_pedido = row_aux(0)("numero_pedido")

                ' The order-level discount comes off the taxable subtotal only, not off
                ' total_inafecto.
                subtotal = subtotal - descuento_importe

                idpTipoPedido = row_aux(0)("idpedido_tipo")

                ' Takes the tax share out of a tax-inclusive amount. With subtotal 118 and IGV 18,
                ' 118 / 1.18 = 100, so impuesto is 18.
                impuesto = subtotal - (subtotal / ((100 + IGV) / 100))

                total = subtotal + impuesto

                'INFORMACIÓN DEL DOCUMENTO
                BE.IdTransaccion = 0

                BE.IdSucursal = row_aux(0)("idsucursal")

                ' Both values are written into the process's in-memory AppSettings. The value read
                ' back is the Administracion type just written, so the Select Case below sets
                ' idcanal to 9.
                ConfigurationManager.AppSettings.Set("idsucursal", BE.IdSucursal)
                ConfigurationManager.AppSettings.Set("idtipo_sucursal", TipoSucursal_BE.Administracion)

                Dim idtipo_sucursal = ConfigurationManager.AppSettings.Item("idtipo_sucursal")


                Select Case idtipo_sucursal
                    Case TipoSucursal_BE.ChefExpress
                        BE.idcanal = 1
                    Case TipoSucursal_BE.SalchiExpress
                        BE.idcanal = 1
                    Case TipoSucursal_BE.CrediExpress
                        BE.idcanal = 10
                    Case TipoSucursal_BE.DigitalStore
                        BE.idcanal = 12
                    Case TipoSucursal_BE.Administracion
                        BE.idcanal = 9
                    Case TipoSucursal_BE.ChefDelivery
                        BE.idcanal = 2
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

                BE.Tipo_Persona = TipoPersona_BE.Cliente
                BE.IdPersona = busCliente.Codigo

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

                'MOVIMIENTO Y MOTIVO
                BE.Codigo_motivo = cboMotivo.EditValue
                BE.flag_contra_guia = CStr(cboMotivo.GetColumnValue("FLAG_CONTRA_GUIA"))
                BE.Idmovimiento = cbMovimiento.EditValue
                BE.Tipo_Cambio = txtTipoCambio.EditValue
                BE.Porc_Impuesto = IGV
                BE.porc_percepcion = IIf(txtPorcPercepcion.EditValue = Nothing, 0.0, txtPorcPercepcion.EditValue)
                BE.importe_percepcion = IIf(txtImportePercepcion.EditValue = Nothing, 0.0, txtImportePercepcion.EditValue)
                BE.Flag_Venta_Personal = "N"
                ' A DBNull or empty porc_descuento converts to an empty string here and becomes 0.
                BE.Porc_Descuento = IIf(row_aux(0)("porc_descuento").ToString = "", 0, row_aux(0)("porc_descuento"))


                'PUNTO DE VENTA POS
                If idpTipoPedido = 7 Then 'pedido chefDelivery
                    ' Order type 7 is treated as chefDelivery. The same type also changes the tax
                    ' calculation for the lines and the header below.
                    BE.Flag_Pos = "S"
                Else
                    BE.Flag_Pos = "N"
                End If
                BE.Flag_Pos_Manual = "N"
                BE.Codigo_Documento_Pos = ""

                'CLIENTE
                BE.Nombre = busCliente.Tabla.Rows(0)("persona").ToString.ToUpper
                ' All customer fields come from row 0 of busCliente.Tabla, so a customer must be
                ' loaded before this call.
                BE.Identidad = busCliente.Tabla.Rows(0)("numero_identidad")
                BE.Telefono = busCliente.Tabla.Rows(0)("movil")
                BE.Correo_Electronico = busCliente.Tabla.Rows(0)("email1")
                BE.Direccion = busCliente.Tabla.Rows(0)("direccion").ToString.ToUpper
                BE.Direccion_Entrega = busCliente.Tabla.Rows(0)("direccion").ToString.ToUpper

                BE.Flag_Precio_Imponible = chIncluyeIGV.EditValue
                BE.Flag_Afecta_Inventario = chAfectaInventario.EditValue

                BE.Vales = row_aux(0)("vales")
                BE.flag_PDF = "S"

                ' The header warehouse is set only when the document affects inventory; otherwise
                ' it is 0.
                If chAfectaInventario.EditValue = "S" Then
                    BE.IdAlmacen = busAlmacen.EditValue
                Else
                    BE.IdAlmacen = 0
                End If
                BE.Flag_IGV_Diferido = "N"
                BE.Documento_Referencia = ""
                BE.IdTransaccion_Origen = 0
                BE.IdVendedor = cboVendedor.Codigo
                BE.IMPORTE_ICBPER = 0

                'verfificar si hay una cuenta de banco para las transferencias en el acturo de venta
                Dim dtcuenta As DataTable = Cuenta_Banco_BL.Listar_Todos("a.idsucursal=" & BE.IdSucursal)

                Dim codigo_banco As String = String.Empty
                Dim cuenta_banco As String = String.Empty
                ' Uses the first bank account listed for the branch. With no account, both bank
                ' fields stay empty strings.
                If dtcuenta.Rows.Count > 0 Then
                    codigo_banco = dtcuenta.Rows(0)("codigo_banco")
                    cuenta_banco = dtcuenta.Rows(0)("cuenta_banco")
                End If

                BE.Cuenta_Banco = cuenta_banco
                BE.Codigo_Banco = codigo_banco

                Dim i As Integer = 0
                Dim documento_detalle As New List(Of Documento_Transaccion_BE.DetalleBE)
                Dim num_reg As Integer = 0
                ' Applies the same filter as the first loop, so these rows already carry the
                ' descuento and importe written there.
                Dim r_aux() = TBDet.Select("atender_ahora>0")

                For Each row As DataRow In r_aux
                    Dim t As New Documento_Transaccion_BE.DetalleBE

                    'DETALLES
                    num_reg += 1
                    i += 1
                    t.Secuencia = i
                    t.Codigo_Producto = Trim(row("codigo_producto"))
                    t.Producto = Trim(row("producto"))
                    ' Quantities are formatted to four decimals. Prices and amounts below use "n",
                    ' which takes the current culture's default decimals.
                    t.Cantidad = Format(row("atender_ahora"), "n4")

                    t.Precio_Unitario = IIf(IsDBNull(row("precio_publico")) = True, 0, row("precio_publico"))

                    t.Porc_Descuento = IIf(IsDBNull(row("porcentaje_descuento")) = True, 0, row("porcentaje_descuento"))

                    'UNIDAD DE MEDIDA
                    t.Codigo_UniMed = Trim(row("codigo_unimed"))
                    t.Codigo_UniMed_SUNAT = Trim(row("codigo_sunat"))

                    t.Flag_Inafecto = row("flag_inafecto")
                    t.Anio_Afiliado = 0
                    t.Mes_Afiliado = 0
                    t.Placa_Afiliado = ""
                    t.Cuenta = ""
                    t.Partida = ""
                    t.Codigo_Concepto = 0
                    t.Cantidad_Regalo = 0
                    t.Cantidad_Reporte = Format(row("atender_ahora"), "n4")

                    ' Line warehouses always come from busAlmacen, even when chAfectaInventario is
                    ' not "S". Val turns an empty or non-numeric value into 0.
                    t.IdAlmacen = Val(busAlmacen.EditValue)
                    t.Porc_Impuesto = IGV

                    'PRECIOS
                    t.Precio_Publico = Format(row("precio_publico"), "n")

                    t.Precio_Bruto = Format(row("precio_publico"), "n")

                    t.Descuento = Format(row("descuento"), "n")

                    t.Glosa = row("obs")

                    t.Flag_Titulo = row("flag_titulo")

                    t.idkardex = 0

                    t.idpedido = idpedido

                    'CONTROL DE IMPORTES'
                    Dim impuest As Decimal
                    ' Used only in the final branch, where importe is net of tax. For importe 100
                    ' with IGV 18, that branch gives subtotal 100, tax 18 and total 118.
                    impuest = (row("importe") * IGV) / 100

                    ' Inafecto lines carry no tax, so subtotal and total both equal importe.
                    If t.Flag_Inafecto = "S" Then
                        t.Importe_SubTotal = Format(row("importe"), "n")
                        t.Importe_Impuesto = 0
                        t.Importe_Total = Format(row("importe"), "n")

                    ElseIf chIncluyeIGV.EditValue = "N" Then
                        ' With chIncluyeIGV "N", importe is treated as tax-inclusive. Type 7 keeps
                        ' the unrounded net, so 118 gives subtotal 100 and tax 18. Other types
                        ' round the subtotal through Format before taking IGV percent of it.
                        If idpTipoPedido = 7 Then
                            t.Importe_Total = Format(row("importe"), "n")
                            t.Importe_SubTotal = t.Importe_Total / (1 + IGV / 100)
                            t.Importe_Impuesto = t.Importe_Total - t.Importe_SubTotal
                        Else
                            t.Importe_SubTotal = Format(row("importe") / (1 + IGV / 100), "n")
                            t.Importe_Impuesto = (t.Importe_SubTotal * IGV) / 100
                            t.Importe_Total = Format(row("importe"), "n")
                        End If

                    Else

                        t.Importe_SubTotal = Format(row("importe"), "n")
                        t.Importe_Impuesto = impuest
                        t.Importe_Total = Format(row("importe") + impuest, "n")
                    End If

                    documento_detalle.Add(t)
                Next

                'FIN DETALLE
                BE.Detalles = documento_detalle


                ' The guard counts every TBDet row, not just rows being served. When TBDet is
                ' empty, the header amounts are left as they were.
                If Not TBDet.Rows.Count = 0 Then
                    Dim rowDet As New Documento_Transaccion_BE.DetalleBE
                    Dim importeSubtotalDoc As Decimal = 0
                    Dim importeImpuestoDoc As Decimal = 0
                    Dim importeTotalDoc As Decimal = 0
                    Dim importeInafectoDoc As Decimal = 0
                    ' Taxable and inafecto subtotals are summed separately, while tax and total
                    ' add up across all lines.
                    For Each rowDet In BE.Detalles
                        If rowDet.Flag_Inafecto = "S" Then
                            importeInafectoDoc += rowDet.Importe_SubTotal
                        Else
                            importeSubtotalDoc += rowDet.Importe_SubTotal
                        End If
                        importeImpuestoDoc += rowDet.Importe_Impuesto
                        importeTotalDoc += rowDet.Importe_Total
                    Next
                    ''pedidos registrados a traves de chefdelivery'
                    If idpTipoPedido = 7 Then
                        ' For type 7 without tax included, the order discount comes off the summed
                        ' total and the taxable net is recomputed. Example: total 236, discount 0,
                        ' inafecto 0 and IGV 18 give subtotal 200 and IGV 36.
                        If chIncluyeIGV.EditValue = "N" Then
                            BE.Importe_Total = Format(importeTotalDoc - descuento_importe, "n")
                            BE.Importe_SubTotal = Format((BE.Importe_Total - importeInafectoDoc) / (1 + IGV / 100), "n")
                            BE.Importe_Inafecto = Format(importeInafectoDoc, "n")
                            BE.Importe_IGV = Format((BE.Importe_SubTotal * IGV) / 100, "n")

                        Else
                            BE.Importe_Total = Format(importeTotalDoc, "n")
                            BE.Importe_SubTotal = Format(importeSubtotalDoc, "n")
                            BE.Importe_Inafecto = Format(importeInafectoDoc, "n")
                            BE.Importe_IGV = Format(importeImpuestoDoc, "n")

                        End If
                    Else
                        ' In this branch the header amounts come straight from the line sums,
                        ' without subtracting descuento_importe.
                        BE.Importe_Total = Format(importeTotalDoc, "n")
                        BE.Importe_SubTotal = Format(importeSubtotalDoc, "n")
                        BE.Importe_Inafecto = Format(importeInafectoDoc, "n")
                        BE.Importe_IGV = Format(importeImpuestoDoc, "n")

                    End If

                End If


                'FACTURACION ELECTRONICA
                str_electronica = General_BL.EsDocumentoconFacturaElectronica(BE.Codigo_Documento)
                ' The electronic-invoice answer is kept in AppSettings, yet
                ' BE.isFacturaElectronica is set to "1" whatever that answer is.
                ConfigurationManager.AppSettings.Set("EsDocFactElect", str_electronica)
                BE.isFacturaElectronica = "1"
                ' The SUNAT document code and abbreviation come from row 0 of busDocumento.Tabla.
                ' The customer's SUNAT identity data comes from row 0 of busCliente.Tabla.
                BE.Codigo_Documento_SUNAT = busDocumento.Tabla.Rows(0)("codigo_sunat")


                BE.Abreviado_documento = busDocumento.Tabla.Rows(0)("Abreviado")
                BE.RucCliente = busCliente.Tabla.Rows(0)("numero_identidad")

                BE.Tipo_Identidad_Sunat = busCliente.Tabla.Rows(0)("codigo_sunat")

                ' Both calls run after BE is fully filled and before Nuevo_Online, which receives
                ' BE_Kardex and BEmovimiento. The order's idorder and payment_gateway come from
                ' the TB row.
                Grabar_KardexMasivo(BE, idpedido, row_aux(0)("idorder"))

                movimientoDocumentoMasivo(BE, row_aux(0)("payment_gateway"))

                ' No voucher is passed to the save.
                BE_Vou = Nothing

                ' If no TBMonedas row matches the selected currency, FirstOrDefault gives Nothing.
                ' Indexing it then throws into the catch block.
                Dim dr_Aux = TBMonedas.Select("codigo_moneda='" & cbMoneda.EditValue & "'").FirstOrDefault
                If dr_Aux("codigo_sunat") <> vbNullString Then
                    BE.Codigo_Moneda_SUNAT = dr_Aux("codigo_sunat")
                End If

                Dim clientRabbit As New EnviarColaMQ()
                ' The kardex is passed only when the document affects inventory; otherwise Nothing
                ' is passed.
                Dim idtransaccion As Integer = Documento_Transaccion_BL.Nuevo_Online(BE, BE_Vou, IIf(chAfectaInventario.EditValue = "S", BE_Kardex, Nothing), BEmovimiento, Nothing, clientRabbit)
                ' The number is incremented after the save, whether or not it succeeded. The next
                ' call reassigns it from txtNumero.
                BE.Numero_Documento += 1
                ' On success the warehouse document number is cleared and actualizar runs before
                ' the order number is returned.
                If idtransaccion > 0 Then
                    txtNumeroDocumentoAlmacen.EditValue = ""
                    actualizar()

                    Return numero_pedido

                End If
            End If


        Catch ex As Exception
            ' Any exception, including missing rows in TB, busCliente or TBMonedas, is shown in
            ' the alert with its message, and the function then returns Nothing.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Function

End Class
