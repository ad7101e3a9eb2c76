' Builds the customer ticket for an electronic boleta or factura twice in parallel: once as a text
' file written through a StreamWriter, and once as a series of calls on an SPM.ImprimirTicket
' object. Header data comes from app settings and the fields of BE and BESerie, item lines from
' Tabla, payment lines from Tabla_FPV, and trailer sections from vouchers, cross promotions and
' the document comment loaded through business-logic classes. Sections are written in a fixed
' order: header, items, totals, payments, customer, vouchers, footer, promotion, comment, legal
' legend and barcode. At the end the file is closed and can be sent to a printer port with the
' shell print command.
Imports DevExpress.XtraReports.UI
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.IO
Imports System.Configuration
Imports System.Threading

Partial Public Class VentaRapidaRetailEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The text file and the printer-object calls are always produced. Imprimir only decides
    ''' whether the finished file is passed to the print command at the end. Any exception in the
    ''' outer Try stops the ticket where it is and shows a support message in AlertControl1.
    ''' </summary>
    Sub Imprimir_Ticket_FT_BV_Electronico(ByVal NroDoc As String, ByVal Imprimir As Boolean)
        ' Declared outside the Try so the Catch can close the file if an exception occurs after
        ' File.CreateText has opened it.
        Dim sw As StreamWriter = Nothing
        Try
            'NRO DE SERIE
            Dim oMPrinter As New SPM.ImprimirTicket
            ' Built once here and read again only at the end, as the barcode content passed to
            ' PrintCodigoBarra.
            Dim NumeroSerieTicket As String = String.Empty
            ' tipodoc holds the letter prefix of the number. The length of txtcomprobante is also
            ' subtracted from the line width when padding the ticket number.
            Dim tipodoc As String, txtcomprobante As String = String.Empty

            With BE

                ' Each group of three document codes picks the boleta or the factura label and
                ' letter. Example: Numero_Serie 1 and Numero_Documento "245" give "B001-0000245".
                ' Val turns the stored number text into a number, so "0000000" pads it to seven
                ' digits whatever zeros it already had.
                Select Case BE.Codigo_Documento
                    Case "025", "002", "068"
                        txtcomprobante = "Boleta de Venta Electrónica : "
                        tipodoc = "B"
                    Case "024", "001", "067"
                        txtcomprobante = "Factura Electrónica : "
                        tipodoc = "F"
                End Select
                NumeroSerieTicket = tipodoc & Format(.Numero_Serie, "000") & "-" & Format(Val(.Numero_Documento), "0000000")

            End With
            ' These are the widths for the default layout. LongitudTicket is the width of
            ' full-width lines, LongitudTotales_2 is the label column of payment and total lines
            ' sent to the printer object, and LongitudTotalesTextoTotal is the amount column of
            ' those lines.
            Dim LongitudTicket As Integer = 44
            Dim LongitudTotales As Integer = 55
            Dim LongitudTotalesTexto As Integer = 19
            Dim LongitudTotalesTextoUnidades As Integer = 5
            Dim LongitudTotalesTextoPrecio As Integer = 8
            Dim LongitudTotalesTextoTotal As Integer = 9

            Dim LongitudTotales_2 As Integer = 33

            ' A value of "1" switches every full-width line to 38 characters and narrows the total
            ' columns. If the key is absent, calling Equals on Nothing throws, and the outer Catch
            ' shows the support message.
            If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then

                LongitudTicket = 38
                LongitudTotales = 40
                LongitudTotalesTexto = 16
                LongitudTotalesTextoUnidades = 5
                LongitudTotalesTextoPrecio = 8
                LongitudTotalesTextoTotal = 6

                LongitudTotales_2 = 30

            End If

            Dim cantidad_articulos As Integer
            ' Randomize seeds Rnd from the timer, so each ticket gets a new fraction in [0, 1)
            ' appended to the configured path. The setting is concatenated with no separator
            ' added, so it must already end in a folder separator or a file-name prefix.
            Randomize()


            Dim strRuta As String = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            ' CreateText creates the file or overwrites an existing one with the same name.
            sw = File.CreateText(strRuta)

            ' The cash drawer is opened before anything is printed, but only when at least one
            ' payment row has form-of-payment code '001'.
            Dim FilaFP = Tabla_FPV.Select("codigo_forma_pagoventa='001'")

            If FilaFP.Length > 0 Then
                oMPrinter.AbreCajon()
            End If
            ' ESC ! n is the ESC/POS select-print-mode command. It is written only into the text
            ' file, and the ESC @ initialize command a few lines below resets the mode after the
            ' store name.
            sw.WriteLine(Chr(27) & "!" & Chr(17))
            ' Every header line goes to both outputs: centered to LongitudTicket in the file, and
            ' through TextoCentro on the printer object.
            sw.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), LongitudTicket))
            oMPrinter.TextoCentro(ConfigurationManager.AppSettings("nombre_tienda_pos"))


            sw.WriteLine(Chr(27) & "@")
            sw.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), LongitudTicket))
            oMPrinter.TextoCentro(ConfigurationManager.AppSettings("razon_social_pos"))


            sw.WriteLine(Definiciones.Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), LongitudTicket))
            oMPrinter.TextoCentro("RUC : " & ConfigurationManager.AppSettings("ruc_pos"))

            sw.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), LongitudTicket))
            oMPrinter.TextoCentro(ConfigurationManager.AppSettings("direccion_pos"))

            sw.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos2"), LongitudTicket))
            oMPrinter.TextoCentro(ConfigurationManager.AppSettings("direccion_pos2"))

            sw.WriteLine(Definiciones.Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), LongitudTicket))
            oMPrinter.TextoCentro("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"))

            ' StrDup gives a rule as wide as the ticket, for example 44 '=' characters, or 38 in
            ' matricial mode.
            sw.WriteLine(StrDup(LongitudTicket, "="))
            oMPrinter.LineasIgual()
            sw.WriteLine(("Maq.Regist.Nro : " & ConfigurationManager.AppSettings("serie_impresora_pos")).PadRight(LongitudTicket))
            oMPrinter.TextoExtremos("Maq.Regist.Nro : ", ConfigurationManager.AppSettings("serie_impresora_pos"))
            ' The file line uses BESerie.Abreviado as its prefix, while the printer line uses the
            ' B or F letter after the label. Padding is the width minus the label length. For a
            ' factura that is 44 - 22 = 22, so "F001-0000245" (12 characters) is right-aligned in
            ' 22 columns.
            sw.WriteLine(("Ticket : " & BESerie.Abreviado & " " & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")).PadLeft(LongitudTicket - txtcomprobante.Length))
            oMPrinter.TextoExtremos(txtcomprobante, (tipodoc & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")).PadLeft(LongitudTicket - txtcomprobante.Length))

            ' Because .Date clears the time part, VB's date-to-string conversion prints only the
            ' date.
            sw.WriteLine("Fecha  : " & BE.Fecha.Date)
            oMPrinter.TextoExtremos("Fecha  : ", BE.Fecha.Date)
            sw.WriteLine(StrDup(LongitudTicket, "="))
            oMPrinter.LineasIgual()

            ' The column widths 16, 5, 8 and 8 plus three separating spaces add up to 40
            ' characters, which matches the item lines written in the loop below.
            sw.WriteLine("  Descripcion   ".PadLeft(16) & " " & "Cant.".PadLeft(5) & " " & "P.Unit. ".PadLeft(8) & " " & " Total  ".PadLeft(8))
            oMPrinter.EncabezadoVenta()
            sw.WriteLine(StrDup(LongitudTicket, "="))
            oMPrinter.LineasIgual()

            ' dEquivalencia is the unit price after the line discount. Example: price 10.00 with
            ' 12% gives 10 - 1.20 = 8.80. When redondea_igv_pos is "S", Math.Round with no digits
            ' turns that into 9.
            Dim dEquivalencia As Decimal
            For Each dw As DataRow In Tabla.Rows
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    dEquivalencia = Math.Round(dw("precio_unitario") - ((dw("porc_descuento") / 100) * dw("precio_unitario")))
                Else
                    dEquivalencia = dw("precio_unitario") - ((dw("porc_descuento") / 100) * dw("precio_unitario"))
                End If

                ' The product code goes on its own line, and the name, quantity, unit price and
                ' line total go on the next line.
                sw.WriteLine(dw("codigo_producto").ToString.PadRight(LongitudTicket))
                ' Names longer than 16 characters are cut to 16 so the numeric columns stay
                ' aligned with the header.
                If dw("producto").ToString.Length > 16 Then
                    sw.WriteLine(dw("producto").Substring(0, 16).ToString.PadRight(16) & " " & Format(dw("cantidad"), "n").PadLeft(5) & " " & Format(dEquivalencia, "n").PadLeft(8) & " " & Format(dEquivalencia * dw("cantidad"), "n").PadLeft(8))
                    ' cantidad_articulos adds up units, not rows. Lines with quantities 2 and 3
                    ' give 5, which is the number printed later in "DOCUMENTO CONTIENE".
                    cantidad_articulos += dw("cantidad")
                Else
                    sw.WriteLine(dw("producto").ToString.PadRight(16) & " " & Format(dw("cantidad"), "n").PadLeft(5) & " " & Format(dEquivalencia, "n").PadLeft(8) & " " & Format(dEquivalencia * dw("cantidad"), "n").PadLeft(8))
                    cantidad_articulos += dw("cantidad")
                End If
                ' The original price and the percentage are shown only for discounted lines, and
                ' only in the file.
                If dw("porc_descuento") > 0 Then
                    sw.WriteLine(Format(dw("precio_unitario"), "n") & " Descuento" & Format(dw("porc_descuento"), "n").PadLeft(8) & "%")
                End If
                ' The printer object receives the code and name as one string and the quantity
                ' converted with CInt. Amounts are passed as text already formatted with "n".
                oMPrinter.AgregaArticulo((dw("codigo_producto") & " " & dw("producto")), CInt(dw("cantidad")), Format(dEquivalencia, "n"), Format(dEquivalencia * dw("cantidad"), "n"))
            Next

            ' When there is an advance payment, gift-card payment rows are listed here as negative
            ' amounts before the totals. The payment loop further down skips those rows.
            If Imp_Adelantado > 0 Then
                For Each dw_fp As DataRow In Tabla_FPV.Rows
                    If dw_fp("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                        ' A row whose abreviado equals a space followed by the currency setting is
                        ' labelled with its forma_pagoventa name instead.
                        If dw_fp("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                            sw.WriteLine(dw_fp("abreviado").ToString.PadLeft(30) & " -" & Format(dw_fp("importe_total"), "n").PadLeft(8))
                            oMPrinter.TextoIzquierda(dw_fp("abreviado").ToString.PadLeft(LongitudTotales_2) & " -" & Format(dw_fp("importe_total"), "n").PadLeft(LongitudTotalesTextoTotal))
                        Else
                            sw.WriteLine(dw_fp("forma_pagoventa").ToString.PadLeft(30) & " -" & Format(dw_fp("importe_total"), "n").PadLeft(8))
                            oMPrinter.TextoIzquierda(dw_fp("forma_pagoventa").ToString.PadLeft(LongitudTotales_2) & " -" & Format(dw_fp("importe_total"), "n").PadLeft(LongitudTotalesTextoTotal))
                        End If
                    End If
                Next
            End If

            ' Eight '=' characters padded left put a short rule under the right-hand amount
            ' column.
            sw.WriteLine(StrDup(8, "=").PadLeft(LongitudTicket))
            oMPrinter.LineasTotales()
            ' Factura codes, plus the configured ticket-factura code, get a full breakdown.
            ' Example: Importe_Total 118 and Imp_Adelantado 18 print TOTAL 100.00. Sub Total adds
            ' the discount back onto the subtotal less the advance.
            If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Or BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                sw.WriteLine(("Total " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format((BE.Importe_Total - Imp_Adelantado), "n").PadLeft(8))
                oMPrinter.AgregaTotales(("TOTAL " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(LongitudTotales_2), ((BE.Importe_Total - Imp_Adelantado)))

                sw.WriteLine(StrDup(8, "=").PadLeft(LongitudTicket))
                oMPrinter.LineasTotales()

                sw.WriteLine(("Sub Total " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format((BE.Importe_SubTotal - Imp_Adelantado) + BE.Importe_Descuento, "n").PadLeft(8))
                oMPrinter.AgregaTotales(("SUB TOTAL " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(LongitudTotales_2), ((BE.Importe_SubTotal - Imp_Adelantado) + BE.Importe_Descuento))

                If System.Convert.ToDouble(BE.Importe_Descuento) > 0 Then
                    sw.WriteLine(("Descuento " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format(BE.Importe_Descuento, "n").PadLeft(8))
                    oMPrinter.AgregaTotales(("DESCUENTO " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(LongitudTotales_2), (BE.Importe_Descuento))
                End If

                ' The igv setting is parsed with CDec and shown with "f0", so a setting of "18"
                ' prints "IGV (18%) " followed by the currency.
                sw.WriteLine(("IGV (" & Format(CDec(ConfigurationManager.AppSettings("igv")), "f0") & "%) " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format(BE.Importe_Impuesto, "n").PadLeft(8))
                oMPrinter.AgregaTotales(("IGV (" & Format(CDec(ConfigurationManager.AppSettings("igv")), "f0") & "%) " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(LongitudTotales_2), (BE.Importe_Impuesto))

            Else
                ' For all other documents the breakdown appears only when there is a discount. In
                ' that case Sub Total also adds the tax, so it reads as the amount before
                ' discount.
                If System.Convert.ToDouble(BE.Importe_Descuento) > 0 Then
                    sw.WriteLine(("Sub Total " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format(((BE.Importe_SubTotal - Imp_Adelantado) + BE.Importe_Descuento) + BE.Importe_Impuesto, "n").PadLeft(8))
                    oMPrinter.AgregaTotales("SUB TOTAL " & ConfigurationManager.AppSettings("moneda_mn"), (((BE.Importe_SubTotal - Imp_Adelantado) + BE.Importe_Descuento) + BE.Importe_Impuesto))
                    sw.WriteLine(("Descuento " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format(BE.Importe_Descuento, "n").PadLeft(8))
                    oMPrinter.AgregaTotales(("DESCUENTO " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(LongitudTotales_2), (BE.Importe_Descuento))
                End If
            End If


            Dim NoFacFB As Decimal = 0
            For Each fil As DataRow In Tabla_FPV.Rows
                If fil("codigo_forma_pagoventa") = "000" Then
                    NoFacFB += fil("importe_total")
                Else
                    NoFacFB += fil("importe_total")
                End If
            Next

            ' Every document ends with the full Importe_Total, which does not have the advance
            ' subtracted.
            sw.WriteLine(("Total " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format(BE.Importe_Total, "n").PadLeft(8))
            oMPrinter.AgregaTotales(("TOTAL " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(LongitudTotales_2), System.Convert.ToDouble(BE.Importe_Total))

            sw.WriteLine(StrDup(8, "=").PadLeft(LongitudTicket))
            oMPrinter.LineasTotales()
            Dim dcImporte_Varios As Decimal = 0

            ' Lists each payment except gift-card rows. Code '001' rows with currency '02' also
            ' show the entered importe in parentheses next to importe_total. Code '000' rows print
            ' the absolute value. Other codes get "S/   " between label and amount unless their
            ' abreviado matches the currency label.
            For Each fp_tabla As DataRow In Tabla_FPV.Rows
                If fp_tabla("codigo_forma_pagoventa") <> ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                    If fp_tabla("codigo_forma_pagoventa") = "001" And _
                        fp_tabla("codigo_moneda") = "02" Then
                        sw.WriteLine((fp_tabla("abreviado") & "(" & Format(fp_tabla("importe"), "n") & ")").ToString.PadLeft(30) & "  " & Format(fp_tabla("importe_total"), "n").PadLeft(8))
                        oMPrinter.TextoIzquierda(fp_tabla("abreviado").ToString.PadLeft(LongitudTotales_2) & "  " & Format(fp_tabla("importe_total"), "n").PadLeft(LongitudTotalesTextoTotal))

                        dcImporte_Varios += fp_tabla("importe_total")
                    ElseIf fp_tabla("codigo_forma_pagoventa") = "001" And _
                           fp_tabla("codigo_moneda") = "01" Then 'la fp es soles
                        sw.WriteLine(fp_tabla("abreviado").ToString.PadLeft(30) & "  " & Format(fp_tabla("importe_total"), "n").PadLeft(8))
                        oMPrinter.TextoIzquierda(fp_tabla("abreviado").ToString.PadLeft(LongitudTotales_2) & "  " & Format(fp_tabla("importe_total"), "n").PadLeft(LongitudTotalesTextoTotal))
                    Else
                        If fp_tabla("codigo_forma_pagoventa") = "000" Then
                            ' Math.Abs makes a stored -5.00 print as 5.00, without a sign.
                            sw.WriteLine(fp_tabla("abreviado").ToString.PadLeft(LongitudTotales_2) & "  " & Format(Math.Abs(fp_tabla("importe_total")), "n").PadLeft(LongitudTotalesTextoTotal))
                            oMPrinter.TextoIzquierda(fp_tabla("abreviado").ToString.PadLeft(LongitudTotales_2) & "  " & Format(Math.Abs(fp_tabla("importe_total")), "n").PadLeft(LongitudTotalesTextoTotal))
                        Else
                            If fp_tabla("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                                sw.WriteLine(fp_tabla("abreviado").ToString.PadLeft(LongitudTotales_2) & "S/   " & Format(fp_tabla("importe_total"), "n").PadLeft(LongitudTotalesTextoTotal))
                                oMPrinter.TextoIzquierda(fp_tabla("abreviado").ToString.PadLeft(LongitudTotales_2) & "S/   " & Format(fp_tabla("importe_total"), "n").PadLeft(LongitudTotalesTextoTotal))
                            Else
                                sw.WriteLine(fp_tabla("forma_pagoventa").ToString.PadLeft(30) & "  " & Format(fp_tabla("importe_total"), "n").PadLeft(8))
                                oMPrinter.TextoIzquierda(fp_tabla("forma_pagoventa").ToString.PadLeft(LongitudTotales_2) & "  " & Format(fp_tabla("importe_total"), "n").PadLeft(LongitudTotalesTextoTotal))
                            End If
                        End If
                    End If
                End If
            Next

            ' The file gets a blank line of spaces here, while the printer object gets a rule.
            sw.WriteLine(StrDup(LongitudTicket, " "))
            oMPrinter.LineasIgual()

            ' Names are cut to 31 characters, so "Cliente: " (9 characters) plus the name is at
            ' most 40 characters. PadRight only pads and never truncates.
            If Aux_Desc.Length > 31 Then
                sw.WriteLine(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(LongitudTicket))
                oMPrinter.TextoIzquierda(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(LongitudTicket))
            Else
                sw.WriteLine(("Cliente: " & Aux_Desc).PadRight(LongitudTicket))
                oMPrinter.TextoIzquierda(("Cliente: " & Aux_Desc).PadRight(LongitudTicket))
            End If

            ' Factura codes print the customer RUC. Boleta codes print the DNI only when S_Total
            ' is strictly greater than importe_doc_obligatorio_pos, so a total equal to the limit
            ' prints none. The hard-coded codes are tested before the configured ticket codes, so
            ' a configured code equal to one of them takes the earlier branch.
            If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Then
                sw.WriteLine(("    RUC: " & Aux_Identidad).PadRight(LongitudTicket))
                oMPrinter.TextoIzquierda(("    RUC: " & Aux_Identidad).PadRight(LongitudTicket))
            ElseIf BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068" Then
                If System.Convert.ToDouble(S_Total) > CDbl(ConfigurationManager.AppSettings("importe_doc_obligatorio_pos")) Then
                    sw.WriteLine(("    DNI: " & Aux_Identidad).PadRight(LongitudTicket))
                    oMPrinter.TextoIzquierda(("    DNI: " & Aux_Identidad).PadRight(LongitudTicket))
                End If
            ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                sw.WriteLine(("    RUC: " & Aux_Identidad).PadRight(LongitudTicket))
                oMPrinter.TextoIzquierda(("    RUC: " & Aux_Identidad).PadRight(LongitudTicket))
            ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                If System.Convert.ToDouble(S_Total) > CDbl(ConfigurationManager.AppSettings("importe_doc_obligatorio_pos")) Then
                    sw.WriteLine(("    DNI: " & Aux_Identidad).PadRight(LongitudTicket))
                    oMPrinter.TextoIzquierda(("    DNI: " & Aux_Identidad).PadRight(LongitudTicket))
                End If
            End If

            Dim ValesConsumosEmitidos As New DataTable
            Dim o_vcBL As New ValesConsumo_BL
            'CONCURSO GOLD'
            Dim mto_vcgold As Integer = 0

            ' Loads the consumption vouchers issued for this cash movement. Their count and
            ' amounts decide whether the voucher section is printed.
            ValesConsumosEmitidos = o_vcBL.traerPorIDTransaccion(_Codigo_Movimiento_Caja)
            Dim cantidad_vale_consumo As Integer = ValesConsumosEmitidos.Rows.Count

            ' mto_vcgold ends up holding only the last row's importe, converted to Integer. The
            ' section below depends on that value and on the row count.
            For Each vc_tabla As Object In ValesConsumosEmitidos.Rows
                mto_vcgold = vc_tabla("importe")
            Next

            If cantidad_vale_consumo > 0 And mto_vcgold > 0 Then
                sw.WriteLine(StrDup(LongitudTicket, " "))
                ' StrDup with a string argument repeats only its first character, so this is a
                ' plain rule of LongitudTicket '=' characters.
                sw.WriteLine(StrDup(LongitudTicket, "========================================"))
                oMPrinter.LineasIgual()
                sw.WriteLine(Definiciones.Centrar_Impresion("USTED GANO " & cantidad_vale_consumo & " VALE(S) DE CONSUMO", LongitudTicket))
                oMPrinter.TextoCentro("USTED GANO " & cantidad_vale_consumo & " VALE(S) DE CONSUMO")
                sw.WriteLine(StrDup(LongitudTicket, "========================================"))
                oMPrinter.LineasIgual()

                For Each vc_tabla As Object In ValesConsumosEmitidos.Rows
                    If True Then
                        Dim lNum_Vale As Integer = vc_tabla("numero_vale")
                        Dim dImporte As Decimal = vc_tabla("importe")
                        Dim dFecha_Caducidad As DateTime = vc_tabla("fecha_caducidad")
                        ' Each voucher line reads "VALE:" plus the five-digit number, then the
                        ' amount with two decimals, then "VENCE:" plus the expiry date as
                        ' day/month/four-digit year.
                        Dim strVale As String = "VALE:" & Format(Val(lNum_Vale), "00000") & " S/  " & Format(dImporte, "0.00") & " VENCE:" & Format(dFecha_Caducidad, "dd/MM/yyyy")
                        sw.WriteLine(strVale.PadRight(LongitudTicket))
                        oMPrinter.TextoIzquierda(strVale)
                    End If
                Next

                sw.WriteLine(StrDup(LongitudTicket, "========================================"))
                oMPrinter.LineasIgual()

                sw.WriteLine(StrDup(LongitudTicket, " "))
                sw.WriteLine(Definiciones.Centrar_Impresion("RESTRICCIONES", LongitudTicket))
                oMPrinter.TextoCentro("RESTRICCIONES")
                sw.WriteLine(StrDup(LongitudTicket, "========================================"))
                oMPrinter.LineasIgual()
                ' The restriction text comes from the first row of TBValesAutomaticos and is split
                ' on '|', with each piece centered on its own line. An empty table throws here and
                ' is handled by the outer Catch.
                Dim Restricciones As String = TBValesAutomaticos.Rows(0)("restricciones")
                Dim arrRestricciones() As String
                arrRestricciones = Restricciones.Split(CChar("|"))
                For i As Integer = 0 To arrRestricciones.Length - 1
                    sw.WriteLine(Definiciones.Centrar_Impresion(arrRestricciones(i), LongitudTicket))
                    oMPrinter.TextoCentro(arrRestricciones(i))
                Next
                sw.WriteLine(StrDup(LongitudTicket, "========================================"))
                oMPrinter.LineasIgual()

                ' Fourteen blank lines are added to the file after the voucher block, plus twelve
                ' more when IsFacElectronica is "1". None of them are sent to the printer object.
                sw.WriteLine(StrDup(LongitudTicket, " "))
                sw.WriteLine(StrDup(LongitudTicket, " "))
                sw.WriteLine(StrDup(LongitudTicket, " "))
                sw.WriteLine(StrDup(LongitudTicket, " "))
                sw.WriteLine(StrDup(LongitudTicket, " "))
                sw.WriteLine(StrDup(LongitudTicket, " "))
                sw.WriteLine(StrDup(LongitudTicket, " "))
                sw.WriteLine(StrDup(LongitudTicket, " "))
                sw.WriteLine(StrDup(LongitudTicket, " "))
                sw.WriteLine(StrDup(LongitudTicket, " "))
                sw.WriteLine(StrDup(LongitudTicket, " "))
                sw.WriteLine(StrDup(LongitudTicket, " "))
                sw.WriteLine(StrDup(LongitudTicket, " "))
                sw.WriteLine(StrDup(LongitudTicket, " "))

                If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                    sw.WriteLine(StrDup(LongitudTicket, " "))
                    sw.WriteLine(StrDup(LongitudTicket, " "))
                    sw.WriteLine(StrDup(LongitudTicket, " "))
                    sw.WriteLine(StrDup(LongitudTicket, " "))
                    sw.WriteLine(StrDup(LongitudTicket, " "))
                    sw.WriteLine(StrDup(LongitudTicket, " "))
                    sw.WriteLine(StrDup(LongitudTicket, " "))
                    sw.WriteLine(StrDup(LongitudTicket, " "))
                    sw.WriteLine(StrDup(LongitudTicket, " "))
                    sw.WriteLine(StrDup(LongitudTicket, " "))
                    sw.WriteLine(StrDup(LongitudTicket, " "))
                    sw.WriteLine(StrDup(LongitudTicket, " "))
                End If
            End If

            ' The footer starts here. The printer object gets the user and the date and time as
            ' left and right ends of one line.
            sw.WriteLine(StrDup(LongitudTicket, " "))
            ' The "H:mm" format pads the minutes, so 9:05 prints as "9:05". The padding of 22
            ' plus 16 gives a 38-character line.
            sw.WriteLine(("Usuario: " & ConfigurationManager.AppSettings("usuario_id")).PadRight(22) & (BE.Fecha.Date & " " & Format(Now, "H:mm")).PadLeft(16))
            oMPrinter.TextoExtremos("Usuario: " & ConfigurationManager.AppSettings("usuario_id"), (BE.Fecha.Date & " " & Format(Now, "H:mm")))
            ' The seller line appears only when a seller code greater than zero is set.
            If Vend_Codigo > 0 Then
                sw.WriteLine(("Vendedor: " & Vend_Desc).PadRight(LongitudTicket))
                oMPrinter.TextoIzquierda(("Vendedor: " & Vend_Desc).PadRight(LongitudTicket))
            End If
            sw.WriteLine(StrDup(LongitudTicket, "="))
            oMPrinter.LineasIgual()

            ' Shows the unit total added up in the item loop.
            sw.WriteLine(Definiciones.Centrar_Impresion("DOCUMENTO CONTIENE " & cantidad_articulos & " ARTICULO(S)", LongitudTicket))
            oMPrinter.TextoCentro("DOCUMENTO CONTIENE " & cantidad_articulos & " ARTICULO(S)")
            sw.WriteLine(StrDup(LongitudTicket, "="))
            oMPrinter.LineasIgual()
            sw.WriteLine("")


            Dim PromoBL As New PromocionesCruzadas_BL
            Dim PromoBE As New PromocionesCruzadas_BE
            ' A cross promotion for this cash movement prints only when its idpromocion_cruzada is
            ' non-zero. Its title and conditions are split on '|' and centered line by line, and
            ' the customer and identity lines are then repeated with the same rules used above.
            PromoBE = PromoBL.traerPorID(Codigo_Movimiento_Caja)
            If PromoBE.idpromocion_cruzada <> 0 Then
                sw.WriteLine("")
                sw.WriteLine(StrDup(LongitudTicket, "="))
                oMPrinter.LineasIgual()
                Dim Titulos() As String = PromoBE.titulo.Split("|")
                For i As Integer = 0 To Titulos.Length - 1
                    sw.WriteLine(Definiciones.Centrar_Impresion(Titulos(i), LongitudTicket))
                    oMPrinter.TextoCentro(Titulos(i))
                Next
                sw.WriteLine(StrDup(LongitudTicket, "="))
                Dim Terminos() As String = PromoBE.condiciones.Split("|")
                For i As Integer = 0 To Terminos.Length - 1
                    sw.WriteLine(Definiciones.Centrar_Impresion(Terminos(i), LongitudTicket))
                    oMPrinter.TextoCentro(Terminos(i))
                Next
                sw.WriteLine("")

                If Aux_Desc.Length > 31 Then
                    sw.WriteLine(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(LongitudTicket))
                    oMPrinter.TextoIzquierda(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(LongitudTicket))
                Else
                    sw.WriteLine(("Cliente: " & Aux_Desc).PadRight(LongitudTicket))
                    oMPrinter.TextoIzquierda(("Cliente: " & Aux_Desc).PadRight(LongitudTicket))
                End If
                If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Then
                    sw.WriteLine(("    RUC: " & Aux_Identidad).PadRight(LongitudTicket))
                    oMPrinter.TextoIzquierda(("    RUC: " & Aux_Identidad).PadRight(LongitudTicket))
                ElseIf BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068" Then
                    If System.Convert.ToDouble(S_Total) > CDbl(ConfigurationManager.AppSettings("importe_doc_obligatorio_pos")) Then
                        sw.WriteLine(("    DNI: " & Aux_Identidad).PadRight(LongitudTicket))
                        oMPrinter.TextoIzquierda(("    DNI: " & Aux_Identidad).PadRight(LongitudTicket))
                    End If
                ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                    sw.WriteLine(("    RUC: " & Aux_Identidad).PadRight(LongitudTicket))
                    oMPrinter.TextoIzquierda(("    RUC: " & Aux_Identidad).PadRight(LongitudTicket))
                ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                    If System.Convert.ToDouble(S_Total) > CDbl(ConfigurationManager.AppSettings("importe_doc_obligatorio_pos")) Then
                        sw.WriteLine(("    DNI: " & Aux_Identidad).PadRight(LongitudTicket))
                        oMPrinter.TextoIzquierda(("    DNI: " & Aux_Identidad).PadRight(LongitudTicket))
                    End If
                End If
            End If

            sw.WriteLine(StrDup(LongitudTicket, "="))
            oMPrinter.LineasIgual()
            ' The document comment is loaded by document code. If it is not empty, a non-empty
            ' observacion_documentos setting replaces it. The result is split on '|' and each
            ' piece is printed centered.
            BEDocumento = Documento_BL.Obtener_POS(BE.Codigo_Documento)
            If BEDocumento.Comentario <> "" Then
                If ConfigurationManager.AppSettings("observacion_documentos") <> "" Then
                    BEDocumento.Comentario = ConfigurationManager.AppSettings("observacion_documentos")
                End If
                Dim cad() As String = BEDocumento.Comentario.Split(CChar("|"))
                If cad.Length > 2 Then
                    For i As Integer = 0 To cad.Length - 1
                        sw.WriteLine(Definiciones.Centrar_Impresion(cad(i), LongitudTicket))
                        oMPrinter.TextoCentro(cad(i))
                    Next
                Else
                    If cad.Length = 2 Then
                        sw.WriteLine(Definiciones.Centrar_Impresion(cad(0), LongitudTicket))
                        oMPrinter.TextoCentro(cad(0))
                        sw.WriteLine(Definiciones.Centrar_Impresion(cad(1), LongitudTicket))
                        oMPrinter.TextoCentro(cad(1))
                    ElseIf cad.Length = 1 Then
                        sw.WriteLine(Definiciones.Centrar_Impresion(cad(0), LongitudTicket))
                        oMPrinter.TextoCentro(cad(0))
                    ElseIf cad.Length = 0 Then
                        sw.WriteLine(Definiciones.Centrar_Impresion(cad(0), LongitudTicket))
                        oMPrinter.TextoCentro(cad(0))
                    End If

                End If
            End If

            ' In electronic mode, the file gets two centered legend lines. The printer object gets
            ' a longer legend written as separate left-aligned lines, the centered query URL, a
            ' blank space and a note for the customer.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                sw.WriteLine(StrDup(LongitudTicket, " "))
                sw.WriteLine(StrDup(LongitudTicket, "="))
                oMPrinter.LineasIgual()
                sw.WriteLine(Definiciones.Centrar_Impresion("Autorizado a ser emisor electrónico mediante R.I. SUNAT Nº " & ConfigurationManager.AppSettings("RISunat"), LongitudTicket))
                sw.WriteLine(Definiciones.Centrar_Impresion("Representación Impresa de la Factura Electrónica, consulte en " & ConfigurationManager.AppSettings("URLSunat"), LongitudTicket))
                sw.WriteLine(StrDup(LongitudTicket, "="))
                oMPrinter.TextoIzquierda("Autorizado Mediante")
                oMPrinter.TextoIzquierda("Resolución Nro : " & ConfigurationManager.AppSettings("RISunat") & "/SUNAT")
                oMPrinter.TextoIzquierda("Representación Impresa del comprobante de venta electrónico, para consultar el documento ingrese a : ")
                oMPrinter.TextoCentro(ConfigurationManager.AppSettings("URLSunat"))
                oMPrinter.AgregarEspacioEnBlanco()
                oMPrinter.TextoIzquierda("Estimado Cliente ")
                oMPrinter.TextoIzquierda("Conserve su comprobante, es indispensable ")
                oMPrinter.TextoIzquierda("presentarlo para solicitar cambios o ")
                oMPrinter.TextoIzquierda("devoluciones.")
                oMPrinter.LineasIgual()
            End If
            ' The barcode has its own Try, so a barcode failure only shows its message, and the
            ' file is still closed and can still be printed.
            Try
                oMPrinter.PrintCodigoBarra(NumeroSerieTicket, "TEXTOHASH")
            Catch ex As Exception
                AlertControl1.Show(Me, "Error", ex.Message)
            End Try

            ' The file is closed before the print command so all its text is written to disk
            ' before the command reads it.
            sw.Close()
            If Imprimir Then
                ' The path is quoted so spaces in the configured folder still work. Shell starts
                ' the print command hidden and returns without waiting for it, and the
                ' three-second sleep then blocks the form's thread.
                Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " """ & strRuta & """", AppWinStyle.Hide)
                Thread.Sleep(3000)
            End If

        Catch ex As Exception
            ' On failure the partly written file is closed and left on disk without being printed.
            If sw IsNot Nothing Then sw.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

End Class
