' Builds the printed receipt for the current sale as a text file and then hands it to a printer.
' The IsFacElectronica setting picks one of two routes: a plain-text file with printer escape
' sequences, copied to a port with the print command, or a Unicode file passed to
' ImpresionTicket_BL along with a bitmap prepared through the SPM printer helper. The content
' comes from form state: BE cast to Venta, Tabla for items, Tabla_FPV for payments, and the
' discount, document, voucher and promotion tables. The method also stores IMPORTE_ICBPER and
' Importe_InAfecto back on the sale, and any exception ends in an alert on AlertControl1.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports System.IO
Imports System.IO.Ports
Imports SPM
Imports DevExpress.XtraEditors.Repository
Imports System.Text
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraGauges.Core.Model
Imports Utilitarios

Partial Public Class VentaRapidaRetailEC
    Inherits XtraForm

    ''' <summary>
    ''' Writes one receipt for the sale in BE, section by section in the order it prints: header,
    ''' items, totals, payments, client, savings, points, vouchers, user, donation, item count,
    ''' promotions, observations and the electronic footer. Imprimir only decides whether the
    ''' finished file is sent to the printer. When it is False the file is still written, and on the
    ''' electronic non-matrix route the bitmap is still prepared.
    ''' </summary>
    Sub Imprimir_Ticket(ByVal NroDoc As String, ByVal Imprimir As Boolean)
        Dim Letra As String
        Dim CorteColumn As Integer
        Dim Cortedescripcion As Integer
        Dim cantidadDetallis As Integer
        Dim preciounitDetallis As Integer
        Dim totaldetallis As Integer
        Dim totaldetallisFormapago As Integer
        Dim espacioFormaPago As Integer
        Dim espaciosUsuario As Integer
        Dim import_doc As Integer
        Dim doc As String
        Dim archivo As StreamWriter = Nothing
        Try
            ' The printer helper is created first so that the drawer call, the footer texts, the
            ' summary value and the bitmap step below can all use the same instance.
            Dim printer As New SPM.ImprimirTicket
            Dim totalAhorro As Decimal = 0
            Dim imp_tp As String
            Letra = ""
            import_doc = 0
            ' IsFacElectronica and IsMatricial must be present in the settings. Calling .Equals on
            ' a missing key throws, and the Catch block then handles the error.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

                ' The company name is overridden here, before the header reads razon_social_pos.
                ' The comparison with 4 relies on VB converting the setting string to a number.
                If ConfigurationManager.AppSettings("idempresa") = 4 Then
                    ConfigurationManager.AppSettings.Set("razon_social_pos", "TEXTILES MODELO")
                End If

                ' These widths add up to the line width of 44. An item row is 19 + 5 + 8 + 9
                ' characters plus three single spaces, which is 44. A totals row is 33 + two
                ' spaces + 9, which is 44. The user row is 25 + 19, which is 44. If one width
                ' changes, the others must change with it so the rows stay as wide as the "="
                ' rules.
                Cortedescripcion = 44
                CorteColumn = 44
                totaldetallisFormapago = 19
                cantidadDetallis = 5
                preciounitDetallis = 8
                totaldetallis = 9

                espacioFormaPago = 33
                espaciosUsuario = 25

                If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                    ' The dot-matrix layout narrows the rows to 38: 16 + 5 + 8 + 6 + 3 for items,
                    ' and 30 + 2 + 6 for totals. CorteColumn stays at 40 and is used only for the
                    ' store-name line.
                    Cortedescripcion = 38
                    CorteColumn = 40
                    totaldetallisFormapago = 16
                    cantidadDetallis = 5
                    preciounitDetallis = 8
                    totaldetallis = 6

                    espacioFormaPago = 30
                    espaciosUsuario = 20
                End If

                ' Each of these six codes sets two things: the label printed in front of the
                ' document number and a prefix. The prefix can still be replaced later, when
                ' TBDocumentos is read.
                Select Case DirectCast(BE, Venta).Codigo_Documento
                    Case "068"
                        doc = "Boleta de Venta Electrónica : "
                        Letra = "B"
                    Case "067"
                        doc = "Factura Electrónica : "
                        Letra = "F"
                    Case "002"
                        doc = "Boleta Venta : "
                        Letra = "BV"
                    Case "001"
                        doc = "Factura : "
                        Letra = "FT"
                    Case "025"
                        doc = "Ticket Boleta : "
                        Letra = "TB"
                    Case "024"
                        doc = "Ticket Factura : "
                        Letra = "TF"
                End Select
            Else
                ' The non-electronic layout is 40 wide: 16 + 5 + 8 + 8 + 3 for items, 30 + 2 + 8
                ' for totals, and 24 + 16 for the user line.
                Cortedescripcion = 40
                CorteColumn = 40
                totaldetallisFormapago = 16
                cantidadDetallis = 5
                preciounitDetallis = 8
                totaldetallis = 8
                espacioFormaPago = 30
                espaciosUsuario = 24

                doc = "Ticket : "

                ' DataTable.Select builds its filter from the document code. If several rows
                ' match, the last one's "abreviado" wins, with a trailing space added on this
                ' route.
                For Each dc As DataRow In TBDocumentos.Select("codigo_documento='" + DirectCast(BE, Venta).Codigo_Documento + "'")
                    Letra = dc("abreviado") & " "
                Next
            End If

            ' Randomize seeds Rnd, whose value becomes part of the file name. For example, it
            ' might give "ticket0.7055475.txt" after the configured path prefix. This keeps one
            ' run from reusing the previous run's name in most cases, but the name is not
            ' guaranteed to be unique.
            Randomize()

            Dim TotalCant As Integer
            Dim precio_descuento As Decimal
            Dim precio_lista As Decimal
            Dim nrodocfactcx As String

            Dim vNuevoNombre As String
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                vNuevoNombre = ConfigurationManager.AppSettings("TXT") & Rnd() & ".txt"
                ' The electronic route opens the file for appending in Unicode. File.CreateText on
                ' the other route creates or overwrites the file in UTF-8.
                archivo = New StreamWriter(vNuevoNombre, True, Encoding.Unicode)
            Else
                vNuevoNombre = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
                archivo = File.CreateText(vNuevoNombre)
            End If

            ' Any cash payment with code 001 triggers the drawer step. The plain-text route writes
            ' an escape sequence into the file for this, while the electronic route calls
            ' printer.AbreCajon directly.
            Dim pagosEfectivo() As DataRow = Tabla_FPV.Select("codigo_forma_pagoventa='001'")
            If pagosEfectivo.Length > 0 Then
                If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then
                    archivo.WriteLine(Chr(27) & "p" & 0)
                Else
                    printer.AbreCajon()
                End If
            End If

            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then
                ' Escape sequences go only into the plain-text file, because that file is copied
                ' unchanged to the port. Here they surround the store-name line.
                archivo.WriteLine(Chr(27) & "!" & Chr(17))
            End If

            ' The store name uses CorteColumn as its width. Every other header line uses
            ' Cortedescripcion, and the two differ only in the dot-matrix layout (40 against 38).
            archivo.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), CorteColumn))

            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then
                archivo.WriteLine(Chr(27) & "@")
            End If

            archivo.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), Cortedescripcion))
            archivo.WriteLine(Centrar_Impresion("RUC : " + ConfigurationManager.AppSettings("ruc_pos"), Cortedescripcion))

            ' direccion_empresa is cut into characters 0-33 and 35-68, and character 34 is dropped
            ' as the break between the two lines. A shorter value prints the part it has.
            archivo.WriteLine(Centrar_Impresion(Mid(ConfigurationManager.AppSettings("direccion_empresa"), 1, 34), Cortedescripcion))
            archivo.WriteLine(Centrar_Impresion(Mid(ConfigurationManager.AppSettings("direccion_empresa"), 36, 34), Cortedescripcion))
            archivo.WriteLine(Centrar_Impresion("-- LOCAL --", Cortedescripcion))
            archivo.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), Cortedescripcion))
            archivo.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos2"), Cortedescripcion))
            archivo.WriteLine(Centrar_Impresion("TELF. : " + ConfigurationManager.AppSettings("telefono_pos"), Cortedescripcion))

            archivo.WriteLine(StrDup(Cortedescripcion, "="))

            ' Letra is set again from the last matching TBDocumentos row, this time without a
            ' trailing space. On both routes the prefix printed below therefore comes from that
            ' table whenever a row matches. If nothing matches, the value set earlier remains.
            For Each tpD As DataRow In TBDocumentos.Select("codigo_documento='" + DirectCast(BE, Venta).Codigo_Documento + "'")
                Letra = tpD("abreviado")
            Next

            imp_tp = doc

            archivo.Write(imp_tp)
            ' The number is built as prefix + series padded to three digits + "-" + number padded
            ' to seven digits. For example, prefix "B", series 1 and number "45" give
            ' "B001-0000045". PadLeft to Cortedescripcion minus the label length right-aligns it.
            ' With the 22-character factura label on a 44-wide line, it is padded to 22.
            archivo.WriteLine((Letra + Format(DirectCast(BE, Venta).Numero_Serie, "000") + "-" + Format(Val(DirectCast(BE, Venta).Numero_Documento), "0000000")).PadLeft(Cortedescripcion - imp_tp.Length))
            ' The same number string is kept because it names the bitmap file and is passed to
            ' ImpresionTicket_BL when printing.
            nrodocfactcx = (Letra + Format(DirectCast(BE, Venta).Numero_Serie, "000") + "-" + Format(Val(DirectCast(BE, Venta).Numero_Documento), "0000000"))

            imp_tp = "Fecha  : "
            archivo.Write(imp_tp)
            ' Concatenating the date with "" turns it into a short date string in the current
            ' culture.
            archivo.WriteLine((DirectCast(BE, Venta).Fecha.Date & "").PadLeft(Cortedescripcion - imp_tp.Length))

            archivo.WriteLine(StrDup(Cortedescripcion, "="))
            If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                archivo.WriteLine("  Descripcion ".PadLeft(totaldetallisFormapago) + " " + " Cant.".PadLeft(cantidadDetallis) + " " + "P.Unit. ".PadLeft(preciounitDetallis) + " " + "Total  ".PadLeft(totaldetallis))
            Else
                archivo.WriteLine("  Descripcion   ".PadLeft(totaldetallisFormapago) + " " + " Cant.".PadLeft(cantidadDetallis) + " " + " P.Unit. ".PadLeft(preciounitDetallis) + " " + " Total  ".PadLeft(totaldetallis))
            End If
            archivo.WriteLine(StrDup(Cortedescripcion, "="))
            ' Each item prints as two lines: the product code, then description, quantity, net
            ' unit price and line total.
            For Each det As DataRow In Tabla.Rows
                ' Any product whose name contains "PONLE" (case-sensitive) turns on the donation
                ' block printed near the end of the receipt.
                If det("producto").ToString.Contains("PONLE") Then
                    import_doc = 1
                End If

                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then

                    ' The net price is the list price minus porc_descuento percent. Rounding
                    ' happens only when redondea_igv_pos is "S", to two decimals and away from
                    ' zero. For example, 10.05 at 50% gives 5.025, which becomes 5.03, where
                    ' banker's rounding would give 5.02.
                    precio_descuento = Math.Round(det("precio_unitario") - ((det("porc_descuento") / 100) * det("precio_unitario")), 2, MidpointRounding.AwayFromZero)
                Else
                    precio_descuento = det("precio_unitario") - ((det("porc_descuento") / 100) * det("precio_unitario"))
                End If

                archivo.WriteLine(det("codigo_producto").ToString.PadRight(Cortedescripcion))

                ' Descriptions longer than the column width are cut to that width so the numeric
                ' columns stay aligned. Format "n" gives two decimals with group separators, so a
                ' quantity of 3 prints as " 3.00" in its 5-character column.
                If det("producto").ToString.Length > totaldetallisFormapago Then
                    archivo.WriteLine((det("producto").Substring(0, totaldetallisFormapago).ToString.PadRight(totaldetallisFormapago)) + " " + (Format(det("cantidad"), "n").PadLeft(cantidadDetallis)) + " " + (Format(precio_descuento, "n").PadLeft(preciounitDetallis)) + " " + (Format(precio_descuento * det("cantidad"), "n").PadLeft(totaldetallis)))

                    ' TotalCant is an Integer, so each sum with a quantity is converted back to an
                    ' integer. It counts units, not rows.
                    TotalCant = TotalCant + det("cantidad")

                Else
                    archivo.WriteLine((det("producto").ToString.PadRight(totaldetallisFormapago)) + " " + (Format(det("cantidad"), "n").PadLeft(cantidadDetallis)) + " " + (Format(precio_descuento, "n").PadLeft(preciounitDetallis)) + " " + (Format(precio_descuento * det("cantidad"), "n").PadLeft(totaldetallis)))
                    TotalCant = TotalCant + det("cantidad")
                End If

                ' Discount detail lines appear only when the item has a discount. The second
                ' discount applies to the price left after the first. For example, 100.00 at 20%
                ' prints a saving of 20.00, precio_lista becomes 80.00, and 10% of that prints
                ' 8.00. totalAhorro then grows by 28.00.
                If det("porc_descuento") > 0 Then
                    precio_lista = det("precio_unitario") - (det("precio_unitario") * (det("porc_descuento1") / 100))

                    ' Labels are cut to 15 characters. A "PRECIO BLANCO" label prints no line, but
                    ' its amount still counts toward totalAhorro.
                    If det("glosa_descuento1").ToString.Length < 15 Then
                        If det("glosa_descuento1") <> "PRECIO BLANCO" Then
                            archivo.WriteLine(Format(det("precio_unitario"), "n") & " " & det("glosa_descuento1") & " " & Format(det("porc_descuento1"), "n") & "% = " & Format(det("precio_unitario") * (det("porc_descuento1") / 100), "n"))
                        End If
                        totalAhorro = totalAhorro + (det("precio_unitario") * (det("porc_descuento1") / 100))

                    Else
                        If det("glosa_descuento1") <> "PRECIO BLANCO" Then
                            archivo.WriteLine(Format(det("precio_unitario"), "n") & " " & det("glosa_descuento1").substring(0, 15) & " " & Format(det("porc_descuento1"), "n") & "% = " & Format(det("precio_unitario") * (det("porc_descuento1") / 100), "n"))
                        End If
                        totalAhorro = totalAhorro + (det("precio_unitario") * (det("porc_descuento1") / 100))
                    End If

                    If det("porc_descuento2") > 0 Then
                        If det("glosa_descuento2").ToString.Length < 15 Then
                            archivo.WriteLine(Format(precio_lista, "n") & " " & det("glosa_descuento2") & " " & Format(det("porc_descuento2"), "n") & "% = " & Format(precio_lista * (det("porc_descuento2") / 100), "n"))
                            totalAhorro = totalAhorro + (precio_lista * (det("porc_descuento2") / 100))
                        Else
                            archivo.WriteLine(Format(precio_lista, "n") & " " & det("glosa_descuento2").substring(0, 15) & " " & Format(det("porc_descuento2"), "n") & "% = " & Format(precio_lista * (det("porc_descuento2") / 100), "n"))
                            totalAhorro = totalAhorro + (precio_lista * (det("porc_descuento2") / 100))
                        End If
                    End If

                End If
            Next


            ' When Imp_Adelantado is positive, gift-card payments are shown here as deductions,
            ' with a minus sign. The payment section further down skips them in that case, so each
            ' gift card prints once. A label equal to " " + moneda_mn is replaced by the full
            ' forma_pagoventa name.
            If Imp_Adelantado > 0 Then

                For Each cm As DataRow In Tabla_FPV.Rows
                    If cm("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                        If cm("abreviado") <> " " + ConfigurationManager.AppSettings("moneda_mn") Then
                            archivo.WriteLine(cm("abreviado").ToString.PadLeft(espacioFormaPago) + " -" + Format(cm("importe_total"), "n").PadLeft(totaldetallis))
                        Else
                            archivo.WriteLine(cm("forma_pagoventa").ToString.PadLeft(espacioFormaPago) + " -" + Format(cm("importe_total"), "n").PadLeft(totaldetallis))
                        End If
                    End If
                Next

            End If

            ' This short rule of 8 "=" is right-aligned so that it sits above the amount column.
            archivo.WriteLine(StrDup(8, "=").PadLeft(Cortedescripcion))

            ' Factura-type documents (001, 067 or the configured ticket factura) show subtotal and
            ' IGV separately. The rate is formatted "f0", so a setting of 18.00 prints as "IGV
            ' (18%)".
            If DirectCast(BE, Venta).Codigo_Documento = "001" Or DirectCast(BE, Venta).Codigo_Documento = "067" Or DirectCast(BE, Venta).Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Then


                archivo.WriteLine(("Sub Total " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(espacioFormaPago) + "  " + Format(DirectCast(BE, Venta).Importe_SubTotal, "n").PadLeft(totaldetallis))

                archivo.WriteLine(("IGV (" + Format(CDec(ConfigurationManager.AppSettings("igv")), "f0") + "%) " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(espacioFormaPago) + "  " + Format(DirectCast(BE, Venta).Importe_Impuesto, "n").PadLeft(totaldetallis))
                If Convert.ToDouble(DirectCast(BE, Venta).Importe_Descuento) > 0 Then
                    archivo.WriteLine(StrDup(8, "=").PadLeft(Cortedescripcion))
                    ' "Importe" adds the global discount back onto the net total. For example, a
                    ' total of 90.00 with a discount of 10.00 and no advance prints Importe 100.00
                    ' and then Dscto. Global -10.00. This branch does not add anything to
                    ' totalAhorro.
                    archivo.WriteLine(("Importe " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(espacioFormaPago) + "  " + Format(((DirectCast(BE, Venta).Importe_Total - Imp_Adelantado) + DirectCast(BE, Venta).Importe_Descuento), "n").PadLeft(totaldetallis))
                    archivo.WriteLine(("Dscto. Global " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(espacioFormaPago) + "  " + Format((DirectCast(BE, Venta).Importe_Descuento * -1), "n").PadLeft(totaldetallis))
                End If
            Else
                If Convert.ToDouble(DirectCast(BE, Venta).Importe_Descuento) > 0 Then
                    ' For the other documents, the subtotal line shows the gross amount: subtotal
                    ' minus advance, plus discount, plus tax. This is followed by one negative
                    ' line for each positive global discount, with its label cut to 28 characters,
                    ' and each of those amounts is added to totalAhorro.
                    archivo.WriteLine(("Sub Total " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(espacioFormaPago) + "  " + Format(((DirectCast(BE, Venta).Importe_SubTotal - Imp_Adelantado) + DirectCast(BE, Venta).Importe_Descuento + DirectCast(BE, Venta).Importe_Impuesto), "n").PadLeft(totaldetallis))
                    For Each cod As DataRow In tmpTBDsctoGlobal.Rows
                        If cod("importe_descuento") > 0.0 Then
                            If cod("TipoDescuento").ToString.Length < 28 Then
                                archivo.WriteLine((cod("TipoDescuento") & " " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(espacioFormaPago) & "  " & Format((CType(cod("importe_descuento"), Decimal) * -1), "n").PadLeft(totaldetallis))

                                totalAhorro = totalAhorro + CType(cod("importe_descuento"), Decimal)
                            Else
                                archivo.WriteLine((cod("TipoDescuento").substring(0, 28) & " " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(espacioFormaPago) & "  " & Format((CType(cod("importe_descuento"), Decimal) * -1), "n").PadLeft(totaldetallis))
                                totalAhorro = totalAhorro + CType(cod("importe_descuento"), Decimal)
                            End If
                        End If
                    Next
                    ' When there are no detailed global-discount rows, the whole Importe_Descuento
                    ' prints on a single "Descuento" line and is counted as savings.
                    If tmpTBDsctoGlobal.Rows.Count = 0 Then
                        archivo.WriteLine(("Descuento " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(espacioFormaPago) + "  " + Format(DirectCast(BE, Venta).Importe_Descuento, "n").PadLeft(totaldetallis))
                        totalAhorro = totalAhorro + DirectCast(BE, Venta).Importe_Descuento
                    End If
                End If

            End If


            Dim importe_efectivo As Decimal = 0
            For Each fp As DataRow In Tabla_FPV.Rows
                If fp("codigo_forma_pagoventa") = "000" Then

                    importe_efectivo = importe_efectivo + fp("importe_total")
                Else
                    importe_efectivo = importe_efectivo + fp("importe_total")


                End If
            Next

            ' The ICBPER tax and the exempt (EXO) amounts are summed from the item rows and
            ' written onto the sale entity. Callers that read BE after printing will therefore see
            ' these two values. Each one prints only when it is positive.
            Dim resul As Decimal = Tabla.AsEnumerable().Where(Function(row) row("codigo_impuesto").ToString = "ICBPER").Sum(Function(row) CDec(row("importe_impuesto")))
            DirectCast(BE, Venta).IMPORTE_ICBPER = resul

            Dim res As Decimal = Tabla.AsEnumerable().Where(Function(row) row("codigo_tipo_impuesto").ToString = "EXO").Sum(Function(row) CDec(row("importe_impuesto")))
            DirectCast(BE, Venta).Importe_InAfecto = res


            If DirectCast(BE, Venta).IMPORTE_ICBPER > 0 Then
                archivo.WriteLine(("ICBPER " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(espacioFormaPago) + "  " + Format(DirectCast(BE, Venta).IMPORTE_ICBPER, "n").PadLeft(totaldetallis))
            End If

            If DirectCast(BE, Venta).Importe_InAfecto > 0 Then
                archivo.WriteLine(("Inafecto " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(espacioFormaPago) + "  " + Format(DirectCast(BE, Venta).Importe_InAfecto, "n").PadLeft(totaldetallis))
            End If

            If DirectCast(BE, Venta).Importe_Residuo > 0 Then

                archivo.WriteLine(("Total " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(espacioFormaPago) + "  " + Format(DirectCast(BE, Venta).Importe_Total, "n").PadLeft(totaldetallis))

            Else
                archivo.WriteLine(("Total " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(espacioFormaPago) + "  " + Format(DirectCast(BE, Venta).Importe_Total, "n").PadLeft(totaldetallis))


            End If


            archivo.WriteLine(StrDup(8, "=").PadLeft(Cortedescripcion))
            ' The payment section prints one line per payment row, with a label in the
            ' espacioFormaPago column and the amount in the totals column.
            For Each cm As DataRow In Tabla_FPV.Rows


                If cm("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                    If Imp_Adelantado = 0 Then
                        If cm("abreviado") <> " " + ConfigurationManager.AppSettings("moneda_mn") Then
                            archivo.WriteLine(cm("abreviado").ToString.PadLeft(espacioFormaPago) + "  " + Format(cm("importe_total"), "n").PadLeft(totaldetallis))
                        Else
                            archivo.WriteLine(cm("forma_pagoventa").ToString.PadLeft(espacioFormaPago) + "  " + Format(cm("importe_total"), "n").PadLeft(totaldetallis))
                        End If
                    End If

                ElseIf cm("codigo_forma_pagoventa") = "001" And cm("codigo_moneda") = "02" Then
                    ' Foreign-currency cash (currency 02) shows the amount tendered in parentheses
                    ' after the label. The converted total is padded to totaldetallis, like the
                    ' other totals.
                    archivo.WriteLine((cm("abreviado") & "(" & Format(cm("importe"), "n") & ")").ToString.PadLeft(espacioFormaPago) + "  " + Format(cm("importe_total"), "n").PadLeft(totaldetallis))

                ElseIf cm("codigo_forma_pagoventa") = "001" And cm("codigo_moneda") = "01" Then
                    archivo.WriteLine(cm("abreviado").ToString.PadLeft(espacioFormaPago) + "  " + Format(cm("importe_total"), "n").PadLeft(totaldetallis))

                Else
                    ' Rows with code 000 print the absolute value of their amount, so a negative
                    ' amount appears without its sign.
                    If cm("codigo_forma_pagoventa") = "000" Then
                        archivo.WriteLine(cm("abreviado").ToString.PadLeft(espacioFormaPago) + "  " + Format(Math.Abs(cm("importe_total")), "n").PadLeft(totaldetallis))

                    Else
                        If cm("abreviado") <> " " + ConfigurationManager.AppSettings("moneda_mn") Then
                            archivo.WriteLine(cm("abreviado").ToString.PadLeft(espacioFormaPago) + "  " + Format(cm("importe_total"), "n").PadLeft(totaldetallis))
                        Else
                            archivo.WriteLine(cm("forma_pagoventa").ToString.PadLeft(espacioFormaPago) + "  " + Format(cm("importe_total"), "n").PadLeft(totaldetallis))
                        End If
                    End If

                End If

            Next

            archivo.WriteLine(StrDup(Cortedescripcion, " "))


            ' "Cliente: " is 9 characters, and the name is cut to 31, so the line fits in 40
            ' characters.
            If Aux_Desc.Length > 31 Then
                archivo.WriteLine(("Cliente: " + Aux_Desc.Substring(0, 31)).PadRight(Cortedescripcion))
            Else
                archivo.WriteLine(("Cliente: " + Aux_Desc).PadRight(Cortedescripcion))
            End If

            ' Factura documents always print the RUC. Boleta documents print the DNI only when
            ' S_Total is above importe_doc_obligatorio_pos. For example, with a threshold of 700,
            ' a sale of 850 prints it and a sale of 700 does not.
            If DirectCast(BE, Venta).Codigo_Documento = "001" Or DirectCast(BE, Venta).Codigo_Documento = "067" Then
                archivo.WriteLine(("    RUC: " + Aux_Identidad).PadRight(Cortedescripcion))
            ElseIf DirectCast(BE, Venta).Codigo_Documento = "002" Or DirectCast(BE, Venta).Codigo_Documento = "068" Then
                If Convert.ToDouble(S_Total) > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                    archivo.WriteLine(("    DNI: " + Aux_Identidad).PadRight(Cortedescripcion))
                End If
            ElseIf DirectCast(BE, Venta).Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                archivo.WriteLine(("    RUC: " + Aux_Identidad).PadRight(Cortedescripcion))
            ElseIf DirectCast(BE, Venta).Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                If Convert.ToDouble(S_Total) > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                    archivo.WriteLine(("    DNI: " + Aux_Identidad).PadRight(Cortedescripcion))
                End If
            End If

            ' The savings banner appears only if the savings, rounded to cents, are above zero.
            ' For example, 28.004 prints as 28.
            If Math.Round(totalAhorro, 2) > 0 Then
                archivo.WriteLine(StrDup(Cortedescripcion, "="))
                archivo.WriteLine(Centrar_Impresion("UD. HA AHORRADO EN SU COMPRA " & ConfigurationManager.AppSettings("moneda_mn") & " " & Math.Round(totalAhorro, 2), Cortedescripcion))
                archivo.WriteLine(StrDup(Cortedescripcion, "="))

            End If

            archivo.WriteLine(StrDup(Cortedescripcion, " "))
            Dim CadenaCreden As String
            CadenaCreden = General.CredencialSistema.ToString
            ' The points block needs flag_pago_puntos to be "S" and idtarjeta to be above zero. If
            ' the rgPagaCon selector is visible, it must also be set to "P"; if it is hidden, the
            ' block prints without that check. Points earned are Importe_Total times
            ' porcentaje_puntos, so 200.00 at 0.05 prints "10.00".
            If ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then


                Dim nombretarjeta As String
                If (rgPagaCon.Visible) Then

                    If rgPagaCon.EditValue = "P" Then

                        nombretarjeta = BEParametrosPuntos.nombre_tarjeta
                        If idtarjeta > 0 Then
                            archivo.WriteLine(Centrar_Impresion(nombretarjeta, Cortedescripcion))

                            ' StrDup repeats only the first character of its string argument, so
                            ' this line is Cortedescripcion "=" signs wide, the same as the
                            ' single-character rules.
                            archivo.WriteLine(StrDup(Cortedescripcion, "========================================"))

                            archivo.WriteLine(StrDup(Cortedescripcion, " "))
                            archivo.WriteLine(Centrar_Impresion("PUNTOS APLICADOS EN EL DSCTO:" & puntos_consumidos, Cortedescripcion))
                            archivo.WriteLine(Centrar_Impresion("GANO " + Format(DirectCast(BE, Venta).Importe_Total * porcentaje_puntos, "0.00") + " PUNTOS " + nombretarjeta + " POR SU COMPRA", Cortedescripcion))
                            archivo.WriteLine(StrDup(Cortedescripcion, " "))
                            archivo.WriteLine(StrDup(Cortedescripcion, "========================================"))
                        End If


                    End If
                Else

                    nombretarjeta = BEParametrosPuntos.nombre_tarjeta
                    If idtarjeta > 0 Then
                        archivo.WriteLine(Centrar_Impresion(nombretarjeta, Cortedescripcion))

                        archivo.WriteLine(StrDup(Cortedescripcion, "========================================"))

                        archivo.WriteLine(StrDup(Cortedescripcion, " "))
                        archivo.WriteLine(Centrar_Impresion("PUNTOS APLICADOS EN EL DSCTO:" & puntos_consumidos, Cortedescripcion))
                        archivo.WriteLine(Centrar_Impresion("GANO " + Format(DirectCast(BE, Venta).Importe_Total * porcentaje_puntos, "0.00") + " PUNTOS " + nombretarjeta + " POR SU COMPRA", Cortedescripcion))
                        archivo.WriteLine(StrDup(Cortedescripcion, " "))
                        archivo.WriteLine(StrDup(Cortedescripcion, "========================================"))

                    End If

                End If

            End If

            ' The voucher numbers in the setting are copied into numero_vales and split on commas.
            ' Empty pieces are skipped, because comparing a string with Nothing treats Nothing as
            ' "", so "A1,,B2" prints two voucher lines. Every voucher line uses the same
            ' importe_vale and fecha_caducidad.
            If ConfigurationManager.AppSettings("numero_vales") <> "" Then
                numero_vales = ConfigurationManager.AppSettings("numero_vales")
                archivo.WriteLine(StrDup(Cortedescripcion, " "))
                archivo.WriteLine(StrDup(Cortedescripcion, "========================================"))
                archivo.WriteLine(Centrar_Impresion("USTED GANO " & BEVale.cantidad_vales & " VALE(S) DE CONSUMO", Cortedescripcion))
                archivo.WriteLine(StrDup(Cortedescripcion, "========================================"))

                Dim vales() As String = numero_vales.Split(",")

                For Each v As String In vales

                    If v <> Nothing Then
                        Dim cadVale As String = "VALE:" & v & "   S/ " & Format(importe_vale, "0.00") & "   VENCE:" & Format(fecha_caducidad, "dd/MM/yyyy")
                        archivo.WriteLine(Centrar_Impresion(cadVale, Cortedescripcion))
                    End If
                Next
                archivo.WriteLine(StrDup(Cortedescripcion, "========================================"))
                archivo.WriteLine(StrDup(Cortedescripcion, " "))
                archivo.WriteLine(Centrar_Impresion("RESTRICCIONES", Cortedescripcion))
                archivo.WriteLine(StrDup(Cortedescripcion, "========================================"))
                Dim restricciones_vale As String
                ' The restriction text comes from the first row of TBValesAutomaticos, so that
                ' table must have at least one row whenever numero_vales is set. Each
                ' "|"-separated part prints on its own line.
                restricciones_vale = TBValesAutomaticos.Rows(0)("restricciones")

                Dim valess() As String

                valess = restricciones_vale.Split("|")
                Dim i As Integer = 0
                For i = i To valess.Length - 1
                    archivo.WriteLine(Centrar_Impresion(valess(i), Cortedescripcion))
                Next


                archivo.WriteLine("")

                archivo.WriteLine(StrDup(Cortedescripcion, "========================================"))

                ' These 20 lines draw an empty box. Each line is a "|" followed by a second "|"
                ' padded to Cortedescripcion - 1, so on a 44-wide layout the two bars sit in the
                ' first and 44th columns.
                For j = 1 To 20
                    archivo.Write("|")
                    archivo.WriteLine("|".PadLeft(Cortedescripcion - 1))
                Next

                archivo.WriteLine(StrDup(Cortedescripcion, "========================================"))


            End If

            archivo.WriteLine(StrDup(Cortedescripcion, " "))
            ' The date comes from the sale, while the time is read from the clock at the moment of
            ' printing.
            archivo.WriteLine(("Usuario: " + ConfigurationManager.AppSettings("usuario_id")).PadRight(espaciosUsuario) + (DirectCast(BE, Venta).Fecha.Date & " " & Format(Now, "H:mm")).PadLeft(totaldetallisFormapago))

            If Vend_Codigo > 0 Then
                archivo.WriteLine(("Vendedor: " + Vend_Desc).PadRight(Cortedescripcion))
            End If


            '-----------------------INICIO EMISION DE LOGO FUNDACION DONACION
            If import_doc = 1 Then

                archivo.WriteLine(StrDup(Cortedescripcion, "="))
                archivo.WriteLine(Centrar_Impresion("Gracias por tu donación", Cortedescripcion))
                archivo.WriteLine(Centrar_Impresion("a la Fundación Ponle Corazón", Cortedescripcion))
                archivo.WriteLine(Centrar_Impresion("con tu ayuda lograremos vencer", Cortedescripcion))
                archivo.WriteLine(Centrar_Impresion("la batalla contra el cáncer.", Cortedescripcion))
                archivo.WriteLine(StrDup(Cortedescripcion, "="))

                ' The literal marker line LOGODONACION is written into the file as text, followed
                ' by thirteen blank lines.
                archivo.WriteLine("LOGODONACION")

                archivo.WriteLine(StrDup(Cortedescripcion, " "))
                archivo.WriteLine(StrDup(Cortedescripcion, " "))
                archivo.WriteLine(StrDup(Cortedescripcion, " "))
                archivo.WriteLine(StrDup(Cortedescripcion, " "))
                archivo.WriteLine(StrDup(Cortedescripcion, " "))
                archivo.WriteLine(StrDup(Cortedescripcion, " "))
                archivo.WriteLine(StrDup(Cortedescripcion, " "))
                archivo.WriteLine(StrDup(Cortedescripcion, " "))
                archivo.WriteLine(StrDup(Cortedescripcion, " "))
                archivo.WriteLine(StrDup(Cortedescripcion, " "))
                archivo.WriteLine(StrDup(Cortedescripcion, " "))
                archivo.WriteLine(StrDup(Cortedescripcion, " "))
                archivo.WriteLine(StrDup(Cortedescripcion, " "))

            End If

            archivo.WriteLine(StrDup(Cortedescripcion, "="))
            archivo.WriteLine(Centrar_Impresion("DOCUMENTO CONTIENE " & TotalCant & " ARTICULO(S)", Cortedescripcion))
            archivo.WriteLine(StrDup(Cortedescripcion, "="))

            ' The cross-promotion title and conditions come from the first row of
            ' TBPromocionesCruzadas and are split on "|", followed by a box and the client
            ' identity. Unlike the identity block after the payments, this check lists only 001
            ' and 002 among the fixed codes.
            If nroPromocionesCruzadas > 0 Then

                archivo.WriteLine("")
                archivo.WriteLine("")
                archivo.WriteLine(StrDup(Cortedescripcion, "="))
                Dim titulo As String = TBPromocionesCruzadas.Rows(0)("titulo")
                Dim tit() As String

                tit = titulo.Split("|")
                Dim a As Integer = 0

                For a = a To tit.Length - 1
                    archivo.WriteLine(Centrar_Impresion(tit(a), Cortedescripcion))
                Next
                archivo.WriteLine(StrDup(Cortedescripcion, "="))

                Dim condiciones As String
                condiciones = TBPromocionesCruzadas.Rows(0)("condiciones")

                Dim cond() As String

                cond = condiciones.Split("|")
                Dim b As Integer = 0
                For b = b To cond.Length - 1
                    archivo.WriteLine(Centrar_Impresion(cond(b), Cortedescripcion))
                Next


                archivo.WriteLine("")

                archivo.WriteLine(StrDup(Cortedescripcion, "========================================"))


                For e = 1 To 20
                    archivo.Write("|")
                    archivo.WriteLine("|".PadLeft(Cortedescripcion - 1))
                Next

                archivo.WriteLine(StrDup(Cortedescripcion, "========================================"))

                If Aux_Desc.Length > 31 Then
                    archivo.WriteLine(("Cliente: " + Aux_Desc.Substring(0, 31)).PadRight(Cortedescripcion))
                Else
                    archivo.WriteLine(("Cliente: " + Aux_Desc).PadRight(Cortedescripcion))
                End If

                If DirectCast(BE, Venta).Codigo_Documento = "001" Then
                    archivo.WriteLine(("    RUC: " + Aux_Identidad).PadRight(Cortedescripcion))
                ElseIf DirectCast(BE, Venta).Codigo_Documento = "002" Then
                    If Convert.ToDouble(S_Total) > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                        archivo.WriteLine(("    DNI: " + Aux_Identidad).PadRight(Cortedescripcion))
                    End If
                ElseIf DirectCast(BE, Venta).Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                    archivo.WriteLine(("    RUC: " + Aux_Identidad).PadRight(Cortedescripcion))
                ElseIf DirectCast(BE, Venta).Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                    If Convert.ToDouble(S_Total) > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                        archivo.WriteLine(("    DNI: " + Aux_Identidad).PadRight(Cortedescripcion))
                    End If
                End If

            End If

            'añadiendo las lineas de observacion que se desea imprimir en los documentos
            Dim obs As String = ""
            ' The observation text is the comentario of the last matching TBDocumentos row. Only
            ' when that text is not empty does observacion_documentos, if set, replace it. Each
            ' "|"-separated part then prints on its own line.
            For Each row As DataRow In TBDocumentos.Select("codigo_documento='" + DirectCast(BE, Venta).Codigo_Documento + "'")
                obs = row("comentario")
            Next
            Dim lineas() As String

            If obs <> "" Then
                If ConfigurationManager.AppSettings("observacion_documentos") <> "" Then
                    obs = ConfigurationManager.AppSettings("observacion_documentos")
                End If
                lineas = obs.Split("|")
                If lineas.Length > 2 Then


                    For r = 0 To lineas.Length - 1

                        archivo.WriteLine(Centrar_Impresion(lineas(r), Cortedescripcion))

                    Next

                ElseIf lineas.Length = 2 Then
                    archivo.WriteLine(Centrar_Impresion(lineas(0), Cortedescripcion))
                    archivo.WriteLine(Centrar_Impresion(lineas(1), Cortedescripcion))

                ElseIf lineas.Length = 1 Then
                    archivo.WriteLine(Centrar_Impresion(lineas(0), Cortedescripcion))

                ElseIf lineas.Length = 0 Then
                    archivo.WriteLine(Centrar_Impresion(lineas(0), Cortedescripcion))

                End If

            End If



            ' Only the electronic route adds the resolution lines, the text that depends on the
            ' document type, and the URLSunat line. The same wording is also passed to
            ' printer.TextoIzquierda.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

                archivo.WriteLine(StrDup(Cortedescripcion, " "))
                archivo.WriteLine(StrDup(Cortedescripcion, "="))
                archivo.WriteLine("Autorizado Mediante")
                archivo.WriteLine("Resolución Nro : " + ConfigurationManager.AppSettings("RISunat") + "/SUNAT")

                If DirectCast(BE, Venta).Codigo_Documento = "001" Or DirectCast(BE, Venta).Codigo_Documento = "067" Then
                    archivo.WriteLine("Representación Impresa de la factura ")
                    archivo.WriteLine("de venta Electrónica, para consultar   ")
                    archivo.WriteLine("el documento ingrese a : ")

                ElseIf DirectCast(BE, Venta).Codigo_Documento = "002" Or DirectCast(BE, Venta).Codigo_Documento = "068" Then
                    archivo.WriteLine("Representación Impresa de la boleta ")
                    archivo.WriteLine("de venta Electrónica, para consultar   ")
                    archivo.WriteLine("el documento ingrese a : ")

                ElseIf DirectCast(BE, Venta).Codigo_Documento = "003" Or DirectCast(BE, Venta).Codigo_Documento = "069" Then
                    archivo.WriteLine("Representación Impresa de la nota de crédito ")
                    archivo.WriteLine("Electrónica, para consultar   ")
                    archivo.WriteLine("el documento ingrese a : ")
                End If

                If DirectCast(BE, Venta).Codigo_Documento = "001" Or DirectCast(BE, Venta).Codigo_Documento = "067" Then
                    printer.TextoIzquierda("Representación Impresa de ls factura de venta Electrónica, para consultar el documento ingrese a : ")
                End If
                If DirectCast(BE, Venta).Codigo_Documento = "002" Or DirectCast(BE, Venta).Codigo_Documento = "068" Then
                    printer.TextoIzquierda("Representación Impresa de la boleta de venta Electrónica, para consultar el documento ingrese a : ")
                End If
                If DirectCast(BE, Venta).Codigo_Documento = "003" Or DirectCast(BE, Venta).Codigo_Documento = "069" Then
                    printer.TextoIzquierda("Representación Impresa de la nota de crédito Electrónica, para consultar el documento ingrese a : ")
                End If

                archivo.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("URLSunat"), Cortedescripcion))
                archivo.WriteLine(StrDup(Cortedescripcion, " "))

                If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                    ' Only the dot-matrix layout prints the summary value, read for this
                    ' transaction through the program's connection, as the Peruvian quick sale reads it.
                    archivo.WriteLine("V.RESUMEN :" + printer.getValorResumen(DirectCast(BE, Venta).Idtransaccion, General.Conexion))
                    archivo.WriteLine(StrDup(Cortedescripcion, " "))

                End If

                archivo.WriteLine(StrDup(Cortedescripcion, "="))
                archivo.WriteLine(StrDup(Cortedescripcion, " "))
            End If

            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then
                ' The closing escape sequences are written after all the receipt content and
                ' before the file is closed, so they come last in what reaches the port.
                archivo.WriteLine(Chr(27) + "d" + Chr(8))
                archivo.WriteLine(Chr(27) + "i")
            End If

            ' Closing here flushes the writer and releases the file before the print command or
            ' ImpresionTicket_BL reads it.
            archivo.Close()

            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then
                If Imprimir Then
                    ' Shell returns without waiting for the print command, so the fixed
                    ' three-second pause keeps this method from returning while the copy to the
                    ' port is still running. The file is sent only when Imprimir is True; the
                    ' electronic path below follows the same flag.
                    Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") + " " + Chr(34) & vNuevoNombre & Chr(34), AppWinStyle.Hide)
                    System.Threading.Thread.Sleep(3000)
                End If
            End If


            ' The electronic route prints through ImpresionTicket_BL. The non-matrix layout first
            ' looks for the document's bitmap under the PDF setting, named after nrodocfactcx. An
            ' existing bitmap is opened and disposed straight away; a missing one is requested
            ' from printer.getSetImage using the transaction id and that path.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Dim print As New ImpresionTicket_BL
                If ConfigurationManager.AppSettings("IsMatricial").Equals("0") Then
                    Dim rutaURL As String = ConfigurationSettings.AppSettings("PDF").ToString.Trim
                    Dim Urlbitmap As String = rutaURL + "\\" + nrodocfactcx + ".bmp"
                    Dim imagen_doc As Image = Nothing
                    LiberarMemoria.Liberar()
                    If File.Exists(Urlbitmap) Then
                        imagen_doc = Image.FromFile(Urlbitmap)
                        imagen_doc.Dispose()
                        LiberarMemoria.Liberar()
                    Else
                        printer.getSetImage(DirectCast(BE, Venta).Idtransaccion, Urlbitmap, General.Conexion)
                        LiberarMemoria.Liberar()
                    End If
                End If
                If Imprimir Then
                    ' Arguments passed, in order: the text file, the document number, the raw
                    ' IsMatricial setting and 0.
                    print.ImprimirTicket(vNuevoNombre, nrodocfactcx, ConfigurationManager.AppSettings("IsMatricial"), 0)
                End If
                LiberarMemoria.Liberar()

            End If

        Catch ex As Exception
            ' The writer is closed here if an error happened while it was open, so the file is not
            ' left locked. The message shown to the user includes the exception text.
            If archivo IsNot Nothing Then archivo.Close()
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
        ' This call runs after both success and failure, because it sits outside the Try block.
        LiberarMemoria.Liberar()
    End Sub
End Class
