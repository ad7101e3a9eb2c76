' Saves the sales document for the order focused in gvPrincipal, using that order's lines in TBDet
' that have a quantity to attend now. Grabar_Venta first prices those lines and writes the
' discount and amount back into TBDet. It then fills the form-level BE header from the editors,
' the focused order and the selected client, builds one DetalleBE per line, and sums them into the
' header totals. Kardex and document movement are prepared before
' Documento_Transaccion_BL.Nuevo_Online saves everything together with a message queue sender. On
' success the form is reset for the next document, and any exception is shown in an alert instead
' of propagating.
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraReports.UI
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraEditors
Imports System.Speech
Imports System.Data.SqlClient
Imports DevExpress.Utils.Menu
Imports RabbitMQ
Imports System.Configuration
Imports Configuration = System.Configuration
Imports Notificaciones
Imports Utilitarios.ComprimirArchivo


Partial Public Class FacturarPedidosLinio
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Relies on form-level state, including the total fields, BE, BE_Kardex, BEmovimiento and IGV
    ''' as a percentage such as 18, and treats the focused gvPrincipal row as the order whose lines
    ''' are in TBDet.
    ''' </summary>
    Sub Grabar_Venta()
        Try
            ' Nothing is computed or saved when the header check fails.
            If Not Validar_Cabecera() Then Return

            Dim Direccion As String
            Dim Correo_Electronico As String
            Dim Telefono As String

            Dim Codigo_Producto As String
            Dim Producto As String
            Dim Codigo_UniMed_SUNAT As String
            Dim Cantidad As Decimal
            Dim Precio_Unitario_Impuesto As Decimal
            Dim Precio_Unitario_SIN_Impuesto As Decimal
            Dim Precio_Bruto As Decimal
            Dim Descuento_Unitario As Decimal
            Dim Importe_SubTotal As Decimal
            Dim Importe_Inafecto As Decimal
            Dim Importe_Impuesto As Decimal
            Dim Importe_Total As Decimal
            Dim Flag_Inafecto As String
            Dim Flag_Titulo As String
            Dim Importe_Descuento As Decimal

            Dim CantidadAT As Integer = CInt(TBDet.Compute("count(codigo_producto)", "atender_ahora>0"))
            Dim items As Integer = CInt(cbSerie.GetColumnValue("numero_items"))

            ' These are form-level accumulators, and resetting them keeps a second save from
            ' adding onto the totals of the previous one.
            total = 0
            subtotal = 0
            impuesto = 0
            total_descuento = 0
            descuento_global = 0
            total_inafecto = 0
            descuento_importe = 0

            Dim flag_cola As String = "N"
            Dim numero_pedido As String = "0"
            Dim idtipo_Pedido As String = "0"

            Dim rowsAT As DataRow() = TBDet.Select("atender_ahora>0")

            ' Each line's gross is the quantity to attend times the public price, less its own
            ' percentage discount. For example, 3 units at 50 with 10% give 150, a discount of 15
            ' and an amount of 135. Both values are written back into the row because the detail
            ' loop below reads "descuento" and "importe" from it.
            For Each dr As DataRow In rowsAT
                Dim importe, total_descuento_ As Decimal
                importe = 0
                total_descuento_ = 0
                importe = dr("atender_ahora") * dr("precio_publico")
                total_descuento_ = importe * (dr("porcentaje_descuento") / 100)

                dr("descuento") = total_descuento_

                importe -= total_descuento_

                dr("importe") = importe
                total_descuento += total_descuento_

                ' Exempt lines ("S") go to total_inafecto, which keeps them out of the taxed
                ' subtotal.
                If dr("flag_inafecto") = "S" Then
                    total_inafecto += importe
                Else
                    subtotal += importe
                End If

            Next

            TB.AcceptChanges()


            '<INICIO>
            '<Descuento Global>
            'Descuento Importe Para grabar en cabecera en la base de datos
            descuento_importe = CDec(gvPrincipal.GetFocusedRowCellValue("importe_descuento"))
            flag_cola = CStr(gvPrincipal.GetFocusedRowCellValue("flag_cola"))
            numero_pedido = CStr(gvPrincipal.GetFocusedRowCellValue("numero_pedido"))
            '</Descuento Global>
            '<FIN>

            'por el descuento global reducimos el subtotal
            subtotal = subtotal - descuento_importe
            ' Order type 7 marks a POS order, and it switches Flag_Pos and how line and header
            ' taxes are split below.
            idtipo_Pedido = CStr(gvPrincipal.GetFocusedRowCellValue("idpedido_tipo"))


            ' The subtotal is treated as tax-inclusive, and the tax is the part inside it: with
            ' IGV 18, 118 / 1.18 = 100, so impuesto is 18.
            impuesto = subtotal - (subtotal / ((100 + IGV) / 100))

            total = subtotal + impuesto

            BE.IdTransaccion = 0
            BE.IdSucursal = gvPrincipal.GetFocusedRowCellValue("idsucursal")
            ' The branch id is published in the application settings and the branch type is set to
            ' 9 just before the Select reads it, so the channel resolves to 9.
            Configuration.ConfigurationManager.AppSettings.Set("idsucursal", BE.IdSucursal)
            Configuration.ConfigurationManager.AppSettings.Set("idtipo_sucursal", 9)

            Select Case Configuration.ConfigurationManager.AppSettings("idtipo_sucursal")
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
            BE.Numero_Serie = CType(cbSerie.EditValue, Integer)
            BE.Numero_Establecimiento = 0
            BE.Numero_Punto_Emision = 0
            BE.Autorizacion = ""

            BE.Numero_Documento = txtNumero.EditValue

            BE.Fecha_Documento = deFechaEmision.EditValue
            BE.Tipo_Persona = 1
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
            BE.Codigo_motivo = cboMotivo.EditValue
            BE.flag_contra_guia = cboMotivo.GetColumnValue("FLAG_CONTRA_GUIA")

            BE.Idmovimiento = cbMovimiento.EditValue
            BE.Tipo_Cambio = txtTipoCambio.EditValue
            BE.Porc_Impuesto = IGV 'porc IMPUESTOS
            ' An empty perception field becomes 0.0 rather than Nothing.
            BE.porc_percepcion = IIf(txtPorcPercepcion.EditValue = Nothing, 0.0, txtPorcPercepcion.EditValue)
            BE.importe_percepcion = IIf(txtImportePercepcion.EditValue = Nothing, 0.0, txtImportePercepcion.EditValue)

            BE.Flag_Venta_Personal = "N"
            ' An empty global discount percentage on the order is stored as 0.
            BE.Porc_Descuento = IIf(gvPrincipal.GetFocusedRowCellValue("porc_descuento").ToString = "", 0, gvPrincipal.GetFocusedRowCellValue("porc_descuento"))


            If CDbl(idtipo_Pedido) = 7 Then
                BE.Flag_Pos = "S"
            Else
                BE.Flag_Pos = "N"
            End If

            BE.Flag_Pos_Manual = "N"
            BE.Codigo_Documento_Pos = ""
            ' Client fields come from the first row of busCliente.Tabla, so with no client loaded
            ' this access throws and the catch shows the error alert.
            BE.Nombre = busCliente.Tabla.Rows(0).Item("persona").ToString.ToUpper
            BE.Identidad = busCliente.Tabla.Rows(0).Item("numero_identidad")
            BE.Telefono = busCliente.Tabla.Rows(0).Item("movil")
            BE.Correo_Electronico = busCliente.Tabla.Rows(0).Item("email1")
            BE.Direccion = busCliente.Tabla.Rows(0).Item("direccion").ToString.ToUpper
            BE.Direccion_Entrega = busCliente.Tabla.Rows(0).Item("direccion").ToString.ToUpper
            BE.Flag_Precio_Imponible = chIncluyeIGV.EditValue
            BE.Flag_Afecta_Inventario = chAfectaInventario.EditValue
            BE.Vales = gvPrincipal.GetFocusedRowCellValue("vales")
            BE.flag_PDF = "S"

            ' The warehouse is recorded only when the document moves inventory; otherwise it is 0.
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
            ' The first bank account listed for the branch is used, and with none both bank fields
            ' stay empty strings.
            Dim tableCuentaBanco As DataTable = TelviZo.BusinessLogic.Cuenta_Banco_BL.Listar_Todos("a.idsucursal=" & BE.IdSucursal)
            Dim codigoBanco As String = String.Empty
            Dim cuentaBanco As String = String.Empty
            If tableCuentaBanco.Rows.Count > 0 Then
                codigoBanco = tableCuentaBanco.Rows(0)("codigo_banco")
                cuentaBanco = tableCuentaBanco.Rows(0)("cuenta_banco")
            End If
            BE.Cuenta_Banco = cuentaBanco
            BE.Codigo_Banco = codigoBanco

            'Grabar detalle en base de datos
            Dim numeroItemReporte As Integer = 0
            Dim lDet As List(Of Documento_Transaccion_BE.DetalleBE) = New List(Of Documento_Transaccion_BE.DetalleBE)

            Dim numeroItem As Integer = 0

            ' This uses the same filter as the pricing loop, so the details map one to one onto
            ' the priced rows, and Secuencia numbers them from 1 in table order.
            For Each drdet As DataRow In TBDet.Select("atender_ahora>0")

                Dim detalle As New Documento_Transaccion_BE.DetalleBE
                numeroItem += 1
                numeroItemReporte += 1

                detalle.Secuencia = numeroItemReporte

                detalle.Codigo_Producto = Trim(drdet("codigo_producto"))

                detalle.Producto = Trim(drdet("producto"))
                ' Format with "n4" or "n" turns each value into text rounded to four or two
                ' decimals before it is assigned to the detail property.
                detalle.Cantidad = Format(drdet("atender_ahora"), "n4")
                detalle.Precio_Unitario = IIf(IsDBNull(drdet("precio_publico")), 0, drdet("precio_publico")) 'cargar el precio de venta del producto
                detalle.Porc_Descuento = IIf(IsDBNull(drdet("porcentaje_descuento")), 0, drdet("porcentaje_descuento"))
                detalle.Codigo_UniMed = Trim(drdet("codigo_unimed"))
                detalle.Codigo_UniMed_SUNAT = Trim(drdet("codigo_sunat"))
                detalle.Flag_Inafecto = drdet("flag_inafecto")
                detalle.Anio_Afiliado = 0
                detalle.Mes_Afiliado = 0
                detalle.Placa_Afiliado = ""
                detalle.Cuenta = ""
                detalle.Partida = ""
                detalle.Codigo_Concepto = 0

                detalle.Cantidad_Regalo = 0
                detalle.Cantidad_Reporte = Format(drdet("atender_ahora"), "n4") 'para agregar mas filas a cantidad en reportes

                detalle.IdAlmacen = Val(busAlmacen.EditValue)

                detalle.Porc_Impuesto = IGV 'porc IMPUESTOS
                detalle.Precio_Publico = Format(drdet("precio_publico"), "n")
                detalle.Precio_Bruto = Format(drdet("precio_publico"), "n")
                detalle.Descuento = Format(drdet("descuento"), "n")
                detalle.Glosa = drdet("obs")
                detalle.Flag_Titulo = drdet("flag_titulo")
                detalle.idkardex = 0
                detalle.idpedido = gvPrincipal.GetFocusedRowCellValue("idpedido")
                ' This is tax added on top of the line amount, used only in the branch where
                ' chIncluyeIGV is "S": an amount of 100 with IGV 18 gives tax 18 and total 118.
                Dim impuestoT As Decimal = drdet("importe") * IGV / 100
                ' Exempt lines carry no tax, so their subtotal and total both equal the amount.
                If detalle.Flag_Inafecto = "S" Then
                    detalle.Importe_SubTotal = Format(drdet("importe"), "n")
                    detalle.Importe_Impuesto = 0
                    detalle.Importe_Total = Format(drdet("importe"), "n")
                Else
                    ' When chIncluyeIGV is "N", the amount is taken as tax-inclusive and the net
                    ' is backed out of it.
                    If chIncluyeIGV.EditValue = "N" Then
                        ' For POS the total is kept and the subtotal is left unrounded, so the
                        ' subtotal plus the tax equals the total exactly.
                        If CDbl(idtipo_Pedido) = 7 Then 'Pedidos Pos
                            detalle.Importe_Total = Format(drdet("importe"), "n")
                            detalle.Importe_SubTotal = detalle.Importe_Total / (1 + (IGV / 100))
                            detalle.Importe_Impuesto = detalle.Importe_Total - detalle.Importe_SubTotal
                        Else
                            ' Here the subtotal is rounded first and the tax is computed from it:
                            ' 118 with IGV 18 gives 100.00 and 18, for a total of 118.00. The
                            ' rounding can leave the subtotal plus the tax a cent away from the
                            ' total.
                            detalle.Importe_SubTotal = Format(drdet("importe") / (1 + (IGV / 100)), "n")
                            detalle.Importe_Impuesto = (detalle.Importe_SubTotal * IGV / 100)
                            detalle.Importe_Total = Format(drdet("importe"), "n")
                        End If
                    Else
                        detalle.Importe_SubTotal = Format(drdet("importe"), "n")
                        detalle.Importe_Impuesto = impuestoT
                        detalle.Importe_Total = Format(drdet("importe") + impuestoT, "n")
                    End If

                End If


                lDet.Add(detalle)

            Next

            BE.Detalles = lDet

            'sumatoria de los detalles
            If TBDet.Rows.Count <> 0 Then

                Dim det As New Documento_Transaccion_BE.DetalleBE

                Dim Importe_Total_d As Decimal = 0
                Dim Importe_Impuesto_d As Decimal = 0
                Dim Importe_SubTotal_d As Decimal = 0
                Dim Importe_Inafecto_d As Decimal = 0


                For Each det In BE.Detalles
                    If det.Flag_Inafecto = "S" Then
                        Importe_Inafecto_d += det.Importe_SubTotal
                    Else
                        Importe_SubTotal_d += det.Importe_SubTotal
                    End If
                    Importe_Impuesto_d += det.Importe_Impuesto
                    Importe_Total_d += det.Importe_Total
                Next

                'Grabar Cebecera en base de datos
                If CDbl(idtipo_Pedido) = 7 Then 'Pedidos Pos
                    ' For POS orders with chIncluyeIGV "N", the global discount is taken off the
                    ' total and the net and IGV are derived again. Taxed lines totalling 236 with
                    ' a discount of 36 give a total of 200, a subtotal of 169.49 and IGV of 30.51.
                    If chIncluyeIGV.EditValue = "N" Then
                        BE.Importe_Total = Format(Importe_Total_d - descuento_importe, "n")
                        BE.Importe_SubTotal = Format((BE.Importe_Total - Importe_Inafecto_d) / (1 + (IGV / 100)), "n")
                        BE.Importe_Inafecto = Format(Importe_Inafecto_d, "n")
                        BE.Importe_IGV = Format((BE.Importe_SubTotal * IGV / 100), "n")
                    Else
                        BE.Importe_Total = Format(Importe_Total_d, "n")
                        BE.Importe_SubTotal = Format(Importe_SubTotal_d, "n")
                        BE.Importe_Inafecto = Format(Importe_Inafecto_d, "n")
                        BE.Importe_IGV = Format(Importe_Impuesto_d, "n")
                    End If
                Else
                    ' Here, as in the POS branch with chIncluyeIGV "S", the header is the plain
                    ' sum of the lines, and the global discount travels only in Importe_Descuento.
                    BE.Importe_Total = Format(Importe_Total_d, "n")
                    BE.Importe_SubTotal = Format(Importe_SubTotal_d, "n")
                    BE.Importe_Inafecto = Format(Importe_Inafecto_d, "n")
                    BE.Importe_IGV = Format(Importe_Impuesto_d, "n")
                End If

            End If

            ' The electronic-invoice answer for the document type is published in the application
            ' settings, while the document itself is always marked electronic with "1".
            Dim EsDocFactElect As String = TelviZo.BusinessLogic.General_BL.EsDocumentoconFacturaElectronica(BE.Codigo_Documento)
            Configuration.ConfigurationManager.AppSettings.Set("EsDocFactElect", EsDocFactElect)

            BE.isFacturaElectronica = "1"
            ' The SUNAT codes and the abbreviation come from the first row of the selected
            ' document and client lookups.
            BE.Codigo_Documento_SUNAT = busDocumento.Tabla.Rows(0).Item("codigo_sunat")

            BE.Abreviado_documento = busDocumento.Tabla.Rows(0).Item("Abreviado")

            BE.RucCliente = busCliente.Tabla.Rows(0).Item("numero_identidad")

            BE.Tipo_Identidad_Sunat = busCliente.Tabla.Rows(0).Item("codigo_sunat")



            'grabar Kardex asignando Codigo de kardex a nivel de Documento
            Grabar_Kardex(BE)

            'Grabar Movimiento de documento
            movimientoDocumento(BE)

            ' No voucher is passed to the save.
            BE_Vou = Nothing

            ' The SUNAT currency code is copied only when the currency row found for cbMoneda has
            ' one; otherwise BE keeps whatever value it already had.
            Dim moneda_sunat As DataRow = TBMonedas.Select("codigo_moneda='" & cbMoneda.EditValue & "'").FirstOrDefault
            If moneda_sunat("codigo_sunat") <> Nothing Then BE.Codigo_Moneda_SUNAT = moneda_sunat("codigo_sunat")

            Dim EnviaCola As New EnviarColaMQ

            ' Saves the header, details, kardex, movement and queue sender in one call, with the
            ' kardex passed only when inventory is affected. The returned count decides whether
            ' the form is reset.
            Dim cont As Integer = Documento_Transaccion_BL.Nuevo_Online(BE, BE_Vou, IIf(chAfectaInventario.EditValue = "S", BE_Kardex, Nothing), BEmovimiento, Nothing, EnviaCola)
            ' The document number is advanced whether or not the count is positive.
            BE.Numero_Documento += 1
            If cont > 0 Then
                AlertControl1.Show(Me, "Nuevo Doc. Venta", "Se grabo el Doc. Venta", "Ok", My.Resources.ok)
                txtNumeroDocumentoAlmacen.EditValue = ""
                ' The next document takes the guide's next number; the list comes back and the lines shown are those of the order it focuses (none when it is empty), as a click on it shows them.
                buscaCorrelativo()
                TBDet.Clear()
                actualizaLabels()
                actualizar_inicio()
                actualizar_fin()
                verDetalle()
            End If
        Catch ex As Exception
            ' Any failure, including lookups on empty tables above, ends here, and TBDet keeps the
            ' discount and amount already written into it.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

End Class
