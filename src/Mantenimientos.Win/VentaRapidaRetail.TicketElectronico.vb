' Builds the receipt for the current sale and renders it twice, in step: as fixed-width text
' written to a randomly named file in the configured POS print folder, and as calls on an
' SPM.ImprimirTicket object. The IsFacElectronica setting picks the column widths and the document
' title. Content comes from form state: the BE properties for header and totals, Tabla for item
' lines, Tabla_FPV for payments, and further tables for documents, global discounts, vouchers and
' cross promotions, with store texts taken from AppSettings. Sections are emitted top to bottom:
' header, items, advance deductions, totals, payments, customer, points, vouchers, user, item
' count, promotion, observations, electronic footer, barcode and control codes. The file is then
' closed and, if requested, handed to the Windows print command. Any exception closes the file and
' shows an alert.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports System.IO
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Microsoft.VisualBasic.Interaction
Imports Newtonsoft.Json
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Text
Imports System.Math
Imports System.Threading
Imports System.Linq
Imports SPM

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Imprimir only decides whether the finished text file is sent to the print command at the
    ''' end. Every prt call runs either way, so the SPM output is produced even when Imprimir is
    ''' False.
    ''' </summary>
    Public Sub Imprimir_Ticket_Electronico(ByVal NroDoc As String, ByVal Imprimir As Boolean)
        ' Declared outside the Try so the outer Catch can close a half-written file.
        Dim strm As StreamWriter = Nothing
        Try
            Dim textDocument As String = ""
            Dim d_Cant_max, d_Desc_max, d_Tot_max, d_pre_max, d_pro_max As Integer

            '////////variables para el tunning de la impresion de tickets, segun el ancho mediante archivo de configuracion
            Dim tamTotal, tamProd, tamColCantidad, tamColPrecio, tamColTotal, tamColEspaciosPosiblesProdu, tamColDescuentos As Integer
            Dim tituloDocumento As String

            ' prt receives the same sections as the file, in the same order. Most calls pass raw
            ' strings and leave padding to prt, while the file side pads everything itself. A
            ' section added to one side needs a matching call on the other.
            Dim prt As New SPM.ImprimirTicket

            ' A missing IsFacElectronica key returns Nothing, so calling Equals on it throws. That
            ' lands in the outer Catch before any file exists.
            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

                ' These widths make an item row fill the ticket exactly: description 19 + space +
                ' quantity 5 + space + unit price 8 + space + total 9 = 44 = tamTotal. The
                ' variable names do not match the columns they size.
                tamTotal = 44
                tamProd = 55
                tamColCantidad = 19
                tamColPrecio = 5
                tamColTotal = 8
                tamColDescuentos = 9
                ' d_pro_max is the right-aligned label width used in the totals and payment lines.
                ' Label 33 + two spaces + amount 9 gives 44 columns.
                d_pro_max = 33

                'diseño normal de tickets para facelectronica
                Select Case BE.Codigo_Documento
                    ' Codes 025, 002 and 068 get the B prefix, and 024, 001 and 067 get the F
                    ' prefix. For any other code, tituloDocumento stays Nothing and textDocument
                    ' stays empty, yet both are still printed in the number line below.
                    Case "025", "002", "068"
                        tituloDocumento = "Boleta de Venta Electrónica : "
                        textDocument = "B"
                    Case "024", "001", "067"
                        tituloDocumento = "Factura Electrónica : "
                        textDocument = "F"
                End Select

            Else

                ' The narrower layout also sums exactly: 16+1+5+1+8+1+8 = 40 for an item row, and
                ' label 30 + two spaces + amount 8 = 40 for totals.
                tamTotal = 40
                tamProd = 40
                tamColCantidad = 16
                tamColPrecio = 5
                tamColTotal = 8
                tamColDescuentos = 8
                d_pro_max = 30
                tituloDocumento = "Ticket : "

                ' The prefix is the document's abbreviation plus a space. When several rows match,
                ' the last one wins. With no match the prefix stays empty.
                For Each filadoc As DataRow In TBDocumentos.Select("codigo_documento='" & BE.Codigo_Documento & "'")
                    textDocument = filadoc("abreviado") & " "
                Next
            End If

            ' Randomize seeds Rnd from the timer, so the name is the configured path followed by a
            ' fraction such as 0.7055475 and .txt. The path setting must end with a folder
            ' separator, or the fraction is glued to the folder name. The writer opens in append
            ' mode, so a repeated name adds to the old file. Unicode selects UTF-16.
            Randomize()
            Dim imp_aux As String = System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            strm = New StreamWriter(imp_aux, True, System.Text.Encoding.Unicode)


            ' AbreCajon is called only when at least one payment row has code 001. It is called
            ' before any text is sent.
            Dim EFPV() As DataRow = Tabla_FPV.Select("codigo_forma_pagoventa='" & "001" & "'")

            If EFPV.Length > 0 Then
                prt.AbreCajon()
            End If


            ' Each header value is written to the file through Centrar_Impresion at width
            ' tamTotal, then passed unchanged to prt.TextoCentro. A missing setting still produces
            ' a line in both outputs.
            strm.WriteLine(Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("nombre_tienda_pos"), tamTotal))
            prt.TextoCentro(System.Configuration.ConfigurationManager.AppSettings("nombre_tienda_pos"))
            strm.WriteLine(Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("razon_social_pos"), tamTotal))

            prt.TextoCentro(System.Configuration.ConfigurationManager.AppSettings("razon_social_pos"))
            strm.WriteLine(Centrar_Impresion("RUC : " & System.Configuration.ConfigurationManager.AppSettings("ruc_pos"), tamTotal))
            prt.TextoCentro("RUC : " & System.Configuration.ConfigurationManager.AppSettings("ruc_pos"))
            strm.WriteLine(Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("direccion_pos"), tamTotal))
            prt.TextoCentro(System.Configuration.ConfigurationManager.AppSettings("direccion_pos"))
            strm.WriteLine(Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("direccion_pos2"), tamTotal))
            prt.TextoCentro(System.Configuration.ConfigurationManager.AppSettings("direccion_pos2"))
            strm.WriteLine(Centrar_Impresion("TELF. : " & System.Configuration.ConfigurationManager.AppSettings("telefono_pos"), tamTotal))
            prt.TextoCentro("TELF. : " & System.Configuration.ConfigurationManager.AppSettings("telefono_pos"))
            ' A full-width rule: 44 or 40 equals signs, depending on the mode.
            strm.WriteLine(StrDup(tamTotal, "="))
            prt.LineasIgual()

            ' The label is 21 characters. PadLeft(tamTotal - 21) right-aligns the value so it ends
            ' at column 44 (or 40). PadLeft never truncates, so a longer value pushes the line
            ' past the ticket width.
            Dim strcaracteres As String = "Maq.Regist.Nro     : "
            strm.Write(strcaracteres)
            strm.WriteLine(System.Configuration.ConfigurationManager.AppSettings("serie_impresora_pos").PadLeft(tamTotal - strcaracteres.Length))
            prt.TextoExtremos(strcaracteres, System.Configuration.ConfigurationManager.AppSettings("serie_impresora_pos"))

            Dim p_barr As String = String.Empty

            ' With prefix B, Numero_Serie 1 and Numero_Documento 45, the number reads
            ' B001-0000045. Val turns a non-numeric document number into 0.
            strcaracteres = tituloDocumento
            strm.Write(strcaracteres)
            strm.WriteLine((textDocument & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")).PadLeft(tamTotal - strcaracteres.Length))
            prt.TextoExtremos(strcaracteres, textDocument & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000"))
            ' The same formatted number is kept for the barcode printed near the end.
            p_barr = textDocument & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")

            ' This label is 20 characters, so the date fills the remaining 24 (or 20) columns. prt
            ' receives the full BE.Fecha value rather than only the date part.
            strcaracteres = "Fecha              :"
            strm.Write(strcaracteres)
            strm.WriteLine((BE.Fecha.Date & "").PadLeft(tamTotal - strcaracteres.Length))
            prt.TextoExtremos(strcaracteres, BE.Fecha)

            strm.WriteLine(StrDup(tamTotal, "="))
            prt.LineasIgual()
            ' Header cells are padded with the same widths as the item rows. The 16-character "
            ' Descripcion   " gains three leading spaces at width 19 and none at width 16.
            strm.WriteLine("  Descripcion   ".PadLeft(tamColCantidad) & " " & " Cant.".PadLeft(tamColPrecio) & " " & " P.Unit. ".PadLeft(tamColTotal) & " " & " Total  ".PadLeft(tamColDescuentos))

            prt.EncabezadoVenta()

            strm.WriteLine(StrDup(tamTotal, "="))
            prt.LineasIgual()
            Dim total_items As Integer
            ' Each row of Tabla produces a code line, a description line and, when discounted, one
            ' or two discount detail lines in the file, plus one AgregaArticulo call on prt.
            For Each i As DataRow In Tabla.Rows
                Dim p_unit, precio_aux1, precio_aux2 As Decimal
                ' The unit price applies the combined porc_descuento: 10.00 at 15% gives 8.50.
                ' With redondea_igv_pos = S the result is rounded to two decimals, and midpoints
                ' round away from zero instead of to even.
                If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    p_unit = Math.Round(i.Item("precio_unitario") - ((i.Item("porc_descuento") / 100) * i.Item("precio_unitario")), 2, MidpointRounding.AwayFromZero)
                Else
                    p_unit = i.Item("precio_unitario") - ((i.Item("porc_descuento") / 100) * i.Item("precio_unitario"))
                End If

                ' The product code gets a line of its own, padded to full width.
                strm.WriteLine(i.Item("codigo_producto").ToString().PadRight(tamTotal))
                ' Names longer than the description column are cut to its width (19 or 16). The
                ' rest of the row keeps fixed positions, so the columns stay aligned.
                If i.Item("producto").ToString().Length > tamColCantidad Then
                    strm.WriteLine(i.Item("producto").ToString().Substring(0, tamColCantidad).PadRight(tamColCantidad) & " " & Format(i.Item("cantidad"), "n").PadLeft(tamColPrecio) & " " & Format(p_unit, "n").PadLeft(tamColTotal) & " " & Format(p_unit * i.Item("cantidad"), "n").PadLeft(tamColDescuentos))
                    ' total_items is an Integer. Each addition of a fractional quantity is
                    ' converted back to Integer, so fractional quantities are rounded into the
                    ' count.
                    total_items += i.Item("cantidad")
                Else
                    strm.WriteLine(i.Item("producto").ToString().PadRight(tamColCantidad) & " " & Format(i.Item("cantidad"), "n").PadLeft(tamColPrecio) & " " & Format(p_unit, "n").PadLeft(tamColTotal) & " " & Format(p_unit * i.Item("cantidad"), "n").PadLeft(tamColDescuentos))
                    total_items += i.Item("cantidad")
                End If

                ' The detail lines show the two discount steps separately. Discount 1 applies to
                ' the list price, and discount 2 applies to that result. For 100.00 at 10% then
                ' 5%, the lines read 100.00 … 10.00% = 90.00 and 90.00 … 5.00% = 85.50. These
                ' lines go to the file only.
                If i.Item("porc_descuento") > 0 Then
                    precio_aux1 = i.Item("precio_unitario") - (i.Item("precio_unitario") * (i.Item("porc_descuento1") / 100))

                    ' A description of 15 characters or more is cut to 15 so the detail line stays
                    ' short. Shorter ones are printed whole.
                    If i.Item("glosa_descuento1").ToString.Length < 15 Then
                        strm.WriteLine(Format(i.Item("precio_unitario"), "n") & " " & i.Item("glosa_descuento1") & " " & Format(i.Item("porc_descuento1"), "n") & "% = " & Format(precio_aux1, "n").PadLeft(tamColDescuentos))
                    Else
                        strm.WriteLine(Format(i.Item("precio_unitario"), "n") & " " & i.Item("glosa_descuento1").substring(0, 15) & " " & Format(i.Item("porc_descuento1"), "n") & "% = " & Format(precio_aux1, "n").PadLeft(tamColDescuentos))
                    End If

                    If i.Item("porc_descuento2") > 0 Then
                        If i.Item("glosa_descuento2").ToString.Length < 15 Then
                            strm.WriteLine(Format(precio_aux1, "n") & " " & i.Item("glosa_descuento2") & " " & Format(i.Item("porc_descuento2"), "n") & "% = " & Format(precio_aux1 - (precio_aux1 * (i.Item("porc_descuento2") / 100)), "n").PadLeft(tamColDescuentos))
                        Else
                            strm.WriteLine(Format(precio_aux1, "n") & " " & i.Item("glosa_descuento2").substring(0, 15) & " " & Format(i.Item("porc_descuento2"), "n") & "% = " & Format(precio_aux1 - (precio_aux1 * (i.Item("porc_descuento2") / 100)), "n").PadLeft(tamColDescuentos))
                        End If
                    End If
                End If

                ' prt gets the code and full name joined by a space, untruncated, with the price
                ' and line total already formatted as text.
                prt.AgregaArticulo(i.Item("codigo_producto") & " " & i.Item("producto"), i.Item("cantidad"), Format(p_unit, "n"), Format(p_unit * i.Item("cantidad"), "n"))

            Next

            ' When an advance amount exists, gift-card payment rows are listed here as negative
            ' deductions before the totals. The payment loop below then skips them.
            If Imp_Adelantado > 0 Then
                For Each ifpv As DataRow In Tabla_FPV.Rows
                    If ifpv.Item("codigo_forma_pagoventa") = System.Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                        ' The abbreviation is used as the label unless it is just a space followed
                        ' by the currency setting. In that case the longer payment name is printed
                        ' instead. The same rule appears in the payment section.
                        If ifpv.Item("abreviado") <> " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn") Then
                            strm.WriteLine(ifpv("abreviado").ToString.PadLeft(d_pro_max) & " " & "-" & Format(ifpv.Item("importe_total"), "n").PadLeft(tamColDescuentos))
                            prt.TextoIzquierda(ifpv("abreviado").ToString.PadLeft(d_pro_max) & " " & "-" & Format(ifpv.Item("importe_total"), "n").PadLeft(tamColDescuentos))
                        Else
                            strm.WriteLine(ifpv("forma_pagoventa").ToString.PadLeft(d_pro_max) & " " & "-" & Format(ifpv.Item("importe_total"), "n").PadLeft(tamColDescuentos))
                            prt.TextoIzquierda(ifpv("forma_pagoventa").ToString.PadLeft(d_pro_max) & " " & "-" & Format(ifpv.Item("importe_total"), "n").PadLeft(tamColDescuentos))
                        End If
                    End If
                Next
            End If

            ' A short rule of 8 equals signs, right-aligned (36 spaces first at width 44), sitting
            ' over the amount column.
            strm.WriteLine(StrDup(8, "=").PadLeft(tamTotal))
            prt.LineasTotales()
            ' Documents 001 and 067, and the code configured as doc_ticket_factura, get a
            ' subtotal/tax/amount breakdown. All others show only a discounted subtotal when a
            ' discount exists.
            If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Or BE.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_factura") Then
                ' The file subtotal adds the discount back and removes the advance and the exempt
                ' amount. For SubTotal 100, advance 20, discount 5 and exempt 0, it prints 85.00.
                strm.WriteLine(("Sub Total " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(d_pro_max) & "  " & Format(BE.Importe_SubTotal - Imp_Adelantado + BE.Importe_Descuento - BE.Importe_InAfecto, "n").PadLeft(tamColDescuentos))
                prt.AgregaTotales(("SUB TOTAL " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(d_pro_max), (BE.Importe_SubTotal - Imp_Adelantado + BE.Importe_Descuento - BE.Importe_InAfecto))
                ' The file's tax line is computed here as (SubTotal - advance) × Porc_impuesto /
                ' 100, so 100 at 18 prints 18.00. prt instead receives the stored
                ' Importe_Impuesto. The label percentage comes from the igv setting formatted with
                ' no decimals.
                strm.WriteLine(("IGV (" & Format(CDec(System.Configuration.ConfigurationManager.AppSettings("igv")), "f0") & "%) " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(d_pro_max) & "  " & Format((BE.Importe_SubTotal - Imp_Adelantado) * (BE.Porc_impuesto / 100), "n").PadLeft(tamColDescuentos))
                prt.AgregaTotales(("IGV (" & Format(CDec(System.Configuration.ConfigurationManager.AppSettings("igv")), "f0") & "%) " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(d_pro_max), BE.Importe_Impuesto)
                ' The file's amount line adds the discount back to Total - advance. prt's TOTAL
                ' line receives Total - advance without it.
                strm.WriteLine(("Importe " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(d_pro_max) & "  " & Format(BE.Importe_Total - Imp_Adelantado + BE.Importe_Descuento, "n").PadLeft(tamColDescuentos))
                prt.AgregaTotales(("TOTAL " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(d_pro_max), CDbl(BE.Importe_Total - Imp_Adelantado))
                strm.WriteLine(StrDup(8, "=").PadLeft(tamTotal))
                prt.LineasTotales()
                ' After the factura breakdown, the discount is listed separately whenever it is
                ' positive.
                If CDbl(BE.Importe_Descuento) > 0 Then
                    strm.WriteLine(("Descuento " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(d_pro_max) & "  " & Format(BE.Importe_Descuento, "n").PadLeft(tamColDescuentos))
                    prt.AgregaTotales(("DESCUENTO " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(d_pro_max), BE.Importe_Descuento)
                End If
            Else
                ' Non-factura documents print a subtotal that adds back both the discount and the
                ' tax, followed by each global discount row. This block goes to the file only.
                If CDbl(BE.Importe_Descuento) > 0 Then
                    strm.WriteLine(("Sub Total " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(d_pro_max) & "  " & Format(BE.Importe_SubTotal - Imp_Adelantado + BE.Importe_Descuento + BE.Importe_Impuesto, "n").PadLeft(tamColDescuentos))
                    For Each dscto_global As DataRow In tmpTBDsctoGlobal.Rows
                        ' Discount type names of 28 characters or more are cut to 28 so the label
                        ' fits the right-aligned label field.
                        If dscto_global("TipoDescuento").ToString.Length < 28 Then
                            strm.WriteLine((dscto_global("TipoDescuento") & " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(d_pro_max) & "  " & Format(CDec(dscto_global("importe_descuento")), "n").PadLeft(tamColDescuentos))
                        Else
                            strm.WriteLine((dscto_global("TipoDescuento").substring(0, 28) & " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(d_pro_max) & "  " & Format(CDec(dscto_global("importe_descuento")), "n").PadLeft(tamColDescuentos))
                        End If
                    Next
                End If
            End If

            Dim importeTotalEfectivo As Decimal = 0

            For Each ifpv As DataRow In Tabla_FPV.Rows
                If ifpv.Item("codigo_forma_pagoventa") = "000" Then
                    importeTotalEfectivo = importeTotalEfectivo + ifpv("importe_total")
                Else
                    importeTotalEfectivo = importeTotalEfectivo + ifpv("importe_total")
                End If
            Next

            ' Every document ends its totals with the stored Importe_Total, unadjusted by the
            ' advance.
            strm.WriteLine(("Total " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(d_pro_max) & "  " & Format(BE.Importe_Total, "n").PadLeft(tamColDescuentos))
            prt.AgregaTotales(("TOTAL " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(d_pro_max), CDbl(BE.Importe_Total))
            strm.WriteLine(StrDup(8, "=").PadLeft(tamTotal))
            prt.LineasTotales()

            '///// Muestra todas las forma de pago que no sea en efectivo 
            '/////para que se vea solo las formas de pago sin incluir el vuelto
            For Each ifpv As DataRow In Tabla_FPV.Rows
                ' Gift-card rows are printed here only when there is no advance, because with an
                ' advance they were already shown above as deductions.
                If ifpv.Item("codigo_forma_pagoventa") = System.Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                    If Imp_Adelantado = 0 Then
                        If ifpv.Item("abreviado") <> " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn") Then
                            strm.WriteLine(ifpv("abreviado").ToString.PadLeft(d_pro_max) & "  " & Format(ifpv.Item("importe_total"), "n").PadLeft(tamColDescuentos))
                            prt.TextoIzquierda(ifpv("abreviado").ToString.PadLeft(d_pro_max) & "  " & Format(ifpv.Item("importe_total"), "n").PadLeft(tamColDescuentos))
                        Else
                            strm.WriteLine(ifpv("forma_pagoventa").ToString.PadLeft(d_pro_max) & "  " & Format(ifpv.Item("importe_total"), "n").PadLeft(tamColDescuentos))
                            prt.TextoIzquierda(ifpv("forma_pagoventa").ToString.PadLeft(d_pro_max) & "  " & Format(ifpv.Item("importe_total"), "n").PadLeft(tamColDescuentos))
                        End If
                    End If
                Else
                    ' Code 001 paid with currency code 02 shows the entered amount in parentheses
                    ' next to the abbreviation. Its converted total is padded to the narrower
                    ' 8-column width.
                    If ifpv.Item("codigo_forma_pagoventa") = "001" And ifpv.Item("codigo_moneda") = "02" Then
                        strm.WriteLine((ifpv.Item("abreviado") & "(" & Format(ifpv.Item("importe"), "n") & ")").ToString.PadLeft(d_pro_max) & "  " & Format(ifpv.Item("importe_total"), "n").PadLeft(tamColTotal))
                        prt.TextoIzquierda((ifpv.Item("abreviado") & "(" & Format(ifpv.Item("importe"), "n") & ")").ToString.PadLeft(d_pro_max) & "  " & Format(ifpv.Item("importe_total"), "n").PadLeft(tamColTotal))
                    Else
                        ' Code 001 with currency code 01 always uses the abbreviation, with no
                        ' check for the currency-only label.
                        If ifpv.Item("codigo_forma_pagoventa") = "001" And ifpv.Item("codigo_moneda") = "01" Then
                            strm.WriteLine(ifpv("abreviado").ToString.PadLeft(d_pro_max) & "  " & Format(ifpv.Item("importe_total"), "n").PadLeft(tamColDescuentos))
                            prt.TextoIzquierda(ifpv("abreviado").ToString.PadLeft(d_pro_max) & "  " & Format(ifpv.Item("importe_total"), "n").PadLeft(tamColDescuentos))
                        Else
                            '///// si la forma de pago en efectivo en expresado al final se verá como el ingreso con signo negativo al monto que supera 
                            '/////el vuelto, que sirve para el reporte de cuadre de caja 
                            If ifpv.Item("codigo_forma_pagoventa") = "000" Then
                                ' Math.Abs prints a negative amount on a code 000 row as a
                                ' positive number.
                                strm.WriteLine(ifpv("abreviado").ToString.PadLeft(d_pro_max) & "  " & Format(Math.Abs(ifpv.Item("importe_total")), "n").PadLeft(tamColDescuentos))
                                prt.TextoIzquierda(ifpv("abreviado").ToString.PadLeft(d_pro_max) & "  " & Format(Math.Abs(ifpv.Item("importe_total")), "n").PadLeft(tamColDescuentos))
                            Else
                                ' All remaining payment codes follow the label rule: the
                                ' abbreviation, unless it is only a space plus the currency
                                ' setting.
                                If ifpv.Item("abreviado") <> " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn") Then
                                    strm.WriteLine(ifpv("abreviado").ToString.PadLeft(d_pro_max) & "  " & Format(ifpv.Item("importe_total"), "n").PadLeft(tamColDescuentos))
                                    prt.TextoIzquierda(ifpv("abreviado").ToString.PadLeft(d_pro_max) & "  " & Format(ifpv.Item("importe_total"), "n").PadLeft(tamColDescuentos))
                                Else
                                    strm.WriteLine(ifpv("forma_pagoventa").ToString.PadLeft(d_pro_max) & "  " & Format(ifpv.Item("importe_total"), "n").PadLeft(tamColDescuentos))
                                    prt.TextoIzquierda(ifpv("forma_pagoventa").ToString.PadLeft(d_pro_max) & "  " & Format(ifpv.Item("importe_total"), "n").PadLeft(tamColDescuentos))
                                End If
                            End If
                        End If
                    End If
                End If
            Next
            ' The file gets a full-width line of spaces, while prt receives a rule of equals signs
            ' at this point.
            strm.WriteLine(StrDup(tamTotal, " "))
            prt.LineasIgual()
            ' Client names are cut to 31 characters, so "Cliente: " (9) plus the name stays within
            ' 40 columns.
            If Aux_Desc.Length > 31 Then
                strm.WriteLine(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(tamTotal))
                prt.TextoIzquierda(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(tamTotal))
            Else
                strm.WriteLine(("Cliente: " & Aux_Desc).PadRight(tamTotal))
                prt.TextoIzquierda(("Cliente: " & Aux_Desc).PadRight(tamTotal))
            End If

            ' RUC is printed for 001, 067 and the configured factura code. DNI is printed for 002,
            ' 068 and the configured boleta code, but only above a threshold. Any other code
            ' prints no identity line.
            If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Then
                strm.WriteLine(("    RUC: " & Aux_Identidad).PadRight(tamTotal))
                prt.TextoIzquierda(("    RUC: " & Aux_Identidad).PadRight(tamTotal))
            Else
                If BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068" Then
                    ' Both sides go through CDbl, so S_Total and the threshold setting must be
                    ' numeric strings in the current culture. A missing or non-numeric setting
                    ' throws into the outer Catch.
                    If CDbl(S_Total) > CDbl(System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos")) Then
                        strm.WriteLine(("    DNI: " & Aux_Identidad).PadRight(tamTotal))
                        prt.TextoIzquierda(("    DNI: " & Aux_Identidad).PadRight(tamTotal))
                    End If
                Else
                    If BE.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_factura") Then
                        strm.WriteLine(("    RUC: " & Aux_Identidad).PadRight(tamTotal))
                        prt.TextoIzquierda(("    RUC: " & Aux_Identidad).PadRight(tamTotal))
                    Else
                        If BE.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                            If CDbl(S_Total) > CDbl(System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos")) Then
                                strm.WriteLine(("    DNI: " & Aux_Identidad).PadRight(tamTotal))
                                prt.TextoIzquierda(("    DNI: " & Aux_Identidad).PadRight(tamTotal))
                            End If
                        End If
                    End If

                End If
            End If
            strm.WriteLine(StrDup(tamTotal, " "))

            Dim credencial As String = CredencialSistema.ToString

            ' The loyalty block needs flag_pago_puntos = S and a positive idtarjeta. When
            ' rgPagaCon is visible, it also needs the option P to be selected. When hidden, that
            ' check is skipped.
            If System.Configuration.ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then
                If rgPagaCon.Visible Then
                    If rgPagaCon.EditValue = "P" Then

                        Dim nomtarjeta As String = BEParametrosPuntos.nombre_tarjeta

                        ' With no card (idtarjeta of 0 or less), nothing about points is printed.
                        If idtarjeta > 0 Then
                            strm.WriteLine(Centrar_Impresion(nomtarjeta, tamTotal))
                            prt.TextoCentro(nomtarjeta)

                            ' StrDup with a string argument repeats only its first character, so
                            ' this still produces tamTotal equals signs.
                            strm.WriteLine(StrDup(tamTotal, "========================================"))
                            prt.LineasIgual()

                            strm.WriteLine(StrDup(tamTotal, " "))

                            strm.WriteLine(Centrar_Impresion("PUNTOS APLICADOS EN EL DSCTO:" & puntos_consumidos, tamTotal))
                            prt.TextoCentro("PUNTOS APLICADOS EN EL DSCTO:" & puntos_consumidos)

                            ' Points earned are Importe_Total × porcentaje_puntos with two
                            ' decimals. For example, 150.00 × 0.01 prints GANO 1.50 PUNTOS.
                            strm.WriteLine(Centrar_Impresion("GANO " & Format((BE.Importe_Total * porcentaje_puntos), "0.00") & " PUNTOS " & nomtarjeta & " POR SU COMPRA", tamTotal))
                            prt.TextoCentro("GANO " & Format((BE.Importe_Total * porcentaje_puntos), "0.00") & " PUNTOS " & nomtarjeta & " POR SU COMPRA")
                            strm.WriteLine(StrDup(tamTotal, " "))
                            strm.WriteLine(StrDup(tamTotal, "========================================"))
                            prt.LineasIgual()
                        End If
                    End If
                Else
                    ' Same output as the visible branch, without checking the selected option.
                    Dim nomtarjeta As String = BEParametrosPuntos.nombre_tarjeta

                    If idtarjeta > 0 Then
                        strm.WriteLine(Centrar_Impresion(nomtarjeta, tamTotal))
                        prt.TextoCentro(nomtarjeta)

                        strm.WriteLine(StrDup(tamTotal, "========================================"))
                        prt.LineasIgual()

                        strm.WriteLine(StrDup(tamTotal, " "))
                        strm.WriteLine(Centrar_Impresion("PUNTOS APLICADOS EN EL DSCTO:" & puntos_consumidos, tamTotal))
                        prt.TextoCentro("PUNTOS APLICADOS EN EL DSCTO:" & puntos_consumidos)

                        strm.WriteLine(Centrar_Impresion("GANO " & Format((BE.Importe_Total * porcentaje_puntos), "0.00") & " PUNTOS " & nomtarjeta & " POR SU COMPRA", tamTotal))
                        prt.TextoCentro("GANO " & Format((BE.Importe_Total * porcentaje_puntos), "0.00") & " PUNTOS " & nomtarjeta & " POR SU COMPRA")
                        strm.WriteLine(StrDup(tamTotal, " "))
                        strm.WriteLine(StrDup(tamTotal, "========================================"))
                        prt.LineasIgual()
                    End If
                End If
            End If

            ' The voucher block runs whenever numero_vales is configured. It also overwrites the
            ' numero_vales field with that setting before splitting it.
            If System.Configuration.ConfigurationManager.AppSettings("numero_vales") <> "" Then
                numero_vales = System.Configuration.ConfigurationManager.AppSettings("numero_vales")

                strm.WriteLine(StrDup(tamTotal, " "))

                strm.WriteLine(StrDup(tamTotal, "========================================"))
                prt.LineasIgual()

                strm.WriteLine(Centrar_Impresion("USTED GANO " & BEVale.cantidad_vales & " VALE(S) DE CONSUMO", tamTotal))
                prt.TextoCentro("USTED GANO " & BEVale.cantidad_vales & " VALE(S) DE CONSUMO")

                strm.WriteLine(StrDup(tamTotal, "========================================"))
                prt.LineasIgual()


                ' Vouchers are comma-separated. In VB, an empty string equals Nothing, so empty
                ' pieces from doubled or trailing commas are skipped.
                Dim arrVales() As String = numero_vales.Split(",")
                For Each nrVale As String In arrVales
                    If nrVale <> Nothing Then
                        ' Each voucher number is zero-padded to five digits, so "12" becomes
                        ' VALE:00012. It is followed by importe_vale with two decimals and
                        ' fecha_caducidad in dd/MM/yyyy form.
                        Dim cadenaimp As String = "VALE:" & Format(Val(nrVale), "00000") & " S/  " & Format(importe_vale, "0.00") & " VENCE:" & Format(fecha_caducidad, "dd/MM/yyyy")
                        strm.WriteLine(cadenaimp.PadRight(tamTotal))
                        prt.TextoIzquierda(cadenaimp)
                    End If
                Next
                strm.WriteLine(StrDup(tamTotal, "========================================"))
                prt.LineasIgual()
                'resticcion
                strm.WriteLine(StrDup(tamTotal, " "))
                strm.WriteLine(Centrar_Impresion("RESTRICCIONES", tamTotal))
                prt.TextoCentro("RESTRICCIONES")
                strm.WriteLine(StrDup(tamTotal, "========================================"))
                prt.LineasIgual()
                ' Restrictions are read from the first row of TBValesAutomaticos. An empty table
                ' throws here, which aborts the rest of the ticket through the outer Catch. Each
                ' |-separated piece becomes one centered line.
                Dim restriccion As String = TBValesAutomaticos.Rows(0)("restricciones")
                Dim arrResticcion() As String = restriccion.Split("|")
                For i As Integer = 0 To arrResticcion.Length - 1
                    strm.WriteLine(Centrar_Impresion(arrResticcion(i), tamTotal))
                    prt.TextoCentro(arrResticcion(i))
                Next

                strm.WriteLine(StrDup(tamTotal, "========================================"))
                prt.LineasIgual()

                ' These ten blank lines are written to the file only. prt gets no matching calls.
                strm.WriteLine(StrDup(tamTotal, " "))
                strm.WriteLine(StrDup(tamTotal, " "))
                strm.WriteLine(StrDup(tamTotal, " "))
                strm.WriteLine(StrDup(tamTotal, " "))
                strm.WriteLine(StrDup(tamTotal, " "))
                strm.WriteLine(StrDup(tamTotal, " "))
                strm.WriteLine(StrDup(tamTotal, " "))
                strm.WriteLine(StrDup(tamTotal, " "))
                strm.WriteLine(StrDup(tamTotal, " "))
                strm.WriteLine(StrDup(tamTotal, " "))

            End If

            strm.WriteLine(StrDup(tamTotal, " "))

            ' The date comes from the sale, but the time is the clock at printing, as in
            ' "9:05".
            strm.WriteLine(("Usuario: " & System.Configuration.ConfigurationManager.AppSettings("usuario_id")).PadRight(22) & (BE.Fecha.Date & " " & Format(Now, "H:mm")).PadLeft(tamColCantidad))
            ' prt receives the user label and the date/time as separate ends of the line. The file
            ' pads the label to 22 and right-aligns the time in the description width.
            prt.TextoExtremos("Usuario: " & System.Configuration.ConfigurationManager.AppSettings("usuario_id"), BE.Fecha.Date & " " & Format(Now, "H:mm"))
            ' The seller line appears only when Vend_Codigo is positive.
            If Vend_Codigo > 0 Then
                strm.WriteLine(("Vendedor: " & Vend_Desc).PadRight(tamTotal))
                prt.TextoIzquierda(("Vendedor: " & Vend_Desc).PadRight(tamTotal))
            End If
            strm.WriteLine(StrDup(tamTotal, "="))
            prt.LineasIgual()
            ' The count is the rounded sum of item quantities, not the number of rows.
            strm.WriteLine(Centrar_Impresion("DOCUMENTO CONTIENE " & total_items & " ARTICULO(S)", tamTotal))
            prt.TextoCentro("DOCUMENTO CONTIENE " & total_items & " ARTICULO(S)")
            strm.WriteLine(StrDup(tamTotal, "="))
            prt.LineasIgual()

            'promocion cruzada //titulo y condiciones agregado

            If nroPromocionesCruzadas > 0 Then
                ' The promotion section runs only when nroPromocionesCruzadas is positive. Its
                ' title and conditions come from the first row of TBPromocionesCruzadas, and an
                ' empty table throws. Each |-separated piece is centered on its own line.
                strm.WriteLine("")
                strm.WriteLine("")
                strm.WriteLine(StrDup(tamTotal, "="))
                prt.LineasIgual()
                Dim titulo As String = TBPromocionesCruzadas.Rows(0)("titulo")
                Dim arrTitulo() As String = titulo.Split("|")
                For i As Integer = 0 To arrTitulo.Length - 1
                    strm.WriteLine(Centrar_Impresion(arrTitulo(i), tamTotal))
                    prt.TextoCentro(arrTitulo(i))
                Next
                strm.WriteLine(StrDup(tamTotal, "="))
                prt.LineasIgual()

                Dim cadena As String = TBPromocionesCruzadas.Rows(0)("condiciones")
                Dim arrCadena() As String = cadena.Split("|")
                For i As Integer = 0 To arrCadena.Length - 1
                    strm.WriteLine(Centrar_Impresion(arrCadena(i), tamTotal))
                    prt.TextoCentro(arrCadena(i))
                Next

                '//cliente
                strm.WriteLine("")
                ' The customer and identity lines are repeated under the promotion with exactly
                ' the same truncation and document-code rules as above.
                If Aux_Desc.Length > 31 Then
                    strm.WriteLine(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(tamTotal))
                    prt.TextoIzquierda(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(tamTotal))
                Else
                    strm.WriteLine(("Cliente: " & Aux_Desc).PadRight(tamTotal))
                    prt.TextoIzquierda(("Cliente: " & Aux_Desc).PadRight(tamTotal))
                End If
                If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Then
                    strm.WriteLine(("    RUC: " & Aux_Identidad).PadRight(tamTotal))
                    prt.TextoIzquierda(("    RUC: " & Aux_Identidad).PadRight(tamTotal))
                Else
                    If BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068" Then
                        If CDbl(S_Total) > CDbl(System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos")) Then
                            strm.WriteLine(("    DNI: " & Aux_Identidad).PadRight(tamTotal))
                            prt.TextoIzquierda(("    DNI: " & Aux_Identidad).PadRight(tamTotal))
                        End If
                    Else
                        If BE.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_factura") Then
                            strm.WriteLine(("    RUC: " & Aux_Identidad).PadRight(tamTotal))
                            prt.TextoIzquierda(("    RUC: " & Aux_Identidad).PadRight(tamTotal))
                        Else
                            If BE.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                                If CDbl(S_Total) > CDbl(System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos")) Then
                                    strm.WriteLine(("    DNI: " & Aux_Identidad).PadRight(tamTotal))
                                    prt.TextoIzquierda(("    DNI: " & Aux_Identidad).PadRight(tamTotal))
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            strm.WriteLine(StrDup(tamTotal, "="))
            prt.LineasIgual()

            '////////////Observaciones a los documentos generados
            Dim observaciones As String = ""
            ' The comment of the last TBDocumentos row matching the document code is used. With no
            ' match it stays empty.
            For Each fil As DataRow In TBDocumentos.Select("codigo_documento='" & BE.Codigo_Documento & "'")
                observaciones = fil("comentario")
            Next
            ' The observacion_documentos setting replaces the text only when the document already
            ' has a comment. With no comment, the setting is ignored.
            If observaciones <> "" Then
                If System.Configuration.ConfigurationManager.AppSettings("observacion_documentos") <> "" Then
                    observaciones = System.Configuration.ConfigurationManager.AppSettings("observacion_documentos")
                End If
                ' Up to three |-separated pieces are printed, one centered line each. Pieces after
                ' the third are dropped, so "a|b|c|d" prints a, b and c.
                Dim obs() As String = observaciones.Split("|")
                If obs.Length > 2 Then
                    strm.WriteLine(Centrar_Impresion(obs(0), tamTotal))
                    prt.TextoCentro(obs(0))
                    strm.WriteLine(Centrar_Impresion(obs(1), tamTotal))
                    prt.TextoCentro(obs(1))
                    strm.WriteLine(Centrar_Impresion(obs(2), tamTotal))
                    prt.TextoCentro(obs(2))
                ElseIf obs.Length = 2 Then
                    strm.WriteLine(Centrar_Impresion(obs(0), tamTotal))
                    prt.TextoCentro(obs(0))
                    strm.WriteLine(Centrar_Impresion(obs(1), tamTotal))
                    prt.TextoCentro(obs(1))
                ElseIf obs.Length = 1 Then
                    strm.WriteLine(Centrar_Impresion(obs(0), tamTotal))
                    prt.TextoCentro(obs(0))
                ElseIf obs.Length = 0 Then
                    strm.WriteLine(Centrar_Impresion(obs(0), tamTotal))
                    prt.TextoCentro(obs(0))
                End If
            End If

            ' The file and prt get different footer wording. The file has two centered lines with
            ' the RISunat resolution and the URLSunat address. prt gets a longer text followed by
            ' a customer notice.
            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                strm.WriteLine(StrDup(tamTotal, " "))
                strm.WriteLine(StrDup(tamTotal, "="))
                prt.LineasIgual()
                strm.WriteLine(Centrar_Impresion("Autorizado a ser emisor electrónico mediante R.I. SUNAT Nº " & System.Configuration.ConfigurationManager.AppSettings("RISunat"), tamTotal))
                strm.WriteLine(Centrar_Impresion("Representación Impresa de la Factura Electrónica, consulte en " + System.Configuration.ConfigurationManager.AppSettings("URLSunat"), tamTotal))
                strm.WriteLine(StrDup(tamTotal, "="))
                prt.TextoIzquierda("Autorizado Mediante")
                prt.TextoIzquierda("Resolución Nro : " & System.Configuration.ConfigurationManager.AppSettings("RISunat") & "/SUNAT")
                prt.TextoIzquierda("Representación Impresa del comprobante de venta Electrónica, para consultar el documento ingrese a : ")
                prt.TextoCentro(System.Configuration.ConfigurationManager.AppSettings("URLSunat"))
                prt.AgregarEspacioEnBlanco()
                prt.TextoIzquierda("Estimado Cliente ")
                prt.TextoIzquierda("Conserve su comprobante,")
                prt.TextoIzquierda("es indispensable presentarlo")
                prt.TextoIzquierda("para solicitar cambios o")
                prt.TextoIzquierda("devoluciones")
                prt.LineasIgual()
            End If

            ' The barcode call has its own handler, so a failure shows an alert but the file is
            ' still finished, closed and sent to print.
            Try

                prt.PrintCodigoBarra(p_barr, Conexion)

            Catch ex As Exception
                AlertControl1.Show(Me, "Error", ex.Message)
            End Try

            ' These are printer control sequences starting with the escape character. They are
            ' written last, so they act after all the text.
            strm.WriteLine(ChrW(27) + "d" + ChrW(8))
            strm.WriteLine(ChrW(27) + "i")
            ' The file is closed before the print command runs, so the command reads complete,
            ' flushed content.
            strm.Close()

            If Imprimir Then
                ' Runs the Windows print command with /d: naming the configured port and the
                ' quoted file path, in a hidden window.
                Call Shell("print" & " " & "/d:" & System.Configuration.ConfigurationManager.AppSettings("puerto_impresion_pos") & " " & Chr(34) & (imp_aux) & Chr(34), AppWinStyle.Hide)
                ' Shell returns without waiting, and this pause blocks the calling thread for
                ' three seconds while the print command runs.
                Threading.Thread.Sleep(3000)
            End If
        Catch ex As Exception
            ' The stream may still be Nothing if the failure happened before the file was opened.
            ' Anything already sent to prt is not undone.
            If strm IsNot Nothing Then
                strm.Close()
            End If
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
