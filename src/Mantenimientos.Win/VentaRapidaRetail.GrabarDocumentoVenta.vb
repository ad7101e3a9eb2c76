' Builds the header of a quick retail sale in the shared BE object from form state and application
' settings, then passes it, with the kardex, bank, cash, gift, voucher and points objects, to
' DocumentoVenta_BL.NuevoComercial in one call. Amounts, the taxed and untaxed split, discount
' detail lines, vouchers and loyalty-point data are all set on BE before that call. The user can
' still cancel at the cross-promotion or voucher dialogs, which leaves the method before
' NuevoComercial runs. Once a nonzero transaction ID comes back, the code records discount
' authorizations and any won cross promotion, prints, resets the survey fields and clears the
' form.
Imports Mantenimientos.Win.General
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports Mantenimientos.Win.UTILITARIOS
Imports System.Xml.Serialization
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities.DocumentoVentaClass
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.document_setting

Imports Mantenimientos.Win.TelviZoRetail
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports TelviZo.BusinessEntities.ParIngresosEgresosClass
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraLayout
Imports System.Data
Partial Public Class VentaRapidaRetail
    Inherits XtraForm

    ''' <summary>
    ''' Flag_Doc_Manual defaults to True, so a caller that passes nothing gets the manual date and
    ''' number entered on the form. Passing False dates the sale today and derives Flag_pos_manual
    ''' from the document code.
    ''' </summary>
    Public Sub Grabar_Documento_Venta(Optional Flag_Doc_Manual As Boolean = True)

        Dim bOk_Ticket As Boolean = False

        Try
            ' The setting is read once and used twice: here to run promocionesCruzadas before
            ' anything else, and further down to decide whether the cross-promotion dialogs run.
            Dim flag_promocion_cruzada As Boolean = System.Configuration.ConfigurationManager.AppSettings("flag_promocion_cruzada")

            If flag_promocion_cruzada Then
                Call promocionesCruzadas()
            End If

            ' A sale is marked as a staff sale only when the seller code is positive, equals the
            ' customer code and differs from the configured default POS customer code. Every other
            ' combination is stored as "N".
            If Personal_Codigo <> System.Configuration.ConfigurationManager.AppSettings("codigo_auxiliar_pos") And Personal_Codigo = Aux_Codigo And Personal_Codigo > 0 Then
                BE.Flag_Venta_Personal = "S"
            Else
                BE.Flag_Venta_Personal = "N"
            End If
            BE.Codigo_Documento = Codigo_Documento
            BE.flag_ventaRapida = "S"

            ' A customer code of 0 or 79637 is replaced by the configured default POS customer.
            ' Its name falls back to "CLIENTES VARIOS" when nombre_auxiliar_pos is missing, and
            ' its SUNAT identity type is "1". The Aux_ values are then copied to BE.
            If Aux_Codigo = 0 Or Aux_Codigo = 79637 Then
                Aux_Codigo = System.Configuration.ConfigurationManager.AppSettings("codigo_auxiliar_pos")
                Aux_Desc = IIf(System.Configuration.ConfigurationManager.AppSettings("nombre_auxiliar_pos") = Nothing, "CLIENTES VARIOS", System.Configuration.ConfigurationManager.AppSettings("nombre_auxiliar_pos"))
                Aux_Identidad = System.Configuration.ConfigurationManager.AppSettings("doc_auxiliar_pos")
                Aux_Tipo_Identidad_SUNAT = "1"
            End If

            BE.Idpersona = Aux_Codigo
            BE.Nombre = Aux_Desc
            BE.IdAuditoria = 0
            BE.Identidad = Aux_Identidad
            BE.Tipo_Identidad_Sunat = Aux_Tipo_Identidad_SUNAT
            BE.Direccion_Entrega = Aux_Direccion
            BE.Idvendedor = Vend_Codigo
            BE.Flag_Dscto_Precio = Flag_Dscto_Precio

            BE.Flag_pos = "S"
            BE.Codigo_punto_emision = System.Configuration.ConfigurationManager.AppSettings("idsucursal")
            BE.Codigo_documento_pos = BE.Codigo_Documento
            BE.Flag_notacredito = "N"

            ' Maps the configured branch type to a sales channel. Types 1 and 3 share channel 1,
            ' and a type not listed leaves BE.idcanal unchanged.
            Select Case System.Configuration.ConfigurationManager.AppSettings("idtipo_sucursal")
                Case 1
                    BE.idcanal = 1
                Case 3
                    BE.idcanal = 1
                Case 2
                    BE.idcanal = 10 'TIENDAS MEDIANAS
                Case 4
                    BE.idcanal = 12
                Case 9
                    BE.idcanal = 9
                Case 10
                    BE.idcanal = 2
            End Select

            If Flag_Doc_Manual Then
                BE.Fecha = Fecha_DocManual.Date
                BE.Documento = Documento_Manual
                BE.Flag_pos_manual = "S"
            Else
                BE.Fecha = Now().Date
                ' The nota de venta code is tested first. After that the first matching case of
                ' the Select wins, so a code configured under two keys takes the earlier flag, and
                ' a code matching no key is marked manual ("S").
                If Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("codigo_notaventa") Then ' si es documento nota de venta

                    BE.Flag_pos_manual = "S"

                Else

                    Select Case Codigo_Documento
                        Case System.Configuration.ConfigurationManager.AppSettings("doc_ticket_factura")
                            BE.Flag_pos_manual = "N"
                        Case System.Configuration.ConfigurationManager.AppSettings("doc_ticket_boleta")
                            BE.Flag_pos_manual = "N"
                        Case System.Configuration.ConfigurationManager.AppSettings("doc_ticket_notacredito")
                            BE.Flag_pos_manual = "N"
                        Case System.Configuration.ConfigurationManager.AppSettings("doc_factura_manual")
                            BE.Flag_pos_manual = "S"
                        Case System.Configuration.ConfigurationManager.AppSettings("doc_boleta_manual")
                            BE.Flag_pos_manual = "S"
                        Case System.Configuration.ConfigurationManager.AppSettings("doc_notaventa")
                            BE.Flag_pos_manual = "S"
                        Case System.Configuration.ConfigurationManager.AppSettings("doc_comprobante_factura")
                            BE.Flag_pos_manual = "N"
                        Case System.Configuration.ConfigurationManager.AppSettings("doc_comprobante_boleta")
                            BE.Flag_pos_manual = "N"
                        Case System.Configuration.ConfigurationManager.AppSettings("doc_comprobante_notacredito")
                            BE.Flag_pos_manual = "N"
                        Case Else
                            BE.Flag_pos_manual = "S"
                    End Select


                End If

            End If


            BE.Codigo_Moneda = rgMoneda.EditValue
            Actualizar_Labels()
            BE.IGV_Adelantado = Format(IGV_Adelantado, "n")
            BE.Porc_impuesto = IGV

            ' For a separated-money sale with a pickup date, totals come from the payment rows in
            ' Tabla_FPV instead of S_Total, and the tax is the part already included in that sum.
            ' Example with a sum of 100 and IGV 18: the tax is 100 − 100/1.18 = 15.254, stored as
            ' 15.25 when redondea_igv_pos is "S", and the subtotal is 84.75.
            If Flag_Dinero_Sep And Fecha_Recojo_Sep <> Nothing Then
                Dim suma_importe_total As Decimal = 0


                For Each row As DataRow In Tabla_FPV.Rows
                    suma_importe_total += row("importe_total")
                Next

                If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    BE.Importe_Impuesto = Math.Round(((suma_importe_total) - ((suma_importe_total) / (1 + (IGV / 100)))), 2, MidpointRounding.AwayFromZero)
                Else
                    ' Without rounding the tax keeps full precision here. The subtotal below is
                    ' still rounded, taken from the sum minus this unrounded tax.
                    BE.Importe_Impuesto = (suma_importe_total) - ((suma_importe_total) / (1 + (IGV / 100)))


                End If


                BE.Importe_SubTotal = Math.Round(suma_importe_total - BE.Importe_Impuesto, 2, MidpointRounding.AwayFromZero)

                BE.Importe_Descuento = Math.Round(txtDsctoPrecio.EditValue, 2, MidpointRounding.AwayFromZero)
                BE.Importe_Total = Math.Round(suma_importe_total, 2, MidpointRounding.AwayFromZero)

            Else

                ' S_Total already includes tax, so both parts are extracted from it. Example:
                ' S_Total 118 with IGV 18 gives a tax of 18.00 and a subtotal of 100.00. Because
                ' each part is rounded separately, their sum can differ from the total by a cent.
                BE.Importe_Impuesto = Math.Round(S_Total - (S_Total / (1 + (IGV / 100))), 2, MidpointRounding.AwayFromZero)
                BE.Importe_SubTotal = Math.Round(S_Total / (1 + (IGV / 100)), 2, MidpointRounding.AwayFromZero)
                BE.Importe_Descuento = Math.Round(txtDsctoPrecio.EditValue, 2, MidpointRounding.AwayFromZero)
                BE.Importe_Total = Math.Round(S_Total, 2, MidpointRounding.AwayFromZero)

            End If

            ' The whole total is recorded as paid on account with status "12". The cancellation
            ' date equals the document date, whether manual or today.
            BE.Importe_ACuenta = BE.Importe_Total
            BE.Codigo_Estado = "12"
            BE.Fecha_Cancelacion = BE.Fecha

            ' An exchange rate of 0 is replaced by "3.2" in the in-memory settings collection, so
            ' this read and any later read in the same process see that value.
            If System.Configuration.ConfigurationManager.AppSettings("tipo_cambio") = 0 Then
                System.Configuration.ConfigurationManager.AppSettings.Set("tipo_cambio", "3.2")
            End If

            BE.Tipo_Cambio = System.Configuration.ConfigurationManager.AppSettings("tipo_cambio")
            BE.Codigo_Banco = System.Configuration.ConfigurationManager.AppSettings("codigo_banco")
            BE.Cuenta_Banco = System.Configuration.ConfigurationManager.AppSettings("cuenta_banco")
            BE.Porcentaje_Descuento = Format(txtDsctoPorc.EditValue, "n") 'DscPorc
            BE.IDPROMOCION = CodigoGlobal
            BE.Codigo_Movimiento_Sep = Codigo_Movimiento_Sep

            ' Runs before T_Afecto and T_Inafecto are read in the Else branch below.
            Carcular_Afecto_InAfecto()
            BE.flag_precio_imponible = "N"

            ' In the separated-money case the taxable amount is the total minus the tax-free value
            ' of the percentage discount. Example: a total of 118, a 10% discount and IGV 18 give
            ' 118 − 11.8/1.18 = 108. The untaxed fields are set to 0 in this branch.
            If Flag_Dinero_Sep And Fecha_Recojo_Sep <> Nothing Then '06-06-2017

                If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    BE.Importe_Afecto = Math.Round(((BE.Importe_Total - (((txtDsctoPorc.EditValue / 100) * (BE.Importe_Total)) / (1 + (IGV / 100))))), 2, MidpointRounding.AwayFromZero)
                Else
                    BE.Importe_Afecto = ((BE.Importe_Total - (((txtDsctoPorc.EditValue / 100) * (BE.Importe_Total)) / (1 + (IGV / 100)))))
                End If

                BE.Total_Afecto = Format(BE.Importe_Afecto, "n")
                BE.Importe_InAfecto = 0
                BE.Total_InAfecto = 0

            Else
                BE.Importe_Afecto = Format(T_Afecto, "n")
                BE.Importe_InAfecto = Format(T_Inafecto, "n")
                BE.Total_Afecto = Format(T_Afecto, "n")
                BE.Total_InAfecto = Format(T_Inafecto, "n")
            End If

            ' The bag-tax lines are those flagged "S" in flag_icbper, as the rest of the sale reads the flag.
            Dim importe_icbper As Decimal = Tabla.AsEnumerable().Where(Function(r) r("flag_icbper").ToString() = "S").Sum(Function(r) r.Field(Of Decimal)("importe_icbper"))
            BE.IMPORTE_ICBPER = importe_icbper

            ' The untaxed amounts set above are overwritten here by the sum of unit price times
            ' quantity over lines flagged "S". With no such lines both fields become 0.
            Dim importe_inafecto As Decimal = Tabla.AsEnumerable().Where(Function(r) r("flag_inafecto").ToString() = "S").Sum(Function(r) r.Field(Of Decimal)("importe_unitario") * r.Field(Of Decimal)("cantidad"))
            BE.Importe_InAfecto = importe_inafecto
            BE.Total_InAfecto = importe_inafecto

            ' Lines whose integer flag_solo_igv is 1 are tax-only. When their unit-times-quantity
            ' sum is positive, it replaces the tax computed earlier and also fills Importe_igv,
            ' both rounded to two decimals.
            Dim importe_solo_igv As Decimal = Tabla.AsEnumerable().Where(Function(r) r.Field(Of Integer)("flag_solo_igv").ToString() = "1").Sum(Function(r) r.Field(Of Decimal)("importe_unitario") * r.Field(Of Decimal)("cantidad"))

            If importe_solo_igv > 0 Then

                BE.Importe_Impuesto = Math.Round(importe_solo_igv, 2, MidpointRounding.AwayFromZero)
                BE.Importe_igv = Math.Round(importe_solo_igv, 2, MidpointRounding.AwayFromZero)

            End If



            ' These helpers run before the promotion and voucher dialogs below, so they have
            ' already run even when the user cancels there. BE.Detalles is read later, after
            ' Grabar_Detalle.
            Grabar_Movimiento_Caja_Venta()
            Grabar_Movimiento_Caja_Venta_Cuotas()

            Grabar_Gift_POS()
            Grabar_Detalle()
            Grabar_Movimiento()
            Grabar_Kardex()
            grabarMovimientoCuentaBanco()

            Grabar_GiftCard()

            Dim Abreviado As String = ""

            ' When several rows match, the last row's abbreviation wins. When none match,
            ' Abreviado stays empty.
            For Each row As DataRow In TBDocumentos.Select("codigo_documento='" & Codigo_Documento & "'")
                Abreviado = row("abreviado")
            Next

            BE.Abreviado_documento = Abreviado


            Dim l_detalle_descuento As New List(Of DocumentoVenta_BE.CabeceraDocumentoDetalleDescuento)

            ' The voucher value is added both to the discount amount and to the percentage,
            ' measured against the pre-voucher gross. Example: total_vale 10, a price discount of
            ' 0 and S_Total 90 add 10/(10+0+90)×100 = 10 to Porcentaje_Descuento. Each promotion
            ' row flagged as a voucher gets a discount line carrying the full total_vale.
            If total_vale > 0 Then
                Dim DscPorc As Decimal = total_vale / (total_vale + txtDsctoPrecio.EditValue + S_Total) * 100 'redondeado
                BE.Importe_Descuento += total_vale
                BE.Porcentaje_Descuento += DscPorc

                For Each row As DataRow In TBPromociones.Select("flag_vale='S'")

                    Dim obj_det_descuento As New DocumentoVenta_BE.CabeceraDocumentoDetalleDescuento

                    obj_det_descuento.idcampania = row("idcampania")
                    obj_det_descuento.importe_descuento = total_vale

                    l_detalle_descuento.Add(obj_det_descuento)

                Next

                Dim l_v_cons As New List(Of DocumentoVenta_BE.ValesConsumidosBE)

                ' Only applied-voucher rows checked in ok are listed, each with its por_aplicar
                ' amount. Further down, this list can be replaced by the company promotion
                ' voucher.
                For Each row As DataRow In TBValesAplicados.Rows

                    If row("ok") Then

                        Dim o As New DocumentoVenta_BE.ValesConsumidosBE
                        o.idvale = row("idvale")
                        o.valesaplicados = row("por_aplicar")
                        l_v_cons.Add(o)
                    End If

                Next

                BE.valesconsumidos = l_v_cons
            End If

            Dim obj_det_descuento_puntos As New DocumentoVenta_BE.CabeceraDocumentoDetalleDescuento

            Dim flag_puntos As Boolean = True


            ' flag_puntos stays True unless the payment selector is visible and set to something
            ' other than "P". It is reused below when the points object is built.
            If System.Configuration.ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then
                If rgPagaCon.Visible = True Then


                    If rgPagaCon.EditValue = "P" Then
                        flag_puntos = True
                    Else
                        flag_puntos = False
                    End If

                Else
                    flag_puntos = True

                End If

                ' Points paid count as a discount, using the same formula as vouchers. Points
                ' earned are the final total times porcentaje_puntos; for example, a total of 200
                ' at 0.05 gives "10.00". Each promotion row flagged for points gets a line with
                ' the full points amount.
                If idtarjeta > 0 And flag_puntos Then

                    Dim DscPorc As Decimal = puntos_consumidos / (puntos_consumidos + txtDsctoPrecio.EditValue + S_Total) * 100 'redondeado
                    BE.Importe_Descuento += puntos_consumidos
                    BE.Porcentaje_Descuento += DscPorc

                    BE.Puntos_ganados = Format(BE.Importe_Total * porcentaje_puntos, "0.00")

                    For Each row As DataRow In TBPromociones.Select("flag_puntos='S'")

                        Dim obj_det_descuento As New DocumentoVenta_BE.CabeceraDocumentoDetalleDescuento
                        obj_det_descuento.idcampania = row("idcampania")
                        obj_det_descuento.importe_descuento = puntos_consumidos
                        l_detalle_descuento.Add(obj_det_descuento)

                    Next
                End If

            End If




            ' The preferential discount is list price times quantity minus the line total, summed
            ' over flagged lines. For example, price 50, quantity 2 and total 90 contribute 10.
            ' Each flagged promotion row gets that whole sum as its discount line.
            If porcentaje_dscto_preferencial > 0 Then
                Dim importe_dscto_preferencial As Decimal = 0

                For Each row As DataRow In Tabla.Select("flag_dscto_preferencial='S'")

                    importe_dscto_preferencial = importe_dscto_preferencial + ((row("precio_unitario") * row("cantidad")) - row("importe_total"))

                Next

                For Each row As DataRow In TBPromociones.Select("flag_dscto_preferencial='S'")

                    Dim obj_det_descuento As New DocumentoVenta_BE.CabeceraDocumentoDetalleDescuento
                    obj_det_descuento.idcampania = row("idcampania")
                    obj_det_descuento.importe_descuento = importe_dscto_preferencial
                    l_detalle_descuento.Add(obj_det_descuento)

                Next

            End If

            ' Each global discount with a positive amount becomes a detail line with no campaign
            ' or product. The engine id and percentage go in the first slot and zeros in the
            ' second.
            For Each row As DataRow In tmpTBDsctoGlobal.Rows
                If row("importe_descuento") > 0.0 Then
                    Dim obj_det_descuento As New DocumentoVenta_BE.CabeceraDocumentoDetalleDescuento
                    obj_det_descuento.idcampania = 0
                    obj_det_descuento.importe_descuento = row("importe_descuento")
                    obj_det_descuento.codigo_producto = ""
                    obj_det_descuento.cantidad = 0
                    obj_det_descuento.idmotor = row("idmotor")
                    obj_det_descuento.idmotor2 = 0
                    obj_det_descuento.PROCENTAJE1 = row("Descuento")
                    obj_det_descuento.PROCENTAJE2 = 0
                    obj_det_descuento.importe_descuento1 = row("importe_descuento")
                    obj_det_descuento.importe_descuento2 = 0
                    l_detalle_descuento.Add(obj_det_descuento)

                End If

            Next

            ' Every sale line with a positive discount adds a line copying product, quantity and
            ' both engine, percentage and amount pairs. The same product can therefore appear here
            ' and also in the promotion lines above.
            For Each obj_detalle As DocumentoVenta_BE.DetalleBE In BE.Detalles.Where(Function(x) x.ImporteDscto > 0)

                Dim obj_det_descuento As New DocumentoVenta_BE.CabeceraDocumentoDetalleDescuento
                obj_det_descuento.idcampania = 0
                obj_det_descuento.importe_descuento = obj_detalle.ImporteDscto
                obj_det_descuento.codigo_producto = obj_detalle.Codigo_Producto
                obj_det_descuento.cantidad = obj_detalle.Cantidad
                obj_det_descuento.idmotor = obj_detalle.IdMotor
                obj_det_descuento.idmotor2 = obj_detalle.IdMotor2
                obj_det_descuento.PROCENTAJE1 = obj_detalle.Porcentaje_Descuento1
                obj_det_descuento.PROCENTAJE2 = obj_detalle.Porcentaje_Descuento2
                obj_det_descuento.importe_descuento1 = obj_detalle.ImporteDscto1
                obj_det_descuento.importe_descuento2 = obj_detalle.ImporteDscto2
                l_detalle_descuento.Add(obj_det_descuento)
            Next

            BE.Descuentos = l_detalle_descuento


            '########## GRABAR COMO FORZADO PARA EL CASO DE PROMOCIÓN CRUZADA
            Dim i_promocion_cruzada As Boolean = False
            Dim nomPromoC As String = ""
            Dim indicePromocion As Integer = 0

            ' When the customer is missing or is the default POS customer, the user either cancels
            ' the whole save, before NuevoComercial is called, or continues with no promotion
            ' recorded.
            If flag_promocion_cruzada Then

                If TBPromocionesCruzadas.Rows.Count > 0 Then

                    If Aux_Codigo = 0 Or Aux_Codigo = System.Configuration.ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then

                        Dim mensaje As New Mensaje_Confirmacion
                        mensaje.Titulo = "CLIENTE NO INGRESADO"
                        mensaje.Mensaje = "¿DESEA CONTINUAR LA VENTA SIN REGISTRAR AL CLIENTE Y DEJAR NULA LA PROMOCIÓN?"
                        mensaje.ShowDialog()

                        If Not mensaje.Respuesta Then

                            Exit Sub
                        Else

                            nroPromocionesCruzadas = 0

                        End If

                    Else
                        importe_promocion = 0

                        For Each row As DataRow In TBPromocionesCruzadas.Rows

                            ' importe_fila adds up the line totals of any category of this row's
                            ' cross promotion. The first promotion won, after the price
                            ' discount, gives the amount and name used below.
                            Dim importe_fila As Decimal = 0
                            For Each rowd As DataRow In Tabla.Rows

                                If TBPromocionesCruzadas.Select("idpromocion_cruzada = " & row("idpromocion_cruzada") & " AND idcategoria = " & rowd("idcategoria")).Length > 0 Then
                                    importe_fila += rowd("importe_total")
                                End If

                            Next


                            ' The category sum minus the form's price discount must reach
                            ' importe_minimo, and a promotion is granted only while
                            ' TBPromocionesCruzadasClientes is empty. Exit For keeps the first
                            ' qualifying row's index for the save after NuevoComercial.
                            If importe_fila - txtDsctoPrecio.EditValue >= row("importe_minimo") And TBPromocionesCruzadasClientes.Rows.Count = 0 Then
                                importe_promocion = importe_fila
                                nomPromoC = row("nom_promocion")
                                indicePromocion = TBPromocionesCruzadas.Rows.IndexOf(row)
                                i_promocion_cruzada = True
                                nroPromocionesCruzadas = 1
                                Exit For
                            End If
                        Next

                        ' The price discount is subtracted from the chosen sum, so 300 in
                        ' categories with a discount of 20 stores 280. When nothing qualified, the
                        ' value goes unused because the counter is set to 0 next.
                        importe_promocion -= txtDsctoPrecio.EditValue

                        If Not i_promocion_cruzada Then nroPromocionesCruzadas = 0

                        If nroPromocionesCruzadas = 1 Then
                            Dim mensaje As New MensajeSimple
                            mensaje.Titulo = ""
                            mensaje.Mensaje = "ENHORABUENA! EL CLIENTE GANÓ UNA PROMOCIÓN: " + nomPromoC
                            mensaje.ShowDialog()


                        End If


                    End If


                End If


            End If
            '##########

            Dim flag_vale_registrado As Boolean = False

            ' Only the first row of TBValesAutomaticos is evaluated, because of the Exit For at
            ' the end of the loop.
            If TBValesAutomaticos.Rows.Count > 0 Then

                For Each row As DataRow In TBValesAutomaticos.Rows

                    Dim tot_igv_aux As Decimal = 0
                    ' Compute returns DBNull on an empty table. That becomes 0 here, which yields
                    ' no vouchers.
                    tot_igv_aux = IIf(IsDBNull(Tabla.Compute("sum(importe_total)", "")), 0, Tabla.Compute("sum(importe_total)", ""))

                    If tot_igv_aux = 0 Then
                        nroVales = 0

                    Else

                        If txtDsctoPrecio.EditValue > 0 Then

                            ' The voucher count is the sale net of the price discount divided by
                            ' the consumption threshold, truncated. Example: total 250, discount
                            ' 50 and importe_consumo 100 give (1 − 50/250)×250 = 200, so Fix(2) =
                            ' 2. With no discount, 250/100 gives Fix(2.5) = 2.
                            nroVales = Fix(((1 - (txtDsctoPrecio.EditValue / tot_igv_aux)) * tot_igv_aux) / row("importe_consumo"))
                        Else
                            nroVales = Fix(tot_igv_aux / row("importe_consumo"))
                        End If

                        ' No vouchers are given when S_Total is below the threshold, nor when the
                        ' summed quantity is below cant_min_siembra.
                        If S_Total < row("importe_consumo") Then
                            nroVales = 0
                        End If

                        Dim cant_total As Integer = IIf(IsDBNull(Tabla.Compute("sum(cantidad)", "")), 0, Tabla.Compute("sum(cantidad)", ""))

                        If cant_total < row("cant_min_siembra") Then

                            nroVales = 0

                        End If

                    End If


                    If nroVales > 0 Then

                        ' Voucher data is stored in form fields before the customer is checked.
                        ' Choosing to continue without a customer zeroes nroVales but leaves
                        ' flag_vale_registrado True and those fields filled.
                        flag_vale_registrado = True
                        importe_vale = row("importe_vale")
                        fecha_emision = row("fecha_emision_vale")
                        fecha_caducidad = row("fecha_caducidad_vale")
                        idmotivo_vale = row("idmotivo")

                        If Aux_Codigo = 0 Or Aux_Codigo = System.Configuration.ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then

                            Dim mensaje As New Mensaje_Confirmacion
                            mensaje.Titulo = "CLIENTE NO INGRESADO"
                            mensaje.Mensaje = "¿DESEA CONTINUAR LA VENTA SIN REGISTRAR AL CLIENTE Y DEJAR NULO LOS VALES?"
                            mensaje.ShowDialog()

                            If Not mensaje.Respuesta Then

                                Exit Sub
                            Else
                                nroVales = 0

                            End If


                        Else
                            Dim mensaje As New MensajeSimple
                            mensaje.Titulo = ""
                            mensaje.Mensaje = "ENHORABUENA! EL CLIENTE GANÓ " & nroVales & " VALE(S) DE CONSUMO POR " & row("importe_vale") & ""
                            mensaje.ShowDialog()

                        End If



                    End If

                    Exit For

                Next

            End If

            ' Called on every save that gets this far, whether or not vouchers were won.
            Call Grabar_Vale()


            Dim obj As New Puntos_Chic_BE

            ' obj carries loyalty-card data only when points payment is enabled, a card is present
            ' and flag_puntos is True. Otherwise Nothing goes to NuevoComercial and no points
            ' alert is shown later.
            If System.Configuration.ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then
                If idtarjeta > 0 And flag_puntos Then
                    obj.idtarjeta = idtarjeta
                    obj.porcentaje = porcentaje_puntos
                    obj.puntos_consumidos = puntos_consumidos
                Else
                    obj = Nothing
                End If

            Else
                obj = Nothing
            End If

            '*************** VALES CONSUMIDOS ASOCIADOS A LA PROMOCIÓN DE LA EMPRESA
            If vale_prom_activo And vale_prom_aplicado Then

                ' When the company promotion voucher is both active and applied, this list
                ' replaces any list built from TBValesAplicados and consumes the full document
                ' total.
                Dim l2 As New List(Of DocumentoVenta_BE.ValesConsumidosBE)
                Dim o As New DocumentoVenta_BE.ValesConsumidosBE
                o.idvale = vale_prom_id
                o.valesaplicados = BE.Importe_Total
                l2.Add(o)

                BE.valesconsumidos = l2

            End If
            '***************


            BE.Tipo_Cambio_Venta = BE_Tipo_Cambio.TC_Venta
            BE.TipoVenta = "T"
            BE.IdMotivo_Manual = IdMotivo_Manual
            BE.Motivo_Sunat = descripcionMotivo
            BE.Referencia = txtoc.EditValue

            ' Everything is sent in this one call, which returns the transaction ID. An ID of 0 is
            ' treated as failure: the alert suggests a missing series, and the method stops before
            ' printing or clearing.
            ID = DocumentoVenta_BL.NuevoComercial(BE, BE_Kardex, BE_Mov_CuentaBanco, BE_Mov_CajaVenta_Cuotas, BEGiftPos,
                                   BEGiftCard, False, BEVale, obj, Enc_IdEncuesta, Enc_IdPregunta, Enc_IdPe, Enc_Respuesta,
                                                  BE.Idtransaccion, IDTICKET_CS, NRO_TRX_TORTEVEX, NRO_CAJA_TORTEVEX)

            If ID = 0 Then
                AlertControl1.Show(Me, "Error", "No se grabo el registro, La serie tal vez no exista", "error", My.Resources.problema)
                Exit Sub

            End If

            ' Errors in this block only raise an alert; printing and clearing of the form still
            ' follow.
            Try

                If Not IsNothing(TBAnalizadoHD) Then
                    If TBAnalizadoHD.Rows.Count > 0 Then

                        ' Each authorization row is stamped with the new transaction ID before it
                        ' is saved, which ties the rows to this document.
                        For Each row As DataRow In TBAnalizadoHD.Rows
                            row("IDTRANSACCION") = ID
                        Next

                        Call Venta_BL.Grabar_Autorizacion_Descuento_Manual(TBAnalizadoHD)


                    End If
                End If

                ' nroPromocionesCruzadas is 0 or 1 here. Every field is read from the won cross
                ' promotion row.
                If nroPromocionesCruzadas > 0 Then

                    For ij As Integer = 1 To nroPromocionesCruzadas

                        Dim obj_PromoCruzada_BL As New PromocionesCruzadas_BL
                        Dim obj_PromoCruzada_BE As New PromocionesCruzadas_BE

                        obj_PromoCruzada_BE.idpromocion_cruzada = TBPromocionesCruzadas.Rows(indicePromocion)("idpromocion_cruzada")
                        obj_PromoCruzada_BE.idPersona = Aux_Codigo
                        obj_PromoCruzada_BE.idTransaccion = ID
                        obj_PromoCruzada_BE.idSucursal = System.Configuration.ConfigurationManager.AppSettings("idsucursal")
                        obj_PromoCruzada_BE.Fecha_Compra = BE.Fecha.Date
                        obj_PromoCruzada_BE.Importe = importe_promocion
                        obj_PromoCruzada_BE.importe_vale = TBPromocionesCruzadas.Rows(indicePromocion)("importe_vale")
                        obj_PromoCruzada_BE.idmotivo_vale = TBPromocionesCruzadas.Rows(indicePromocion)("idmotivo_vale")
                        obj_PromoCruzada_BE.vigencia_inicio = TBPromocionesCruzadas.Rows(indicePromocion)("vigencia_inicio")
                        obj_PromoCruzada_BE.vigencia_fin = TBPromocionesCruzadas.Rows(indicePromocion)("vigencia_fin")
                        obj_PromoCruzada_BE.porc_vale = TBPromocionesCruzadas.Rows(indicePromocion)("porc_vale")
                        ' The voucher amount and percentage are also copied to form fields. When
                        ' flag_genera_vale is "S", Grabar_Vale_PC and ValesConsumo_BL.nuevo run
                        ' after nuevoCliente.
                        importe_vale_pc = obj_PromoCruzada_BE.importe_vale
                        porc_vale_pc = obj_PromoCruzada_BE.porc_vale

                        Dim iResultado_PomoCruzada As Boolean = obj_PromoCruzada_BL.nuevoCliente(obj_PromoCruzada_BE)

                        'GENERAR EL VALE
                        If TBPromocionesCruzadas.Rows(indicePromocion)("flag_genera_vale") = "S" Then
                            Grabar_Vale_PC(obj_PromoCruzada_BE.idmotivo_vale,
                                           obj_PromoCruzada_BE.vigencia_inicio, obj_PromoCruzada_BE.vigencia_fin, obj_PromoCruzada_BE.idpromocion_cruzada)

                            vale_pc = ValesConsumo_BL.nuevo(BEValePC)
                        End If

                    Next



                End If

            Catch ex As Exception
                AlertControl1.Show(Me, "Error", "No se grabó la promoción cruzada", ex.Message, My.Resources.problema)
            End Try

            ' The alert title is the card name from BEParametrosPuntos, and the alert appears only
            ' when the card id is positive.
            If Not IsNothing(obj) Then

                Dim msje As String = ""

                msje = BEParametrosPuntos.nombre_tarjeta

                If obj.idtarjeta > 0 Then
                    AlertControl1.Show(Me, msje, "Se guardaron los puntos con éxito.", "", My.Resources.accept)
                End If

            End If

            ' When ValidaImpresion is False the ticket routine runs; when it is True, preImpreso
            ' runs instead.
            If Not ValidaImpresion Then


                ' Ticket errors are shown to the user and leave bOk_Ticket False. Errors from preImpreso
                ' reach the outer handler and skip the reset and clearing below.
                Try
                    Ticket(ID)
                    bOk_Ticket = True
                Catch ex As Exception
                    MsgBox("No se imprimió el ticket: " + ex.Message)
                End Try

            Else
                Call preImpreso(ID)

                bOk_Ticket = True

            End If

            ' The survey answers have already been passed to NuevoComercial, and clearing them
            ' keeps the next sale from carrying them over.
            Enc_IdEncuesta = 0
            Enc_IdPregunta = 0
            Enc_IdPe = 0
            Enc_Respuesta = ""

            Call AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Documento ", "Ok", My.Resources.ok)

            ' Errors while clearing the form are swallowed, so the success alert already shown is
            ' left standing.
            Try
                Limpiar()
            Catch ex As Exception
            End Try

        Catch ex As Exception
            ' Any error not caught inside, including errors from preImpreso or the helper calls,
            ' ends the save with a message box. Which steps already ran depends on where the error
            ' occurred.
            MsgBox("Error: " + ex.Message)
        End Try

    End Sub

End Class
