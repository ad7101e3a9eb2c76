' Saves a quick retail sale by filling the form-level document entity BE from form fields, grid
' tables and AppSettings keys, then sending it to DocumentoVenta_BL.NuevoComercial along with the
' kardex, bank, installment, gift, voucher and points entities. The Grabar_* helpers run before
' that call, so their results exist when it is made. After a save that returns an ID, it stamps
' that ID on the manual-discount authorizations and records any cross promotion that was won. It
' then prints a ticket or a preprinted form, clears the survey globals and resets the form with
' Limpiar.
Imports System.Configuration
Imports System.Collections.Generic
Imports Utilitarios

Imports Utilitarios.EntornoWindows
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.DocumentoVenta_BE
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraSplashScreen.SplashScreenManager
Imports System.Data

Imports Mantenimientos.Win.Fe_ComprobantesRetailEC
Imports Mantenimientos.Win.EnviosBaseDatosSistemaLocal

Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Flag_Doc_Manual chooses between the manually entered date and number and today's date with a
    ''' number left unset here. Two confirmation dialogs can return early. When they do,
    ''' NuevoComercial is never called, although the Grabar_* helpers have already run by then. Any
    ''' exception that reaches the outer Catch is shown in a message box.
    ''' </summary>
    Public Sub Grabar_Documento_Venta(Flag_Doc_Manual As Boolean)

        ' Stays False until printing succeeds. The outer Catch reads it together with ID.
        Dim flagBoleta As Boolean = False
        Try
            ' CBool throws if the key is missing or not a Boolean string. That exception reaches
            ' the outer Catch before anything is saved.
            Dim flag_promocion_cruzada As Boolean = CBool(ConfigurationManager.AppSettings("flag_promocion_cruzada"))

            If flag_promocion_cruzada Then
                ' Runs first, so that any cross-promotion tables it builds are ready for the check
                ' near the end of this method.
                Call promocionesCruzadas()
            End If

            ' Personal_Codigo is compared with a config string, so VB converts the values
            ' implicitly. For example, with a configured generic code of 1 and Personal_Codigo =
            ' Aux_Codigo = 25, the result is "S". Any mismatch, or a code of zero or less, gives
            ' "N".
            If Personal_Codigo <> ConfigurationManager.AppSettings("codigo_auxiliar_pos") And Personal_Codigo = Aux_Codigo And Personal_Codigo > 0 Then
                BE.Flag_Venta_Personal = "S"
            Else
                BE.Flag_Venta_Personal = "N"
            End If


            BE.Codigo_Documento = Codigo_Documento
            BE.flag_ventaRapida = "S"


            ' When no customer is chosen (0), or the code is 79637, the sale falls back to the
            ' configured generic customer. That customer always has identity type "1".
            If Aux_Codigo = 0 Or Aux_Codigo = 79637 Then
                Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos")
                ' If nombre_auxiliar_pos is missing from config, the fixed text "CLIENTES VARIOS"
                ' is used as the name.
                Aux_Desc = IIf(ConfigurationManager.AppSettings("nombre_auxiliar_pos") = Nothing, "CLIENTES VARIOS", ConfigurationManager.AppSettings("nombre_auxiliar_pos"))
                Aux_Identidad = ConfigurationManager.AppSettings("doc_auxiliar_pos")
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
            BE.Codigo_punto_emision = ConfigurationManager.AppSettings("idsucursal")
            BE.Codigo_documento_pos = BE.Codigo_Documento
            BE.Flag_notacredito = "N"
            ' Default channel. A branch type that matches none of the cases below keeps 1.
            BE.idcanal = 1
            ' The setting is a string, and VB converts it to compare against the integer cases. A
            ' value that cannot be converted makes the comparison throw.
            Select Case ConfigurationManager.AppSettings("idtipo_sucursal")
                Case 1 'TIENDA
                    BE.idcanal = 1
                Case 3 'LICOREROS
                    BE.idcanal = 1
                Case 2 'PAPELERIAS
                    BE.idcanal = 10
                Case 4 'UNIVERSITARIO
                    BE.idcanal = 12
                Case 9
                    BE.idcanal = 9
                Case 10 'VETERINARIA
                    BE.idcanal = 2

            End Select

            ' Manual documents take their date and number from form fields. Otherwise the date is
            ' today, and Documento is not set in this method.
            If Flag_Doc_Manual = True Then
                BE.Fecha = Fecha_DocManual.Date
                BE.Documento = Documento_Manual
                BE.Flag_pos_manual = "S"
            Else
                BE.Fecha = Now.Date

                ' The nota de venta code is checked before the Select. Within the Select, any code
                ' that matches no configured key falls through to "S".
                If Codigo_Documento = ConfigurationManager.AppSettings("codigo_notaventa") Then
                    BE.Flag_pos_manual = "S"
                Else
                    Select Case Codigo_Documento
                        Case ConfigurationManager.AppSettings("doc_ticket_factura")
                            BE.Flag_pos_manual = "N"
                        Case ConfigurationManager.AppSettings("doc_ticket_boleta")
                            BE.Flag_pos_manual = "N"
                        Case ConfigurationManager.AppSettings("doc_ticket_notacredito")
                            BE.Flag_pos_manual = "N"
                        Case ConfigurationManager.AppSettings("doc_factura_manual")
                            BE.Flag_pos_manual = "S"
                        Case ConfigurationManager.AppSettings("doc_boleta_manual")
                            BE.Flag_pos_manual = "S"
                        Case ConfigurationManager.AppSettings("doc_notaventa")
                            BE.Flag_pos_manual = "S"
                        Case ConfigurationManager.AppSettings("doc_comprobante_factura")
                            BE.Flag_pos_manual = "N"
                        Case ConfigurationManager.AppSettings("doc_comprobante_boleta")
                            BE.Flag_pos_manual = "N"

                        Case ConfigurationManager.AppSettings("doc_comprobante_notacredito")
                            BE.Flag_pos_manual = "N"

                        Case Else
                            BE.Flag_pos_manual = "S"
                    End Select

                End If

            End If

            BE.Codigo_Moneda = rgMoneda.EditValue

            ' Refreshes the form totals that are read next: IGV_Adelantado, Impuesto, S_Total and
            ' Total.
            Call Actualizar_Labels()
            BE.IGV_Adelantado = Format(IGV_Adelantado, "n")
            BE.Porc_impuesto = IGV
            ' Layaway path (money already taken with a pickup date): totals come from the payments
            ' table and are treated as tax-inclusive. For example, payments of 118 with IGV 18
            ' give a tax of 118 − 118/1.18 = 18, a subtotal of 100 and a total of 118.
            If Flag_Dinero_Sep = True And Fecha_Recojo_Sep <> Nothing Then
                Dim S_TotalFPV As Decimal = 0
                For Each fila As DataRow In Tabla_FPV.Rows()
                    S_TotalFPV = S_TotalFPV + fila("importe_total")
                Next

                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    BE.Importe_Impuesto = Math.Round(S_TotalFPV - (S_TotalFPV / (1 + (IGV / 100))), 2, MidpointRounding.AwayFromZero)
                Else
                    ' Without redondea_igv_pos = "S" the tax keeps full precision, but the
                    ' subtotal below is still rounded to 2 decimals.
                    BE.Importe_Impuesto = S_TotalFPV - (S_TotalFPV / (1 + (IGV / 100)))
                End If
                BE.Importe_SubTotal = Math.Round(S_TotalFPV - BE.Importe_Impuesto, 2, MidpointRounding.AwayFromZero)
                BE.Importe_Descuento = Math.Round(txtDsctoPrecio.EditValue, 2, MidpointRounding.AwayFromZero)
                BE.Importe_Total = Math.Round(S_TotalFPV, 2, MidpointRounding.AwayFromZero)

            Else
                ' Normal path: the subtotal is S_Total − Impuesto and the total is Total +
                ' Impuesto. Each is rounded half away from zero to 2 decimals.
                BE.Importe_Impuesto = Math.Round(Impuesto, 2, MidpointRounding.AwayFromZero)
                BE.Importe_SubTotal = Math.Round(S_Total - Impuesto, 2, MidpointRounding.AwayFromZero)
                BE.Importe_Descuento = Math.Round(txtDsctoPrecio.EditValue, 2, MidpointRounding.AwayFromZero)
                BE.Importe_Total = Math.Round(Total + Impuesto, 2, MidpointRounding.AwayFromZero)
            End If

            ' The amount on account equals the total and the payment date equals the document
            ' date, so the document is recorded as paid when it is issued.
            BE.Importe_ACuenta = BE.Importe_Total
            BE.Codigo_Estado = "12"
            BE.Fecha_Cancelacion = BE.Fecha
            BE.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio")
            BE.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
            BE.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")
            BE.Porcentaje_Descuento = Format(txtDsctoPorc.EditValue, "n")
            BE.IDPROMOCION = CodigoGlobal
            BE.Codigo_Movimiento_Sep = Codigo_Movimiento_Sep

            ' Fills T_Afecto and T_Inafecto, which the non-layaway branch below copies into BE.
            Call Carcular_Afecto_InAfecto()

            BE.flag_precio_imponible = "N"
            If Flag_Dinero_Sep = True And Fecha_Recojo_Sep <> Nothing Then
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    ' Layaway taxable amount is the total minus the percentage discount taken on
                    ' the net-of-IGV total. For example, a total of 118, a 10% discount and IGV 18
                    ' give 118 − 0.10·118/1.18 = 118 − 10 = 108.
                    BE.Importe_Afecto = Math.Round(BE.Importe_Total - ((txtDsctoPorc.EditValue / 100) * BE.Importe_Total / (1 + (IGV / 100))), 2, MidpointRounding.AwayFromZero)
                Else
                    BE.Importe_Afecto = BE.Importe_Total - ((txtDsctoPorc.EditValue / 100) * BE.Importe_Total / (1 + (IGV / 100)))
                End If

                BE.Total_Afecto = Format(BE.Importe_Afecto, "n")

                BE.Importe_InAfecto = 0
                BE.Total_InAfecto = 0

            Else
                BE.Importe_Afecto = Format(T_Afecto, "n")
                BE.Importe_InAfecto = Format(T_Inafecto, "n")
                BE.Total_Afecto = Format(T_Afecto, "n")
                BE.Total_InAfecto = Format(T_Inafecto, "n")
                BE.Importe_Residuo = 0
                ' The residue is passed on only when it is positive. Otherwise it stays at the 0
                ' set just above.
                If Importe_Residuo > 0 Then
                    BE.Importe_Residuo = Importe_Residuo
                    BE.Importe_ACuenta = BE.Importe_Total
                End If

            End If
            Dim total_icbper As Decimal = 0
            ' Null ICBPER values are skipped. If the table has no rows the sum is 0.
            total_icbper = Tabla.AsEnumerable().Where(Function(row) Not IsDBNull(row("importe_icbper"))).Sum(Function(row) row.Field(Of Decimal)("importe_icbper"))
            BE.IMPORTE_ICBPER = total_icbper


            ' This replaces the non-taxable amounts set in both branches above, including the
            ' zeros on the layaway path. A null flag_inafecto never matches "S". Matching
            ' rows need a non-null importe_total, because Field(Of Decimal) cannot read
            ' DBNull.
            Dim total_inafecto As Decimal = 0
            total_inafecto = Tabla.AsEnumerable().Where(Function(row) row.Field(Of String)("flag_inafecto") = "S").Sum(Function(row) row.Field(Of Decimal)("importe_total"))
            BE.Importe_InAfecto = total_inafecto
            BE.Total_InAfecto = total_inafecto


            Grabar_Movimiento_Caja_Venta()
            Grabar_Movimiento_Caja_Venta_Cuotas()

            Grabar_Gift_POS()

            Grabar_Detalle()
            Grabar_Movimiento()
            Grabar_Kardex()
            grabarMovimientoCuentaBanco()
            Grabar_GiftCard()

            ' Looks up the document's short name. If no row matches, the name stays empty. If
            ' several rows match, the last one wins.
            Dim abreviado As String = ""
            Dim dr_doc() As DataRow
            dr_doc = TBDocumentos.Select("codigo_documento='" & Codigo_Documento & "'")
            For Each fila As DataRow In dr_doc
                abreviado = fila.Item("abreviado")
            Next
            BE.Abreviado_documento = abreviado

            Dim listadodescuentos As New List(Of CabeceraDocumentoDetalleDescuento)

            ' Applied vouchers add to the discount amount and percentage. For example, with
            ' vouchers of 20, a price discount of 10 and S_Total 170, the added percentage is
            ' 20/(20+10+170)·100 = 10.
            If total_vale > 0 Then

                Dim porc_dscto_vale As Decimal = (total_vale / (total_vale + txtDsctoPrecio.EditValue + S_Total)) * 100
                BE.Importe_Descuento = BE.Importe_Descuento + total_vale
                BE.Porcentaje_Descuento = BE.Porcentaje_Descuento + porc_dscto_vale
                Dim drTBValesPromocionales() As DataRow
                drTBValesPromocionales = TBPromociones.Select("flag_vale='S'")
                ' Each voucher-flagged promotion gets an entry carrying the whole voucher total,
                ' so two such promotions produce two entries of the same amount.
                For Each filaPromo As DataRow In drTBValesPromocionales
                    Dim descuento As New CabeceraDocumentoDetalleDescuento
                    descuento.idcampania = filaPromo("idcampania")
                    descuento.importe_descuento = total_vale
                    listadodescuentos.Add(descuento)
                Next

                Dim listaVales As New List(Of ValesConsumidosBE)

                For Each fila As DataRow In TBValesAplicados.Rows

                    ' Only rows checked as ok are recorded as consumed. The amount recorded is
                    ' por_aplicar.
                    If fila("ok") Then
                        Dim vale As New ValesConsumidosBE
                        vale.idvale = fila("idvale")
                        vale.numero_vale = fila("numero_vale")
                        vale.valesaplicados = fila("por_aplicar")
                        listaVales.Add(vale)
                    End If

                Next
                BE.valesconsumidos = listaVales


            End If
            Dim descuentoInicial As New CabeceraDocumentoDetalleDescuento

            ' When points payment is enabled and the pay-with selector is visible, only the choice
            ' "P" keeps the card path active. A hidden selector leaves it active.
            Dim flag_tarjeta As Boolean = True
            If ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then
                If rgPagaCon.Visible = True Then
                    If rgPagaCon.EditValue = "P" Then
                        flag_tarjeta = True
                    Else
                        flag_tarjeta = False
                    End If
                Else
                    flag_tarjeta = True
                End If
                ' Points consumed are added to the discount in the same way as vouchers. Points
                ' earned are Importe_Total × porcentaje_puntos, formatted to two decimals. For
                ' example, 118 × 0.02 = 2.36.
                If idtarjeta > 0 And flag_tarjeta = True Then
                    Dim porc_dscto_puntos As Decimal = (puntos_consumidos / (puntos_consumidos + txtDsctoPrecio.EditValue + S_Total)) * 100
                    BE.Importe_Descuento = BE.Importe_Descuento + puntos_consumidos
                    BE.Porcentaje_Descuento = BE.Porcentaje_Descuento + porc_dscto_puntos
                    BE.Puntos_ganados = Format(BE.Importe_Total * porcentaje_puntos, "0.00")

                    Dim drTBValesPromocionales() As DataRow
                    drTBValesPromocionales = TBPromociones.Select("flag_puntos='S'")
                    For Each filaPromo As DataRow In drTBValesPromocionales
                        Dim descuento As New CabeceraDocumentoDetalleDescuento
                        descuento.idcampania = filaPromo("idcampania")
                        descuento.importe_descuento = puntos_consumidos
                        listadodescuentos.Add(descuento)
                    Next
                End If
            End If
            If porcentaje_dscto_preferencial > 0 Then
                Dim preferencial As Decimal = 0

                Dim drTBP() As DataRow
                drTBP = Tabla.Select("flag_dscto_preferencial='S'")
                For Each filaDetalle As DataRow In drTBP
                    ' The preferential discount per line is list price × quantity minus the
                    ' charged total. For example, 50 × 2 − 90 gives 10, summed over every flagged
                    ' line.
                    preferencial = preferencial + (filaDetalle.Item("precio_unitario") * filaDetalle.Item("cantidad")) - filaDetalle.Item("importe_total")
                Next
                Dim drTBValesPromocionales() As DataRow
                drTBValesPromocionales = TBPromociones.Select("flag_dscto_preferencial='S'")
                For Each filaPromo As DataRow In drTBValesPromocionales
                    Dim descuento As New CabeceraDocumentoDetalleDescuento
                    descuento.idcampania = filaPromo("idcampania")
                    descuento.importe_descuento = preferencial
                    listadodescuentos.Add(descuento)
                Next

            End If


            ' Only global-discount rows with a positive amount become entries. These entries have
            ' no campaign and no product, and carry their motor and percentage in the first slot.
            For Each fila As DataRow In tmpTBDsctoGlobal.Rows()
                If fila.Item("importe_descuento") > 0.0 Then
                    Dim descuento As New CabeceraDocumentoDetalleDescuento
                    descuento.idcampania = 0
                    descuento.importe_descuento = fila.Item("importe_descuento")
                    descuento.codigo_producto = ""
                    descuento.cantidad = 0
                    descuento.idmotor = fila.Item("idmotor")
                    descuento.idmotor2 = 0
                    descuento.PROCENTAJE1 = fila.Item("Descuento")
                    descuento.PROCENTAJE2 = 0


                    descuento.importe_descuento1 = fila.Item("importe_descuento")
                    descuento.importe_descuento2 = 0
                    listadodescuentos.Add(descuento)

                End If
            Next

            ' Reads BE.Detalles as it stands after the Grabar_* calls above. Each line with a
            ' positive discount becomes an entry that carries both of its discount slots.
            For Each detalle In BE.Detalles.Where(Function(item) item.ImporteDscto > 0.0)
                Dim descuento As New CabeceraDocumentoDetalleDescuento
                descuento.idcampania = 0
                descuento.importe_descuento = detalle.ImporteDscto
                descuento.codigo_producto = detalle.Codigo_Producto
                descuento.cantidad = detalle.Cantidad
                descuento.idmotor = detalle.IdMotor
                descuento.idmotor2 = detalle.IdMotor2
                descuento.PROCENTAJE1 = detalle.Porcentaje_Descuento1
                descuento.PROCENTAJE2 = detalle.Porcentaje_Descuento2
                descuento.importe_descuento1 = detalle.ImporteDscto1
                descuento.importe_descuento2 = detalle.ImporteDscto2
                listadodescuentos.Add(descuento)
            Next
            ' This list accumulates every kind of discount: vouchers, points, preferential, global
            ' and per line.
            BE.Descuentos = listadodescuentos

            Dim flag_encontro_promocion_cruzada As Boolean
            Dim nombre_promocion As String
            Dim indicePromocion As Integer = 0
            flag_encontro_promocion_cruzada = False
            nombre_promocion = ""

            If flag_promocion_cruzada Then
                If TBPromocionesCruzadas.Rows.Count > 0 Then
                    ' With the generic or no customer, the user must either cancel the whole save
                    ' or continue with the promotion voided by setting the count to 0.
                    If Aux_Codigo = 0 Or Aux_Codigo = System.Configuration.ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then

                        Dim msg As New Mensaje_Confirmacion
                        msg.Titulo = "CLIENTE NO INGRESADO"
                        msg.Mensaje = "¿DESEA CONTINUAR LA VENTA SIN REGISTRAR AL CLIENTE Y DEJAR NULA LA PROMOCIÓN?"
                        msg.ShowDialog()

                        If msg.Respuesta = False Then
                            Exit Sub
                        Else
                            nroPromocionesCruzadas = 0
                        End If

                    Else
                        ' importe_promocion is form-level. It is reset here and then takes the
                        ' lines of any category of the first promotion that is won.
                        importe_promocion = 0
                        For Each fila As DataRow In TBPromocionesCruzadas.Rows
                            Dim importe_fila As Decimal = 0
                            For Each fila2 As DataRow In Tabla.Rows
                                ' Adds the line into this promotion's amount when its category
                                ' appears among the promotion's rows. For example, lines of 60 and
                                ' 40 in listed categories, a price discount of 10 and a minimum of
                                ' 80 give 90 ≥ 80, so the promotion is won.
                                If TBPromocionesCruzadas.Select("idpromocion_cruzada = " & fila("idpromocion_cruzada") & " AND idcategoria = " & fila2("idcategoria")).Length > 0 Then
                                    importe_fila = importe_fila + fila2("importe_total")
                                End If
                            Next
                            ' Winning also requires TBPromocionesCruzadasClientes to be empty. The
                            ' first row that qualifies is taken, and its row index is kept for the
                            ' save step.
                            If importe_fila - txtDsctoPrecio.EditValue >= fila("importe_minimo") And TBPromocionesCruzadasClientes.Rows.Count = 0 Then
                                importe_promocion = importe_fila
                                nombre_promocion = fila("nom_promocion")
                                indicePromocion = TBPromocionesCruzadas.Rows.IndexOf(fila)

                                flag_encontro_promocion_cruzada = True

                                nroPromocionesCruzadas = 1
                                Exit For
                            End If

                        Next
                        ' The won row's amount is kept minus the price discount.
                        importe_promocion = importe_promocion - txtDsctoPrecio.EditValue

                        If Not flag_encontro_promocion_cruzada Then nroPromocionesCruzadas = 0

                        If nroPromocionesCruzadas = 1 Then
                            Dim msg As New MensajeSimple
                            msg.Titulo = ""
                            msg.Mensaje = "ENHORABUENA! EL CLIENTE GANÓ UNA PROMOCIÓN: " & nombre_promocion
                            msg.ShowDialog()

                        End If
                    End If
                End If

            End If

            Dim flag_vales As Boolean = False
            ' Only the first automatic-voucher row is evaluated, because the loop ends with Exit
            ' For after one pass.
            If TBValesAutomaticos.Rows.Count > 0 Then
                For Each fila As DataRow In TBValesAutomaticos.Rows
                    Dim total_vale_consumo As Decimal = 0
                    Dim nro_productos As Integer = 0
                    ' Compute returns DBNull on an empty table, so that case is mapped to 0.
                    total_vale_consumo = IIf(IsDBNull(Tabla.Compute("sum(importe_total)", "")) = True, 0, Tabla.Compute("sum(importe_total)", ""))
                    If total_vale_consumo = 0 Then
                        nroVales = 0
                    Else
                        If txtDsctoPrecio.EditValue > 0 Then
                            'nuevaFormula
                            nroVales = Fix(((1 - (txtDsctoPrecio.EditValue / total_vale_consumo)) * total_vale_consumo) / fila("importe_consumo"))
                        Else
                            nroVales = Fix(total_vale_consumo / fila("importe_consumo"))
                        End If
                        ' The count is forced to 0 when S_Total is under the per-voucher spend, or
                        ' when the total quantity sold is under cant_min_siembra.
                        If S_Total < fila("importe_consumo") Then
                            nroVales = 0
                        End If

                        nro_productos = IIf(IsDBNull(Tabla.Compute("sum(cantidad)", "")) = True, 0, Tabla.Compute("sum(cantidad)", ""))
                        If nro_productos < fila("cant_min_siembra") Then
                            nroVales = 0
                        End If


                    End If

                    If nroVales > 0 Then

                        flag_vales = True

                        ' These form-level values are set before Grabar_Vale runs below.
                        importe_vale = fila("importe_vale")

                        fecha_emision = fila("fecha_emision_vale")
                        fecha_caducidad = fila("fecha_caducidad_vale")
                        idmotivo_vale = fila("idmotivo")

                        ' As with cross promotions, a sale with the generic or no customer either
                        ' aborts the save or continues with nroVales cleared to 0.
                        If Aux_Codigo = 0 Or Aux_Codigo = System.Configuration.ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then

                            Dim msg As New Mensaje_Confirmacion
                            msg.Titulo = "CLIENTE NO INGRESADO"
                            msg.Mensaje = "�DESEA CONTINUAR LA VENTA SIN REGISTRAR AL CLIENTE Y DEJAR NULO LOS VALES?"
                            msg.ShowDialog()

                            If msg.Respuesta = False Then
                                Exit Sub
                            Else
                                nroVales = 0
                            End If

                        Else

                            Dim msg As New MensajeSimple
                            msg.Titulo = ""
                            msg.Mensaje = "ENHORABUENA! EL CLIENTE GAN� " & nroVales & " VALE(S) DE CONSUMO POR " & fila("importe_vale") & ""
                            msg.ShowDialog()

                        End If
                    End If
                    Exit For



                Next
            End If


            ' Runs after nroVales and the voucher amount and dates have been settled above.
            Grabar_Vale()

            Dim tpuntos As New Puntos_Chic_BE
            ' tpuntos is sent as Nothing unless points payment is enabled and a card is on the
            ' active path. The points-saved alert later depends on that same condition.
            If ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then
                If idtarjeta > 0 And flag_tarjeta = True Then
                    tpuntos.idtarjeta = idtarjeta
                    tpuntos.porcentaje = porcentaje_puntos
                    tpuntos.puntos_consumidos = puntos_consumidos
                Else
                    tpuntos = Nothing
                End If


            Else
                tpuntos = Nothing
            End If


            ' An active and applied promotional voucher replaces any consumed-voucher list built
            ' earlier. It becomes a single entry covering the whole document total.
            If vale_prom_activo = True And vale_prom_aplicado = True Then
                Dim listaValesPromo As New List(Of ValesConsumidosBE)
                Dim valepromo As New ValesConsumidosBE
                valepromo.idvale = vale_prom_id
                valepromo.valesaplicados = BE.Importe_Total
                listaValesPromo.Add(valepromo)
                BE.valesconsumidos = listaValesPromo
            End If
            BE.Tipo_Cambio_Venta = BE_Tipo_Cambio.TC_Venta
            BE.TipoVenta = "T"
            BE.IdMotivo_Manual = IdMotivo_Manual
            BE.Motivo_Sunat = descripcionMotivo
            ' Everything prepared above is submitted in one call, together with the survey globals
            ' and the external transaction references. The returned ID drives every step after it.
            ID = DocumentoVenta_BL.NuevoComercial(BE,
                                                  BE_Kardex,
                                                  BE_Mov_CuentaBanco,
                                                  BE_Mov_CajaVenta_Cuotas,
                                                  BEGiftPos,
                                                  BEGiftCard,
                                                  False,
                                                  BEVale,
                                                  tpuntos,
                                                  General.Enc_IdEncuesta,
                                                  General.Enc_IdPregunta,
                                                  General.Enc_IdPe,
                                                  General.Enc_Respuesta,
                                                  BE.Idtransaccion,
                                                  IDTICKET_CS,
                                                  NRO_TRX_TORTEVEX,
                                                  NRO_CAJA_TORTEVEX)
            ' A result of Nothing means no document was created. Only the alert is shown, with no
            ' printing, promotion saving or form reset.
            If ID = Nothing Then
                AlertControl1.Show(Me, "Error", "No se grabo el registro, La serie tal vez no exista", "error", My.Resources.Resources.problema)
            Else

                '*** Actualizacion de Idtransaccion
                Try
                    ' Each manual-discount authorization row is stamped with the new transaction
                    ' ID before the table is saved.
                    If Not IsNothing(TBAnalizadoHD) Then
                        For Each fila As DataRow In TBAnalizadoHD.Rows()
                            fila("IDTRANSACCION") = ID
                        Next
                        Venta_BL.Grabar_Autorizacion_Descuento_Manual(TBAnalizadoHD)

                    End If
                    If nroPromocionesCruzadas > 0 Then

                        ' Every pass reads the won row of TBPromocionesCruzadas. This method
                        ' only ever sets the count to 0 or 1.
                        For item As Integer = 1 To nroPromocionesCruzadas
                            Dim promo As PromocionesCruzadas_BL = New PromocionesCruzadas_BL
                            Dim promocion As New PromocionesCruzadas_BE
                            ' The promotion's parameters are all read from the row that was won.
                            ' importe_promocion is the amount computed earlier.
                            promocion.idpromocion_cruzada = TBPromocionesCruzadas.Rows(indicePromocion)("idpromocion_cruzada")
                            promocion.idPersona = Aux_Codigo
                            promocion.idTransaccion = ID
                            promocion.idSucursal = ConfigurationManager.AppSettings("idsucursal")
                            promocion.Fecha_Compra = BE.Fecha.Date
                            promocion.Importe = importe_promocion
                            promocion.importe_vale = TBPromocionesCruzadas.Rows(indicePromocion)("importe_vale")
                            promocion.idmotivo_vale = TBPromocionesCruzadas.Rows(indicePromocion)("idmotivo_vale")
                            promocion.vigencia_inicio = TBPromocionesCruzadas.Rows(indicePromocion)("vigencia_inicio")
                            promocion.vigencia_fin = TBPromocionesCruzadas.Rows(indicePromocion)("vigencia_fin")
                            promocion.porc_vale = TBPromocionesCruzadas.Rows(indicePromocion)("porc_vale")
                            importe_vale_pc = promocion.importe_vale
                            porc_vale_pc = promocion.porc_vale
                            Dim flag_existe As Boolean = promo.nuevoCliente(promocion)
                            ' A voucher is built and saved only when the won promotion is flagged
                            ' to generate one. Its result goes to vale_pc.
                            If TBPromocionesCruzadas.Rows(indicePromocion)("flag_genera_vale") = "S" Then
                                Grabar_Vale_PC(promocion.idmotivo_vale,
                                               promocion.vigencia_inicio,
                                               promocion.vigencia_fin,
                                               promocion.idpromocion_cruzada)
                                vale_pc = ValesConsumo_BL.nuevo(BEValePC)
                            End If
                        Next
                    End If
                Catch ex As Exception
                    ' A failure here only raises an alert. The document has already been saved.
                    AlertControl1.Show(Me, "Error", "No se grabó la promoción cruzada", ex.Message, My.Resources.Resources.problema)
                End Try


                ' Shown only when points were sent with a positive card ID.
                If Not IsNothing(tpuntos) Then
                    Dim nombre_tarjeta As String = ""
                    nombre_tarjeta = BEParametrosPuntos.nombre_tarjeta
                    If tpuntos.idtarjeta > 0 Then
                        AlertControl1.Show(Me, nombre_tarjeta, "Se guardaron los puntos con éxito.", "", My.Resources.Resources.accept)
                    End If
                End If

                ' Ticket printing errors are shown to the user. flagBoleta is set only when Ticket
                ' returns normally.
                If ValidaImpresion = False Then
                    ' ValidaImpresion False prints a ticket. True prints a preprinted form, and in
                    ' that case any error propagates to the outer Catch.
                    Try
                        Ticket(ID)
                        flagBoleta = True

                    Catch ex As Exception
                        MsgBox("No se imprimió el ticket: " + ex.Message)
                    End Try

                Else

                    preImpreso(ID)

                    If chkGuiaRemision.EditValue = True Then
                    End If

                    flagBoleta = True
                End If

                ' The survey values were already passed to NuevoComercial. Clearing them keeps
                ' them from being attached to the next sale.
                General.Enc_IdEncuesta = 0
                General.Enc_IdPregunta = 0
                General.Enc_IdPe = 0
                General.Enc_Respuesta = ""

                AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Documento ", "Ok", My.Resources.Resources.ok)

                ' Any error while clearing the form is swallowed, so the success alert above still
                ' stands.
                Try
                    Limpiar()
                Catch ex As Exception

                End Try


            End If

        Catch ex As Exception

            If ID > 0 And flagBoleta = False Then

            End If

            ' Shows any error from the whole save. Steps that ran before the failure are not
            ' undone here.
            MsgBox("Error: " + ex.Message)
        End Try


    End Sub


End Class
