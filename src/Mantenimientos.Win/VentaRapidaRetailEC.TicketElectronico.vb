' Builds a sale receipt two ways at once: as a Unicode text file laid out in fixed-width columns,
' and as calls on an SPM.ImprimirTicket instance that mirror most of those lines. All data comes
' from form-level state: BE for the header and totals, Tabla for the items, Tabla_FPV for the
' payments, and further tables and fields for discounts, points, vouchers and cross promotions.
' The IsFacElectronica setting picks a 44- or 40-column layout and the document label, and
' document codes then decide which totals and identity lines appear. The file is closed before the
' optional Windows print command runs, and any failure outside the barcode step is reported
' through AlertControl1.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports System.Threading


Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' NroDoc is not read here; the printed number is rebuilt from BE.Numero_Serie and
    ''' BE.Numero_Documento. When Imprimir is False the file is still written and every Ticket call
    ''' is still made, and only the print command is skipped.
    ''' </summary>
    Public Sub Imprimir_Ticket_Electronico(ByVal NroDoc As String, ByVal Imprimir As Boolean)
        ' Declared outside the Try so the Catch can close a writer that was opened before the
        ' failure.
        Dim Escritor As StreamWriter = Nothing
        Try


            Dim TipoComp As String = ""
            Dim moneda As String
            ' Total characters per line. Every separator, centred line and right-aligned value is
            ' sized from it.
            Dim separacion_impresion As Integer
            Dim posicion2 As Integer
            ' posicion3 to posicion6 are the item table columns: name, quantity, unit price and
            ' line total. With the single spaces between them they add up to the full width,
            ' 19+1+5+1+8+1+9 = 44 or 16+1+5+1+8+1+8 = 40.
            Dim posicion3 As Integer
            Dim posicion4 As Integer
            Dim posicion5 As Integer
            Dim posicion6 As Integer
            ' posicion7 is the label width for the totals and payment lines. Label, two spaces and
            ' a posicion6 amount fill a line: 33+2+9 = 44, or 30+2+8 = 40.
            Dim posicion7 As Integer
            Dim Ticket As New SPM.ImprimirTicket


            ' The setting must be present. Equals is called on the value read, so a missing key
            ' throws and control goes to the outer Catch. The same test is repeated for the footer
            ' near the end.
            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                separacion_impresion = 44
                posicion2 = 55
                posicion3 = 19
                posicion4 = 5
                posicion5 = 8
                posicion6 = 9
                posicion7 = 33
                ' Only these six codes set a label and a one-letter prefix. For example, code
                ' "002" gives "B", which starts the printed number such as "B001-0000123".
                Select Case BE.Codigo_Documento
                    Case "025", "002", "068"
                        moneda = "Boleta de Venta Electrónica : "
                        TipoComp = "B"
                    Case "024", "001", "067"
                        moneda = "Factura Electrónica : "
                        TipoComp = "F"
                End Select
            Else
                separacion_impresion = 40
                posicion2 = 40
                posicion3 = 16
                posicion4 = 5
                posicion5 = 8
                posicion6 = 8
                posicion7 = 30
                moneda = "Ticket : "
                ' Outside electronic mode the prefix is the document type's "abreviado" plus a
                ' space, taken from TBDocumentos. If several rows match, the last one wins. If
                ' none matches, TipoComp stays empty.
                For Each Fila As DataRow In TBDocumentos.Select("codigo_documento='" + BE.Codigo_Documento + "'")
                    TipoComp = Fila.Item("abreviado") & " "
                Next
            End If


            ' Seeds Rnd from the system timer, so each call produces a different value for the
            ' file name below.
            Randomize()

            ' The file name is the ruta_impresion_pos setting followed directly by the Rnd value
            ' and ".txt", so the setting needs its own trailing separator. The writer is opened in
            ' append mode: if a file of that name already exists, its contents are kept and the
            ' ticket is written after them.
            Dim rutaticket As String = System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos") + CStr(Rnd()) + ".txt"
            Escritor = New StreamWriter(rutaticket, True, System.Text.Encoding.Unicode)


            ' The drawer opens when at least one payment row has code "001", whatever its
            ' currency.
            If Tabla_FPV.Select("codigo_forma_pagoventa='001'").Length > 0 Then
                Ticket.AbreCajon()
            End If

            ' Each header line goes to the file centred to the column width, and the same text
            ' goes to Ticket.TextoCentro, which takes no width. The two outputs are kept in step
            ' line by line throughout.
            Escritor.WriteLine(Definiciones.Centrar_Impresion(Configuration.ConfigurationManager.AppSettings("nombre_tienda_pos"), separacion_impresion))
            Ticket.TextoCentro(System.Configuration.ConfigurationManager.AppSettings("nombre_tienda_pos"))
            Escritor.WriteLine(Definiciones.Centrar_Impresion(Configuration.ConfigurationManager.AppSettings("razon_social_pos"), separacion_impresion))
            Ticket.TextoCentro(System.Configuration.ConfigurationManager.AppSettings("razon_social_pos"))
            Escritor.WriteLine(Definiciones.Centrar_Impresion("RUC : " & Configuration.ConfigurationManager.AppSettings("ruc_pos"), separacion_impresion))
            Ticket.TextoCentro("RUC : " & System.Configuration.ConfigurationManager.AppSettings("ruc_pos"))
            Escritor.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("direccion_pos"), separacion_impresion))
            Ticket.TextoCentro(System.Configuration.ConfigurationManager.AppSettings("direccion_pos"))
            Escritor.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("direccion_pos2"), separacion_impresion))
            Ticket.TextoCentro(System.Configuration.ConfigurationManager.AppSettings("direccion_pos2"))
            Escritor.WriteLine(Definiciones.Centrar_Impresion("TELF. : " & System.Configuration.ConfigurationManager.AppSettings("telefono_pos"), separacion_impresion))
            Ticket.TextoCentro("TELF. : " & System.Configuration.ConfigurationManager.AppSettings("telefono_pos"))


            Escritor.WriteLine(StrDup(separacion_impresion, "="))
            Ticket.LineasIgual()


            Dim msg_aux = "Maq.Regist.Nro     : "
            Escritor.Write(msg_aux)
            ' PadLeft right-aligns the value so that label plus value fill the line. The label is
            ' 21 characters, so the serial is padded to 23 at a width of 44. A longer value is not
            ' cut and overruns the line.
            Escritor.WriteLine(System.Configuration.ConfigurationManager.AppSettings("serie_impresora_pos").PadLeft(separacion_impresion - msg_aux.Length))
            Ticket.TextoExtremos(msg_aux, System.Configuration.ConfigurationManager.AppSettings("serie_impresora_pos"))


            Dim auxnrodoc As String = String.Empty
            msg_aux = moneda
            Escritor.Write(msg_aux)
            ' Val then "0000000" zero-fills the document number and "000" zero-fills the series.
            ' Series 1 with number "123" and prefix "B" gives "B001-0000123".
            Escritor.WriteLine((TipoComp & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")).PadLeft(separacion_impresion - msg_aux.Length))
            Ticket.TextoExtremos(msg_aux, TipoComp & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000"))
            ' The same string is kept for the barcode printed at the end.
            auxnrodoc = TipoComp & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")


            msg_aux = "Fecha              :"
            Escritor.Write(msg_aux)
            ' Only the date part of BE.Fecha is converted, so no time appears here. Ticket
            ' receives BE.Fecha itself.
            Escritor.WriteLine(String.Concat(CStr(BE.Fecha.Date), "").PadLeft(separacion_impresion - msg_aux.Length))
            Ticket.TextoExtremos(msg_aux, BE.Fecha)


            Escritor.WriteLine(StrDup(separacion_impresion, "="))
            Ticket.LineasIgual()

            ' Column headings are padded to each column's width. None of them is cut.
            Escritor.WriteLine("  Descripcion   ".PadLeft(posicion3) + " " + " Cant.".PadLeft(posicion4) + " " + " P.Unit. ".PadLeft(posicion5) + " " + " Total  ".PadLeft(posicion6))

            Ticket.EncabezadoVenta()
            Escritor.WriteLine(StrDup(separacion_impresion, "="))
            Ticket.LineasIgual()

            Dim Precio_Sin_Igv As Decimal
            Dim Precio_Desc As Decimal
            Dim contador As Integer
            ' Each item writes up to four lines to the file: its code, a row with name, quantity,
            ' unit price and total, and up to two discount detail lines. Ticket gets a single
            ' AgregaArticulo call per item.
            For Each DR As DataRow In Tabla.Rows
                ' Unit price net of porc_descuento. With "S" it is rounded to cents, away from
                ' zero: 2.45 less 10% is 2.205, which becomes 2.21 rather than the 2.20 of
                ' banker's rounding. Otherwise the exact value is kept, the printed prices rely
                ' only on the display rounding of the "n" format, and the line total multiplies
                ' the unrounded price.
                If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    Precio_Sin_Igv = Math.Round((DR.Item("precio_unitario") - DR.Item("porc_descuento") / 100 * DR.Item("precio_unitario")), 2, MidpointRounding.AwayFromZero)
                Else
                    Precio_Sin_Igv = (DR.Item("precio_unitario") - DR.Item("porc_descuento") / 100 * DR.Item("precio_unitario"))
                End If
                Escritor.WriteLine(DR("codigo_producto").ToString.PadRight(separacion_impresion))
                ' Names longer than the name column are cut to posicion3 characters, 19 or 16, so
                ' the number columns keep their position. Both branches add the quantity to
                ' contador, which later feeds the "DOCUMENTO CONTIENE" line.
                If DR("producto").ToString.Length > posicion3 Then
                    Escritor.WriteLine(DR("producto").ToString.Substring(0, posicion3).PadRight(posicion3) + " " + Format((DR.Item("cantidad")), "n").PadLeft(posicion4) + " " + Format(Precio_Sin_Igv, "n").PadLeft(posicion5) + " " + Format(Precio_Sin_Igv * DR.Item("cantidad"), "n").PadLeft(posicion6))
                    contador += DR.Item("cantidad")
                Else
                    Escritor.WriteLine(DR("producto").ToString.PadRight(posicion3) + " " + Format((DR.Item("cantidad")), "n").PadLeft(posicion4) + " " + Format(Precio_Sin_Igv, "n").PadLeft(posicion5) + " " + Format(Precio_Sin_Igv * DR.Item("cantidad"), "n").PadLeft(posicion6))
                    contador += DR.Item("cantidad")
                End If

                ' Entered only when porc_descuento is above zero, but the detail lines use
                ' porc_descuento1 and porc_descuento2. These lines go to the file only.
                If DR.Item("porc_descuento") > 0 Then
                    ' First step: 20.00 with porc_descuento1 = 10 gives 18.00.
                    Precio_Desc = DR.Item("precio_unitario") - (DR.Item("precio_unitario") * (DR.Item("porc_descuento1") / 100))
                    ' Labels of 15 characters or more are cut to their first 15 so the line keeps
                    ' a predictable length.
                    If DR.Item("glosa_descuento1").ToString.Length < 15 Then
                        Escritor.WriteLine(Format(DR.Item("precio_unitario"), "n") + " " & DR.Item("glosa_descuento1") & " " & Format(DR.Item("porc_descuento1"), "n") & "% = " & Format(Precio_Desc, "n").PadLeft(posicion6))
                    Else
                        Escritor.WriteLine(Format(DR.Item("precio_unitario"), "n") + " " & DR.Item("glosa_descuento1").substring(0, 15) & " " & Format(DR.Item("porc_descuento1"), "n") & "% = " & Format(Precio_Desc, "n").PadLeft(posicion6))
                    End If

                    ' The second discount is applied to the already reduced price, in cascade:
                    ' 18.00 less 5% prints 17.10, not 17.00.
                    If DR.Item("porc_descuento2") > 0 Then
                        If DR.Item("glosa_descuento2").ToString.Length < 15 Then
                            Escritor.WriteLine(Format(Precio_Desc, "n") + " " & DR.Item("glosa_descuento2") & " " & Format(DR.Item("porc_descuento2"), "n") & "% = " & Format(Precio_Desc - (Precio_Desc * (DR.Item("porc_descuento2") / 100)), "n").PadLeft(posicion6))
                        Else
                            Escritor.WriteLine(Format(Precio_Desc, "n") + " " & DR.Item("glosa_descuento2").substring(0, 15) & " " & Format(DR.Item("porc_descuento2"), "n") & "% = " & Format(Precio_Desc - (Precio_Desc * (DR.Item("porc_descuento2") / 100)), "n").PadLeft(posicion6))
                        End If
                    End If

                End If
                ' Code and name are joined into one string and passed uncut. Prices are passed
                ' already formatted as text.
                Ticket.AgregaArticulo(DR.Item("codigo_producto") & " " & DR.Item("producto"), DR.Item("cantidad"), Format(Precio_Sin_Igv, "n"), Format(Precio_Sin_Igv * DR.Item("cantidad"), "n"))

            Next

            ' When an advance amount exists, gift card payments are listed here as negative lines
            ' above the totals. In that case the payment loop further down skips them.
            If Imp_Adelantado > 0 Then
                For Each DR As DataRow In Tabla_FPV.Rows
                    If DR.Item("codigo_forma_pagoventa") = System.Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                        ' An "abreviado" that is exactly a space followed by the moneda_mn setting
                        ' is replaced by the longer forma_pagoventa name. The same rule is used in
                        ' every payment listing below.
                        If DR.Item("abreviado") <> " " + System.Configuration.ConfigurationManager.AppSettings("moneda_mn") Then
                            Escritor.WriteLine(DR.Item("abreviado").ToString.PadLeft(posicion7) + " " + "-" + Format(DR.Item("importe_total"), "n").PadLeft(posicion6))
                            Ticket.TextoIzquierda(DR.Item("abreviado").ToString.PadLeft(posicion7) + " " + "-" + Format(DR.Item("importe_total"), "n").PadLeft(posicion6))
                        Else
                            Escritor.WriteLine(DR.Item("forma_pagoventa").ToString.PadLeft(posicion7) + " " + "-" + Format(DR.Item("importe_total"), "n").PadLeft(posicion6))
                            Ticket.TextoIzquierda(DR.Item("forma_pagoventa").ToString.PadLeft(posicion7) + " " + "-" + Format(DR.Item("importe_total"), "n").PadLeft(posicion6))
                        End If

                    End If

                Next
            End If

            ' Eight "=" right-aligned into the amount column, underlining the amounts that follow.
            Escritor.WriteLine(StrDup(8, "=").PadLeft(separacion_impresion))
            Ticket.LineasTotales()
            ' Factura-type documents get a subtotal, IGV and total breakdown. Both SUB TOTALs add
            ' Importe_Descuento back in. The file's "Importe" includes the discount, while the
            ' printer's TOTAL does not.
            If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Or BE.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_factura") Then
                ' Every amount on this line and the two below is reduced by Imp_Adelantado first.
                Escritor.WriteLine(("Sub Total " + System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(posicion7) + "  " + Format(BE.Importe_SubTotal - Imp_Adelantado + BE.Importe_Descuento, "n").PadLeft(posicion6))
                Ticket.AgregaTotales(("SUB TOTAL " + System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(posicion7), CDbl(((BE.Importe_SubTotal - Imp_Adelantado) + BE.Importe_Descuento)))
                ' The file computes IGV itself as (SubTotal − Imp_Adelantado) × Porc_impuesto /
                ' 100, so 100.00 at 18 gives 18.00. Ticket receives BE.Importe_Impuesto as stored.
                ' The percentage in the label comes from the "igv" setting with "f0" (18 prints
                ' "18"), not from BE.Porc_impuesto.
                Escritor.WriteLine(("IGV (" + Format(CDec(System.Configuration.ConfigurationManager.AppSettings("igv")), "f0") + "%) " + System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(posicion7) + "  " + Format((BE.Importe_SubTotal - Imp_Adelantado) * (BE.Porc_impuesto / 100), "n").PadLeft(posicion6))
                Ticket.AgregaTotales(("IGV (" + Format(CDec(System.Configuration.ConfigurationManager.AppSettings("igv")), "f0") + "%) " + System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(posicion7), BE.Importe_Impuesto)
                Escritor.WriteLine(("Importe " + System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(posicion7) + "  " + Format((BE.Importe_Total - Imp_Adelantado) + BE.Importe_Descuento, "n").PadLeft(posicion6))
                ' For these document types Ticket receives a TOTAL here net of Imp_Adelantado, and
                ' another TOTAL below with the full BE.Importe_Total.
                Ticket.AgregaTotales(("TOTAL " + System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(posicion7), CDbl(((BE.Importe_Total - Imp_Adelantado))))
                Escritor.WriteLine(StrDup(8, "=").PadLeft(separacion_impresion))
                Ticket.LineasTotales()
                ' The discount line is printed after the underline, so it reads as information
                ' beneath the total.
                If CDbl(BE.Importe_Descuento) > 0 Then
                    Escritor.WriteLine(("Descuento " + System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(posicion7) + "  " + Format(BE.Importe_Descuento, "n").PadLeft(posicion6))
                    Ticket.AgregaTotales(("DESCUENTO " + System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(posicion7), CDbl(BE.Importe_Descuento))
                End If
            Else
                ' Other document types show a subtotal only when there is a discount. That
                ' subtotal adds tax and discount back: 84.75 + 15.25 + 10.00 with no advance
                ' prints 110.00. This branch and its discount rows go to the file only.
                If CDbl(BE.Importe_Descuento) > 0 Then
                    Escritor.WriteLine(("Sub Total " + System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(posicion7) + "  " + Format(BE.Importe_SubTotal - Imp_Adelantado + BE.Importe_Descuento + BE.Importe_Impuesto, "n").PadLeft(posicion6))
                    For Each DR As DataRow In tmpTBDsctoGlobal.Rows

                        ' Discount names of 28 characters or more are cut to 28 before the
                        ' currency is appended and the text is padded to posicion7.
                        If DR("TipoDescuento").ToString.Length < 28 Then
                            Escritor.WriteLine((DR("TipoDescuento") & " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(posicion7) & "  " & Format(CDec(DR("importe_descuento")), "n").PadLeft(posicion6))
                        Else
                            Escritor.WriteLine((DR("TipoDescuento").substring(0, 28) & " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(posicion7) & "  " & Format(CDec(DR("importe_descuento")), "n").PadLeft(posicion6))
                        End If
                    Next
                End If
            End If

            ' Both branches add the same amount, so imp_ch ends as the plain sum of importe_total
            ' over every payment row.
            Dim imp_ch As Decimal = 0


            For Each DR As DataRow In Tabla_FPV.Rows
                If DR.Item("codigo_forma_pagoventa") = "000" Then
                    imp_ch += DR.Item("importe_total")
                Else
                    imp_ch += DR.Item("importe_total")
                    'Si queremos tener monedas Diferentes
                End If
            Next

            ' Printed for every document type, always with the full BE.Importe_Total and no
            ' advance deducted.
            Escritor.WriteLine(("Total " + System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(posicion7) + "  " + Format(BE.Importe_Total, "n").PadLeft(posicion6))
            Ticket.AgregaTotales(("TOTAL " + System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(posicion7), CDbl(BE.Importe_Total))
            Escritor.WriteLine(StrDup(8, "=").PadLeft(separacion_impresion))
            Ticket.LineasTotales()

            ' Lists each payment line under the total. Gift card rows appear here only when
            ' Imp_Adelantado is zero, because otherwise they were already shown as negative lines
            ' above.
            For Each DR As DataRow In Tabla_FPV.Rows
                If DR.Item("codigo_forma_pagoventa") = System.Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                    If Imp_Adelantado = 0 Then
                        If DR.Item("abreviado") <> " " + System.Configuration.ConfigurationManager.AppSettings("moneda_mn") Then
                            Escritor.WriteLine(DR.Item("abreviado").ToString.PadLeft(posicion7) + "  " + Format(DR.Item("importe_total"), "n").PadLeft(posicion6))
                            Ticket.TextoIzquierda(DR.Item("abreviado").ToString.PadLeft(posicion7) + "  " + Format(DR.Item("importe_total"), "n").PadLeft(posicion6))
                        Else
                            Escritor.WriteLine(DR.Item("forma_pagoventa").ToString.PadLeft(posicion7) + "  " + Format(DR.Item("importe_total"), "n").PadLeft(posicion6))
                            Ticket.TextoIzquierda(DR.Item("forma_pagoventa").ToString.PadLeft(posicion7) + "  " + Format(DR.Item("importe_total"), "n").PadLeft(posicion6))
                        End If
                    End If
                Else
                    ' Code "001" with currency "02" also shows the original "importe" in
                    ' parentheses. Its amount is padded to posicion5, not posicion6, so it ends
                    ' one column earlier than the other lines.
                    If DR.Item("codigo_forma_pagoventa") = "001" And DR.Item("codigo_moneda") = "02" Then
                        Escritor.WriteLine((DR.Item("abreviado") & "(" & Format(DR.Item("importe"), "n") & ")").ToString.PadLeft(posicion7) + "  " + Format(DR.Item("importe_total"), "n").PadLeft(posicion5))
                        Ticket.TextoIzquierda((DR.Item("abreviado") & "(" & Format(DR.Item("importe"), "n") & ")").ToString.PadLeft(posicion7) + "  " + Format(DR.Item("importe_total"), "n").PadLeft(posicion5))
                    ElseIf DR.Item("codigo_forma_pagoventa") = "001" And DR.Item("codigo_moneda") = "01" Then
                        Escritor.WriteLine(DR.Item("abreviado").ToString.PadLeft(posicion7) + "  " + Format(DR.Item("importe_total"), "n").PadLeft(posicion6))
                        Ticket.TextoIzquierda(DR.Item("abreviado").ToString.PadLeft(posicion7) + "  " + Format(DR.Item("importe_total"), "n").PadLeft(posicion6))
                    Else
                        ' Code "000" prints the absolute value, so a negative importe_total
                        ' appears without its sign.
                        If DR.Item("codigo_forma_pagoventa") = "000" Then
                            Escritor.WriteLine(DR.Item("abreviado").ToString.PadLeft(posicion7) + "  " + Format(System.Math.Abs(DR.Item("importe_total")), "n").PadLeft(posicion6))
                            Ticket.TextoIzquierda(DR.Item("abreviado").ToString.PadLeft(posicion7) + "  " + Format(System.Math.Abs(DR.Item("importe_total")), "n").PadLeft(posicion6))
                        Else

                            If DR.Item("abreviado") <> " " + System.Configuration.ConfigurationManager.AppSettings("moneda_mn") Then
                                Escritor.WriteLine(DR.Item("abreviado").ToString.PadLeft(posicion7) + "  " + Format(DR.Item("importe_total"), "n").PadLeft(posicion6))
                                Ticket.TextoIzquierda(DR.Item("abreviado").ToString.PadLeft(posicion7) + "  " + Format(DR.Item("importe_total"), "n").PadLeft(posicion6))
                            Else
                                Escritor.WriteLine(DR.Item("forma_pagoventa").ToString.PadLeft(posicion7) + "  " + Format(DR.Item("importe_total"), "n").PadLeft(posicion6))
                                Ticket.TextoIzquierda(DR.Item("forma_pagoventa").ToString.PadLeft(posicion7) + "  " + Format(DR.Item("importe_total"), "n").PadLeft(posicion6))

                            End If
                        End If
                    End If
                End If
            Next

            ' The file gets a blank line here, while Ticket gets its LineasIgual separator.
            Escritor.WriteLine(StrDup(separacion_impresion, " "))
            Ticket.LineasIgual()

            ' Client names are cut to 31 characters; with the 9-character "Cliente: " prefix, the
            ' line is at most 40 characters, so it fits both widths.
            If Aux_Desc.Length > 31 Then
                Escritor.WriteLine(("Cliente: " + Aux_Desc.Substring(0, 31)).PadRight(separacion_impresion))
                Ticket.TextoIzquierda(("Cliente: " + Aux_Desc.Substring(0, 31)).PadRight(separacion_impresion))
            Else
                Escritor.WriteLine(("Cliente: " + Aux_Desc).PadRight(separacion_impresion))
                Ticket.TextoIzquierda(("Cliente: " + Aux_Desc).PadRight(separacion_impresion))
            End If
            ' Checked in order, and the first match wins. RUC is printed for codes 001/067 or the
            ' doc_ticket_factura setting. DNI is printed for 002/068 or the doc_ticket_boleta
            ' setting, and only when S_Total compares greater than the importe_doc_obligatorio_pos
            ' setting.
            If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Then
                Escritor.WriteLine(("    RUC: " + Aux_Identidad).PadRight(separacion_impresion))
                Ticket.TextoIzquierda(("    RUC: " + Aux_Identidad).PadRight(separacion_impresion))
            ElseIf BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068" Then
                If S_Total > CStr(System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos")) Then
                    Escritor.WriteLine(("    DNI: " + Aux_Identidad).PadRight(separacion_impresion))
                    Ticket.TextoIzquierda(("    DNI: " + Aux_Identidad).PadRight(separacion_impresion))
                End If
            ElseIf BE.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_factura") Then
                Escritor.WriteLine(("    RUC: " + Aux_Identidad).PadRight(separacion_impresion))
                Ticket.TextoIzquierda(("    RUC: " + Aux_Identidad).PadRight(separacion_impresion))
            ElseIf BE.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                If S_Total > CStr(System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos")) Then
                    Escritor.WriteLine(("    DNI: " + Aux_Identidad).PadRight(separacion_impresion))
                    Ticket.TextoIzquierda(("    DNI: " + Aux_Identidad).PadRight(separacion_impresion))
                End If
            End If


            Escritor.WriteLine(StrDup(separacion_impresion, " "))

            Dim NombreTabla As String = General.CredencialSistema.ToString()


            ' Points block. When the rgPagaCon selector is visible it appears only if "P" is
            ' chosen. When the selector is hidden it appears whenever the flag is "S". In both
            ' cases idtarjeta must be above zero.
            If System.Configuration.ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then
                If rgPagaCon.Visible Then
                    If rgPagaCon.EditValue = "P" Then
                        Dim nombre_tarjeta As String = BEParametrosPuntos.nombre_tarjeta

                        If idtarjeta > 0 Then
                            Escritor.WriteLine(Definiciones.Centrar_Impresion(nombre_tarjeta, separacion_impresion))
                            Ticket.TextoCentro(nombre_tarjeta)
                            ' StrDup uses only the first character of the string, so this writes
                            ' separacion_impresion "=" characters, the same as the other
                            ' separators.
                            Escritor.WriteLine(StrDup(separacion_impresion, "========================================"))
                            Ticket.LineasIgual()
                            Escritor.WriteLine(StrDup(separacion_impresion, " "))
                            Escritor.WriteLine(Definiciones.Centrar_Impresion("PUNTOS APLICADOS EN EL DSCTO:" & puntos_consumidos, separacion_impresion))
                            Ticket.TextoCentro("PUNTOS APLICADOS EN EL DSCTO:" & puntos_consumidos)
                            ' Points earned are the total times porcentaje_puntos with two
                            ' decimals: 150.00 × 0.01 prints "1.50".
                            Escritor.WriteLine(Definiciones.Centrar_Impresion("GANO " & Format(BE.Importe_Total * porcentaje_puntos, "0.00") & " PUNTOS " & nombre_tarjeta & " POR SU COMPRA", separacion_impresion))
                            Ticket.TextoCentro("GANO " & Format(BE.Importe_Total * porcentaje_puntos, "0.00") & " PUNTOS " & nombre_tarjeta & " POR SU COMPRA")
                            Escritor.WriteLine(StrDup(separacion_impresion, " "))
                            Escritor.WriteLine(StrDup(separacion_impresion, "========================================"))
                            Ticket.LineasIgual()

                        End If
                    End If
                Else
                    Dim nombre_tarjeta As String = BEParametrosPuntos.nombre_tarjeta

                    If idtarjeta > 0 Then
                        Escritor.WriteLine(Definiciones.Centrar_Impresion(nombre_tarjeta, separacion_impresion))
                        Ticket.TextoCentro(nombre_tarjeta)
                        Escritor.WriteLine(StrDup(separacion_impresion, "========================================"))
                        Ticket.LineasIgual()
                        Escritor.WriteLine(StrDup(separacion_impresion, " "))
                        Escritor.WriteLine(Definiciones.Centrar_Impresion("PUNTOS APLICADOS EN EL DSCTO:" & puntos_consumidos, separacion_impresion))
                        Ticket.TextoCentro("PUNTOS APLICADOS EN EL DSCTO:" & puntos_consumidos)
                        Escritor.WriteLine(Definiciones.Centrar_Impresion("GANO " & Format(BE.Importe_Total * porcentaje_puntos, "0.00") & " PUNTOS " & nombre_tarjeta & " POR SU COMPRA", separacion_impresion))
                        Ticket.TextoCentro("GANO " & Format(BE.Importe_Total * porcentaje_puntos, "0.00") & " PUNTOS " & nombre_tarjeta & " POR SU COMPRA")
                        Escritor.WriteLine(StrDup(separacion_impresion, " "))
                        Escritor.WriteLine(StrDup(separacion_impresion, "========================================"))
                        Ticket.LineasIgual()

                    End If
                End If

            End If


            ' Voucher block, written whenever the numero_vales setting is non-empty. The setting's
            ' comma-separated list also overwrites the numero_vales field.
            If Configuration.ConfigurationManager.AppSettings("numero_vales") <> "" Then


                numero_vales = Configuration.ConfigurationManager.AppSettings("numero_vales")
                Escritor.WriteLine(StrDup(separacion_impresion, " "))
                Escritor.WriteLine(StrDup(separacion_impresion, "========================================"))
                Ticket.LineasIgual()
                Escritor.WriteLine(Definiciones.Centrar_Impresion("USTED GANO " & BEVale.cantidad_vales & " VALE(S) DE CONSUMO", separacion_impresion))
                Ticket.TextoCentro("USTED GANO " & BEVale.cantidad_vales & " VALE(S) DE CONSUMO")
                Escritor.WriteLine(StrDup(separacion_impresion, "========================================"))
                Ticket.LineasIgual()

                ' Split on commas. Empty entries, for example from a trailing comma in "12,15,",
                ' fail the Nothing test below, because VB compares Nothing to a String as an empty
                ' string.
                Dim array As String() = numero_vales.Split(New [Char]() {","c})

                Dim cod_vale As String

                For Each cod_vale In array
                    Dim codigo_vale As String

                    If cod_vale <> Nothing Then
                        ' Val then "00000" zero-fills each code, so "12" prints as "VALE:00012".
                        ' Every voucher shows the same importe_vale and fecha_caducidad.
                        codigo_vale = "VALE:" & Format(Val(cod_vale), "00000") & " S/ " & Format(importe_vale, "0.00") & " VENCE:" & Format(fecha_caducidad, "dd/MM/yyyy")
                        Escritor.WriteLine(codigo_vale.PadRight(separacion_impresion))
                        Ticket.TextoIzquierda(codigo_vale)
                    End If
                Next
                Escritor.WriteLine(StrDup(separacion_impresion, "========================================"))
                Ticket.LineasIgual()
                Escritor.WriteLine(StrDup(separacion_impresion, " "))
                Escritor.WriteLine(Definiciones.Centrar_Impresion("RESTRICCIONES", separacion_impresion))
                Ticket.TextoCentro("RESTRICCIONES")
                Escritor.WriteLine(StrDup(separacion_impresion, "========================================"))
                Ticket.LineasIgual()
                ' Reads the first row of TBValesAutomaticos, so that table needs at least one row
                ' whenever the setting is filled. Each "|"-separated part becomes a centred line.
                Dim cadena_restricciones As String = TBValesAutomaticos.Rows(0)("restricciones")
                Dim array2 As String() = cadena_restricciones.Split(New [Char]() {"|"c})


                For i As Integer = 0 To array2.Length - 1
                    Escritor.WriteLine(Definiciones.Centrar_Impresion(array2(i), separacion_impresion))
                    Ticket.TextoCentro(array2(i))
                Next

                Escritor.WriteLine(StrDup(separacion_impresion, "========================================"))
                Ticket.LineasIgual()
                ' These blank lines are written to the file only.
                Escritor.WriteLine(StrDup(separacion_impresion, " "))
                Escritor.WriteLine(StrDup(separacion_impresion, " "))
                Escritor.WriteLine(StrDup(separacion_impresion, " "))
                Escritor.WriteLine(StrDup(separacion_impresion, " "))
                Escritor.WriteLine(StrDup(separacion_impresion, " "))
                Escritor.WriteLine(StrDup(separacion_impresion, " "))
                Escritor.WriteLine(StrDup(separacion_impresion, " "))
                Escritor.WriteLine(StrDup(separacion_impresion, " "))
                Escritor.WriteLine(StrDup(separacion_impresion, " "))
                Escritor.WriteLine(StrDup(separacion_impresion, " "))

            End If


            Escritor.WriteLine(StrDup(separacion_impresion, " "))
            ' "H:mm" prints the minutes with their leading zero, so 9:05 prints as "9:05". The
            ' time is when the ticket is printed, and the date is the sale date.
            Escritor.WriteLine(("Usuario: " + System.Configuration.ConfigurationManager.AppSettings("usuario_id")).PadRight(22) + (String.Concat(CStr(BE.Fecha.Date), " " + Format(Now(), "H:mm")).PadLeft(posicion3)))
            Ticket.TextoExtremos("Usuario: " + System.Configuration.ConfigurationManager.AppSettings("usuario_id"), String.Concat(CStr(BE.Fecha.Date), " " + Format(Now(), "H:mm")))
            ' The salesperson line appears only for a positive Vend_Codigo.
            If Vend_Codigo > 0 Then
                Escritor.WriteLine(("Vendedor: " + Vend_Desc).PadRight(separacion_impresion))
                Ticket.TextoIzquierda(("Vendedor: " + Vend_Desc).PadRight(separacion_impresion))
            End If
            Escritor.WriteLine(StrDup(separacion_impresion, "="))
            Ticket.LineasIgual()
            ' contador is the sum of quantities, not the number of rows: two rows of 3 and 1 print
            ' "4 ARTICULO(S)".
            Escritor.WriteLine(Definiciones.Centrar_Impresion("DOCUMENTO CONTIENE " & contador & " ARTICULO(S)", separacion_impresion))
            Ticket.TextoCentro("DOCUMENTO CONTIENE " & contador & " ARTICULO(S)")
            Escritor.WriteLine(StrDup(separacion_impresion, "="))
            Ticket.LineasIgual()

            ' Cross-promotion coupon appended below the receipt. Title and conditions come from
            ' the first row of TBPromocionesCruzadas, each split on "|" into centred lines. It is
            ' followed by the client and identity lines under the same rules as above.
            If nroPromocionesCruzadas > 0 Then

                Escritor.WriteLine("")

                Escritor.WriteLine("")


                Escritor.WriteLine(StrDup(separacion_impresion, "="))
                Ticket.LineasIgual()
                Dim titulo As String = TBPromocionesCruzadas.Rows(0)("titulo")
                Dim array As String() = titulo.Split(New [Char]() {"|"c})

                For i As Integer = 0 To array.Length - 1
                    Escritor.WriteLine(Definiciones.Centrar_Impresion(array(i), separacion_impresion))
                    Ticket.TextoCentro(array(i))
                Next

                Escritor.WriteLine(StrDup(separacion_impresion, "="))
                Ticket.LineasIgual()

                Dim cadena_restricciones As String = TBPromocionesCruzadas.Rows(0)("condiciones")

                Dim array2 As String() = cadena_restricciones.Split(New [Char]() {"|"c})

                For a As Integer = 0 To array2.Length - 1
                    Escritor.WriteLine(Definiciones.Centrar_Impresion(array2(a), separacion_impresion))
                    Ticket.TextoCentro(array2(a))
                Next
                Escritor.WriteLine("")
                If Aux_Desc.Length > 31 Then
                    Escritor.WriteLine(("Cliente: " + Aux_Desc.Substring(0, 31)).PadRight(separacion_impresion))
                    Ticket.TextoIzquierda(("Cliente: " + Aux_Desc.Substring(0, 31)).PadRight(separacion_impresion))
                Else
                    Escritor.WriteLine(("Cliente: " + Aux_Desc).PadRight(separacion_impresion))
                    Ticket.TextoIzquierda(("Cliente: " + Aux_Desc).PadRight(separacion_impresion))
                End If
                If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Then
                    Escritor.WriteLine(("    RUC: " + Aux_Identidad).PadRight(separacion_impresion))
                    Ticket.TextoIzquierda(("    RUC: " + Aux_Identidad).PadRight(separacion_impresion))
                ElseIf BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068" Then
                    If S_Total > CStr(System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos")) Then
                        Escritor.WriteLine(("    DNI: " + Aux_Identidad).PadRight(separacion_impresion))
                        Ticket.TextoIzquierda(("    DNI: " + Aux_Identidad).PadRight(separacion_impresion))
                    End If
                ElseIf BE.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_factura") Then
                    Escritor.WriteLine(("    RUC: " + Aux_Identidad).PadRight(separacion_impresion))
                    Ticket.TextoIzquierda(("    RUC: " + Aux_Identidad).PadRight(separacion_impresion))
                ElseIf BE.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                    If S_Total > CStr(System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos")) Then
                        Escritor.WriteLine(("    DNI: " + Aux_Identidad).PadRight(separacion_impresion))
                        Ticket.TextoIzquierda(("    DNI: " + Aux_Identidad).PadRight(separacion_impresion))
                    End If
                End If

            End If

            Escritor.WriteLine(StrDup(separacion_impresion, "="))

            Ticket.LineasIgual()

            Dim observacion As String = ""



            ' Takes "comentario" from the last TBDocumentos row for this document code. A document
            ' type with no row, or an empty comment, prints no observation at all.
            For Each Fila As DataRow In TBDocumentos.Select("codigo_documento='" + BE.Codigo_Documento + "'")
                observacion = Fila.Item("comentario")
            Next


            If observacion <> "" Then

                ' The observacion_documentos setting replaces the comment only for document types
                ' that already have one of their own.
                If Configuration.ConfigurationManager.AppSettings("observacion_documentos") <> "" Then
                    observacion = Configuration.ConfigurationManager.AppSettings("observacion_documentos")
                End If

                Dim array As String() = observacion.Split(New [Char]() {"|"c})

                ' Up to three "|"-separated parts are printed as centred lines, and any parts
                ' beyond the third are dropped.
                If array.Length > 2 Then
                    Escritor.WriteLine(Definiciones.Centrar_Impresion(array(0), separacion_impresion))
                    Ticket.TextoCentro(array(0))
                    Escritor.WriteLine(Definiciones.Centrar_Impresion(array(1), separacion_impresion))
                    Ticket.TextoCentro(array(1))
                    Escritor.WriteLine(Definiciones.Centrar_Impresion(array(2), separacion_impresion))
                    Ticket.TextoCentro(array(2))
                ElseIf array.Length = 2 Then
                    Escritor.WriteLine(Definiciones.Centrar_Impresion(array(0), separacion_impresion))
                    Ticket.TextoCentro(array(0))
                    Escritor.WriteLine(Definiciones.Centrar_Impresion(array(1), separacion_impresion))
                    Ticket.TextoCentro(array(1))
                ElseIf array.Length = 1 Then
                    Escritor.WriteLine(Definiciones.Centrar_Impresion(array(0), separacion_impresion))
                    Ticket.TextoCentro(array(0))
                ElseIf array.Length = 0 Then
                    Escritor.WriteLine(Definiciones.Centrar_Impresion(array(0), separacion_impresion))
                    Ticket.TextoCentro(array(0))
                End If

            End If
            ' Electronic-mode footer. The file gets two centred lines built from the RISunat and
            ' URLSunat settings. Ticket gets its own wording, chosen by document code: factura for
            ' 001/067, boleta for 002/068, and nota de crédito for 003/069.
            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Escritor.WriteLine(StrDup(separacion_impresion, " "))
                Escritor.WriteLine(StrDup(separacion_impresion, "="))
                Ticket.LineasIgual()
                Escritor.WriteLine(Definiciones.Centrar_Impresion("Autorizado a ser emisor electrónico mediante R.I. SUNAT Nº " & System.Configuration.ConfigurationManager.AppSettings("RISunat"), separacion_impresion))
                Escritor.WriteLine(Definiciones.Centrar_Impresion("Representación Impresa de la Factura Electrónica, consulte en " & System.Configuration.ConfigurationManager.AppSettings("URLSunat"), separacion_impresion))
                Escritor.WriteLine(StrDup(separacion_impresion, "="))


                Ticket.TextoIzquierda("Autorizado Mediante")
                Ticket.TextoIzquierda("Resolución Nro : " & System.Configuration.ConfigurationManager.AppSettings("RISunat") & "/SUNAT")
                If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Then
                    Ticket.TextoIzquierda("Representación Impresa de la factura de venta Electrónica, para consultar el documento ingrese a : ")
                End If

                If BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068" Then
                    Ticket.TextoIzquierda("Representación Impresa de la boleta de venta Electrónica, para consultar el documento ingrese a : ")
                End If

                If BE.Codigo_Documento = "003" Or BE.Codigo_Documento = "069" Then
                    Ticket.TextoIzquierda("Representación Impresa de la nota de crédito Electrónica, para consultar el documento ingrese a : ")
                End If


                Ticket.TextoCentro(System.Configuration.ConfigurationManager.AppSettings("URLSunat"))

                Ticket.AgregarEspacioEnBlanco()
                Ticket.LineasIgual()

            End If



            ' Has its own Try, so a barcode failure is only shown as an alert. The file is still
            ' finished, closed and printed.
            Try
                Ticket.PrintCodigoBarra(auxnrodoc, General.Conexion)
            Catch ex As Exception
                AlertControl1.Show(Me, "Error", ex.Message)
            End Try


            'Avance de papel
            Escritor.WriteLine(Chr(27) & Chr(100) & Chr(8))
            'Corte de papel
            Escritor.WriteLine(Chr(27) & Chr(105))
            ' The file must be closed before the print command below reads it, so that all of its
            ' text reaches the disk.
            Escritor.Close()


            If Imprimir = True Then
                ' Runs the Windows "print /d:" command with the puerto_impresion_pos setting as
                ' the device and the path quoted so that spaces survive. The window is hidden and
                ' the call does not wait. The 3-second Sleep then blocks the calling thread.
                Shell("print /d:" + System.Configuration.ConfigurationManager.AppSettings("puerto_impresion_pos") + " " + """" + rutaticket + """", AppWinStyle.Hide, False, -1)
                Thread.Sleep(3000)
            End If

        Catch ex As System.Exception
            ' Closes a writer that was opened before the failure, so the file is not left locked.
            ' Barcode errors never reach this handler.
            If Escritor IsNot Nothing Then Escritor.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message(), My.Resources.problema)
        End Try
    End Sub

End Class
