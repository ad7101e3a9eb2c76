' Turns the order focused in gvPrincipal and its detail lines with a quantity to serve into a
' sales document and posts it. Grabar_Venta prices each line first and writes discount and net
' amount back into TBDet. It then fills the shared BE header from the order row, the form controls
' and the client and document lookups, and derives per-line and header IGV figures. Grabar_Kardex
' and movimientoDocumento run before Documento_Transaccion_BL.Nuevo_Online, which receives BE with
' the kardex and movement objects. On success the form refreshes for the next document.
Imports System.Math
Imports System.Drawing
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns
Imports System.Configuration
Imports Utilitarios


Partial Public Class FacturarPedidos
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Procesos"

    ''' <summary>
    ''' Runs only after Validar_Cabecera passes, and expects a focused order row in gvPrincipal and
    ''' a loaded client and document in busCliente and busDocumento. Any failure along the way ends
    ''' in the Catch alert.
    ''' </summary>
    Public Sub Grabar_Venta()
        Try

            ' A failed header check leaves TBDet, BE and the settings untouched.
            If Not Validar_Cabecera() Then
                Exit Sub
            End If


            Dim jj As Integer
            jj = TBDet.Compute("count(codigo_producto)", "atender_ahora>0")

            Dim NumeroItems As Integer
            NumeroItems = cbSerie.GetColumnValue("numero_items")
            ' These accumulators are form-level fields, so they are zeroed here to keep amounts
            ' from an earlier save out of this one.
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

            ' This is the first pass over the lines being served, and it prices each one in place.
            ' For example, 3 units at 10.00 with 10% discount give 30.00 gross, 3.00 discount and
            ' 27.00 importe. Exempt lines add to total_inafecto and the rest add to subtotal.
            For Each fila As DataRow In TBDet.Select("atender_ahora>0")

                Dim ima As Decimal = 0
                Dim desc As Decimal = 0
                ima = (fila("atender_ahora") * fila("precio_publico"))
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

            ' The global discount, queue flag and order number come from the focused grid row. A
            ' null importe_descuento makes CDec throw, which ends in the Catch.
            descuento_importe = CDec(gvPrincipal.GetFocusedRowCellValue("importe_descuento"))
            flag_cola = gvPrincipal.GetFocusedRowCellValue("flag_cola")
            numero_pedido = gvPrincipal.GetFocusedRowCellValue("numero_pedido")

            subtotal -= descuento_importe
            idpedido_tipo = gvPrincipal.GetFocusedRowCellValue("idpedido_tipo")


            ' This extracts the IGV already contained in subtotal. With IGV 18 and subtotal 118,
            ' impuesto is 118 − 100 = 18.
            impuesto = subtotal - (subtotal / (((100 + IGV) / 100)))
            total = subtotal + impuesto

            BE.IdTransaccion = 0
            BE.IdSucursal = gvPrincipal.GetFocusedRowCellValue("idsucursal")

            ' AppSettings.Set changes only the in-memory collection of this process and does not
            ' write the config file.
            ConfigurationManager.AppSettings.Set("idsucursal", BE.IdSucursal)
            ConfigurationManager.AppSettings.Set("idtipo_sucursal", 9)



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
            ' IIf evaluates both arguments. An empty percepción box becomes 0.0.
            BE.porc_percepcion = IIf(txtPorcPercepcion.EditValue = Nothing, 0.0, txtPorcPercepcion.EditValue)
            BE.importe_percepcion = IIf(txtImportePercepcion.EditValue = Nothing, 0.0, txtImportePercepcion.EditValue)
            BE.Flag_Venta_Personal = "N"

            ' A DBNull porc_descuento gives "" from ToString, so it becomes 0.
            BE.Porc_Descuento = IIf(gvPrincipal.GetFocusedRowCellValue("porc_descuento").ToString = "", 0, gvPrincipal.GetFocusedRowCellValue("porc_descuento"))

            ' idpedido_tipo holds a string and is compared numerically. Type 7 marks the sale as
            ' POS, and it also selects different line and header tax arithmetic further down.
            If idpedido_tipo = 7 Then
                BE.Flag_Pos = "S"
            Else
                BE.Flag_Pos = "N"
            End If
            BE.Flag_Pos_Manual = "N"
            BE.Codigo_Documento_Pos = ""
            ' All client fields come from the first row of the lookup's table, so a client must be
            ' loaded. Name and address are upper-cased, and the delivery address copies the
            ' billing address.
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
            ' The header warehouse is set only when the sale moves inventory, and 0 otherwise.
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
            ' The branch's first bank account goes on the document. With none, bank code and
            ' account stay empty strings.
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
            ' The second pass walks the same rows in the same order and builds one DetalleBE per
            ' line, with Secuencia starting at 1.
            For Each fila As DataRow In TBDet.Select("atender_ahora>0")

                Dim Detalle As New Documento_Transaccion_BE.DetalleBE
                item = item + 1
                K = K + 1
                Detalle.Secuencia = K
                Detalle.Codigo_Producto = Trim(fila("codigo_producto"))
                Detalle.Producto = Trim(fila("producto"))
                ' Format with "n4" or "n" rounds to four or two decimals through a
                ' culture-formatted string before the property converts it back.
                Detalle.Cantidad = Format(fila("atender_ahora"), "n4")
                Detalle.Precio_Unitario = IIf(IsDBNull(fila("precio_publico")) = True, 0, fila("precio_publico"))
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
                ' Every line links to the focused order's idpedido.
                Detalle.idpedido = CInt(gvPrincipal.GetFocusedRowCellValue("idpedido"))

                ' The line tax depends on three cases. Exempt lines carry no tax. When
                ' chIncluyeIGV is "N", importe is treated as tax-inclusive and split. Otherwise
                ' IGV is added on top, so importe 100 gives tax 18 and total 118.
                Dim importe_impuesto As Decimal
                importe_impuesto = (fila("importe") * IGV) / 100
                If Detalle.Flag_Inafecto = "S" Then
                    Detalle.Importe_SubTotal = Format(fila("importe"), "n")
                    Detalle.Importe_Impuesto = 0
                    Detalle.Importe_Total = Format(fila("importe"), "n")

                Else
                    If chIncluyeIGV.EditValue = "N" Then

                        ' POS lines take tax as total minus unrounded subtotal, so the two always
                        ' add back to total. With importe 10.00 that is 8.4746 plus 1.5254.
                        If idpedido_tipo = 7 Then
                            Detalle.Importe_Total = Format(fila("importe"), "n")
                            Detalle.Importe_SubTotal = Detalle.Importe_Total / (1 + (IGV / 100))
                            Detalle.Importe_Impuesto = Detalle.Importe_Total - Detalle.Importe_SubTotal
                        Else
                            ' Other orders round subtotal first and derive tax from it. The same
                            ' 10.00 gives 8.47 and 1.5246, which can leave the parts a fraction
                            ' off the total.
                            Detalle.Importe_SubTotal = Format(fila("importe") / (1 + (IGV / 100)), "n")
                            Detalle.Importe_Impuesto = Detalle.Importe_SubTotal * IGV / 100
                            Detalle.Importe_Total = Format(fila("importe"), "n")
                        End If

                    Else
                        Detalle.Importe_SubTotal = Format(fila("importe"), "n")
                        Detalle.Importe_Impuesto = importe_impuesto
                        Detalle.Importe_Total = Format(fila("importe") + importe_impuesto, "n")
                    End If

                End If

                Lista_D.Add(Detalle)
            Next
            BE.Detalles = Lista_D
            ' Header totals are sums of the detail objects just built. Exempt subtotals go to
            ' Importe_Inafecto, while tax and total sum across every line.
            If TBDet.Rows.Count <> 0 Then
                Dim BED As New Documento_Transaccion_BE.DetalleBE
                Dim importe_subtotal As Decimal = 0
                Dim importe_impuesto As Decimal = 0
                Dim importe_total As Decimal = 0
                Dim importe_inafecto As Decimal = 0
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
                    ' discount comes here, as in 66 (a web order given one in PedidosEdit).
                    If chIncluyeIGV.EditValue = "N" Then
                        BE.Importe_Total = Format(importe_total - descuento_importe, "n")
                        BE.Importe_SubTotal = Format((BE.Importe_Total - importe_inafecto) / (1 + (IGV / 100)), "n")
                        BE.Importe_Inafecto = Format(importe_inafecto, "n")
                        BE.Importe_IGV = Format((BE.Importe_SubTotal * IGV) / 100, "n")
                    Else
                        ' On this path, when chIncluyeIGV is "S" the header keeps the plain line
                        ' sums and the global discount is not subtracted.
                        BE.Importe_Total = Format(importe_total, "n")
                        BE.Importe_SubTotal = Format(importe_subtotal, "n")
                        BE.Importe_Inafecto = Format(importe_inafecto, "n")
                        BE.Importe_IGV = Format(importe_impuesto, "n")
                    End If
                Else
                    ' For a non-POS order without a global discount, the header is simply the
                    ' summed line figures.
                    BE.Importe_Total = Format(importe_total, "n")
                    BE.Importe_SubTotal = Format(importe_subtotal, "n")
                    BE.Importe_Inafecto = Format(importe_inafecto, "n")
                    BE.Importe_IGV = Format(importe_impuesto, "n")
                End If
            End If

            ' The electronic-invoice lookup result goes to the settings, while the entity's flag
            ' is set to "1" regardless.
            Dim ESDOCFACTURAELECTRONICA As String = General_BL.EsDocumentoconFacturaElectronica(BE.Codigo_Documento)
            ConfigurationManager.AppSettings.Set("EsDocFactElect", ESDOCFACTURAELECTRONICA)
            BE.isFacturaElectronica = "1"
            BE.Codigo_Documento_SUNAT = busDocumento.Tabla.Rows(0)("codigo_sunat")
            BE.Abreviado_documento = busDocumento.Tabla.Rows(0)("Abreviado")
            BE.RucCliente = busCliente.Tabla.Rows(0)("numero_identidad")

            BE.Tipo_Identidad_Sunat = busCliente.Tabla.Rows(0)("codigo_sunat")

            ' Both run after BE is complete and before Nuevo_Online, which is passed BE_Kardex and
            ' BEmovimiento. Neither field is assigned in this method.
            Grabar_Kardex(BE)
            movimientoDocumento(BE)

            ' Clearing BE_Vou means no voucher object reaches Nuevo_Online from this form.
            BE_Vou = Nothing
            ' The currency row is found in TBMonedas by code. If no row matches, FirstOrDefault
            ' gives Nothing, the next line throws, and the Catch handles it.
            Dim monedaCE As DataRow = TBMonedas.Select("codigo_moneda='" & cbMoneda.EditValue & "'").FirstOrDefault
            If (monedaCE("codigo_sunat") <> Nothing) Then
                BE.Codigo_Moneda_SUNAT = monedaCE("codigo_sunat")
            End If
            Dim rpta As Integer

            ''''Vinculada a RabbitMQ (Cola de Mensajeria)
            Dim Envio As New RabbitMQ.EnviarColaMQ

            ' The kardex object is passed only when the sale affects inventory, together with the
            ' RabbitMQ sender. A positive rpta counts as success.
            rpta = Documento_Transaccion_BL.Nuevo_Online(BE, BE_Vou, IIf(chAfectaInventario.EditValue = "S", BE_Kardex, Nothing), BEmovimiento, Nothing, Envio)

            BE.Numero_Documento += 1

            If rpta > 0 Then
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
            ' Every exception in this method, including from Nuevo_Online, ends in this generic
            ' alert carrying ex.Message. Values already written to TBDet rows and AppSettings stay
            ' as they are.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region


End Class
