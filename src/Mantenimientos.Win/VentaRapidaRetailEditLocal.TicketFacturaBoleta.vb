' Builds the printed text of a sale receipt (factura, boleta or ticket) line by line in a text
' file, then sends that file to a printer. The method takes the sale header from BE, the item rows
' from Tabla, the payment rows from Tabla_FPV and the discount rows from TablaDescuento, all held
' as form state, and reads further values from the application configuration. It first picks a set
' of column widths from two settings, electronic invoicing (only when Imprimir is True) and
' dot-matrix, and every later line is padded to those widths. After writing the header, items,
' totals, payments, customer, vouchers, cross-promotion and comment blocks, it closes the file and
' either shells it to a printer port or hands it to ImpresionTicket_BL. Any exception closes the
' file and shows an alert instead of propagating.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Math
Imports System.IO
Imports System.IO.Ports
Imports System.Configuration
Imports System.Threading
Imports Reportes.Win
Imports DevExpress.XtraReports.UI
Imports SPM
Imports System.Drawing.Printing
Imports System.Text

Partial Public Class VentaRapidaRetailEditLocal
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes one receipt for the current sale in BE. When Imprimir is False, the file is still
    ''' written, but with the plain-printer widths and without the drawer or print-mode codes; in
    ''' electronic mode it is still passed to ImpresionTicket_BL at the end.
    ''' </summary>
    Public Sub Imprimir_Ticket_FT_BV(ByVal NroDoc As String, ByVal Imprimir As Boolean)
        ' Declared outside the Try so that the Catch block can close a half-written file.
        Dim arch As StreamWriter = Nothing
        Try
            Dim NumeroDocumento As String = String.Empty
            ' Used for the electronic cash drawer, the dot-matrix summary value and the receipt
            ' image.
            Dim im As New ImprimirTicket
            ' Running total of customer savings from item promotions and global discounts, printed
            ' near the end when it rounds to more than zero.
            Dim importePromocion As Decimal = 0

            Dim codigo_doc As String
            Dim nombre_doc As String
            ' Set to 1 when any item name contains "PONLE"; this triggers the donation block
            ' further down.
            Dim ValidaPonleCorazon As Integer = 0
            ' Sum of item quantities, not a count of rows: rows with quantities 2 and 3 give 5.
            Dim CantArticulo As Integer = 0
            Dim longitud As Integer
            Dim longi As Integer
            Dim largoCampoProducto As Integer 'Espacio para el Producto 
            Dim longiCampoCant As Integer
            Dim longiCampoP_unit As Integer
            Dim longiCampoTotal As Integer
            Dim altoCant As Integer
            Dim altoCantLC As Integer
            Dim rutaArchivo As String

            ' Electronic mode applies only when the setting is "1" and Imprimir is True; otherwise
            ' the Else branch widths are used, even on an electronic install.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") And Imprimir Then
                If ConfigurationManager.AppSettings("idempresa") = 4 Then
                    ConfigurationManager.AppSettings.Set("razon_social_pos", "COMERCIAL MODELO S.A.")
                End If

                ' Maps the document type code to a printed label and a series prefix. Codes not
                ' listed here leave both variables unset.
                Select Case BE.Codigo_Documento
                    Case "068"
                        nombre_doc = "Boleta de Venta Electrónica : "
                        codigo_doc = "B"
                    Case "067"
                        nombre_doc = "Factura Electrónica : "
                        codigo_doc = "F"
                    Case "002"
                        nombre_doc = "Boleta Venta : "
                        codigo_doc = "BV"
                    Case "001"
                        nombre_doc = "Factura : "
                        codigo_doc = "FT"
                    Case "025"
                        nombre_doc = "Ticket Boleta : "
                        codigo_doc = "TB"
                    Case "024"
                        nombre_doc = "Ticket Factura : "
                        codigo_doc = "TF"
                End Select
                ' For example, code "067" with series 1 and document "123" gives "F001-0000123".
                ' Val reads the leading digits of the stored number.
                NumeroDocumento = String.Concat(codigo_doc, Format(BE.Numero_Serie, "000"), "-", Format(Val(BE.Numero_Documento), "0000000"))
                ' The widths add up to longitud: product 19 + quantity 5 + unit price 8 + total 9,
                ' plus three separating spaces, gives 44.
                longitud = 44
                longi = 55 'Altura maxima de impresión
                largoCampoProducto = 19 'Espacio para Productos un Producto mas Largo
                longiCampoCant = 5
                longiCampoP_unit = 8
                longiCampoTotal = 9
                ' Total lines are a label right-aligned to altoCant, two spaces and the amount
                ' padded to longiCampoTotal: 33 + 2 + 9 = 44. The user line pads to altoCantLC and
                ' then to largoCampoProducto: 25 + 19 = 44.
                altoCant = 33 'Espacio de los Totales en los mensajes
                altoCantLC = 25

                If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                    ' Dot-matrix layout: 16 + 5 + 8 + 6 + 3 spaces = 38 for item lines, and 30 + 2
                    ' + 6 = 38 for total lines.
                    longitud = 38
                    longi = 40
                    largoCampoProducto = 16
                    longiCampoCant = 5
                    longiCampoP_unit = 8
                    longiCampoTotal = 6
                    altoCant = 30
                    altoCantLC = 20

                End If
            Else
                ' Plain-printer layout: 16 + 5 + 8 + 8 + 3 spaces = 40 for item lines, 30 + 2 + 8
                ' = 40 for total lines, and 24 + 16 = 40 for the user line.
                longitud = 40
                longi = 40
                largoCampoProducto = 16
                longiCampoCant = 5
                longiCampoP_unit = 8
                longiCampoTotal = 8
                altoCant = 30
                altoCantLC = 24
            End If


            ' Seeds Rnd so that each file name ends in a different random fraction in [0, 1), such
            ' as the folder followed by "0.7055475.txt", which keeps successive tickets from
            ' sharing a file.
            Randomize()
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") And Imprimir Then
                rutaArchivo = ConfigurationManager.AppSettings("TXT") & Rnd() & ".txt"
                ' The electronic file is opened in append mode with UTF-16 encoding. The
                ' plain-printer file below is created or overwritten as UTF-8.
                arch = New StreamWriter(rutaArchivo, True, System.Text.Encoding.Unicode)
            Else
                rutaArchivo = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
                arch = File.CreateText(rutaArchivo)
            End If

            Dim Rows() As DataRow
            ' A payment with code '001' opens the cash drawer. On a plain printer this is done by
            ' the ESC/POS "ESC p" pulse command written into the file; in electronic mode the
            ' drawer is opened directly through im.
            Rows = Tabla_FPV.Select("codigo_forma_pagoventa='001'")
            If Rows.Length > 0 Then
                If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") And Imprimir Then
                    arch.WriteLine(ChrW(27) & "p" & 0)
                ElseIf ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") And Imprimir Then
                    im.AbreCajon()
                End If
            End If

            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") And Imprimir Then
                ' ESC ! selects the ESC/POS print mode for the store name line. The ESC @ written
                ' right after that line resets the printer to its defaults, so the mode affects
                ' only that line.
                arch.WriteLine(Chr(27) + "!" + Chr(17)) 'DESHABILITA 2° CARACTER
            End If


            arch.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), longitud))
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") And Imprimir Then
                arch.WriteLine(Chr(27) + "@")
            End If
            arch.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), longitud))
            arch.WriteLine(Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), longitud))
            arch.WriteLine(Centrar_Impresion("AV. PRINCIPAL NRO. 100 INT. 200", longitud))
            arch.WriteLine(Centrar_Impresion("DISTRITO MODELO - CIUDAD - PROVINCIA", longitud))
            arch.WriteLine(Centrar_Impresion("-- LOCAL --", longitud))
            arch.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), longitud))
            arch.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos2"), longitud))
            arch.WriteLine(Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), longitud))
            ' A full-width rule of "=" characters.
            arch.WriteLine(StrDup(longitud, "="))
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") And Imprimir Then
                ' The label is written without a newline, and the number is right-aligned into the
                ' remaining width. With "Factura Electrónica : " (22 characters) and longitud 44,
                ' the number is padded to 22 so that the line ends at column 44.
                arch.Write(nombre_doc)
                arch.WriteLine(String.Concat(codigo_doc, Format(BE.Numero_Serie, "000"), "-", Format(Val(BE.Numero_Documento), "0000000")).PadLeft(longitud - nombre_doc.Length))
            Else
                ' "Ticket : " is 9 characters long, so the series and number are padded to
                ' longitud - 9 to end at the right edge.
                arch.WriteLine("Ticket : " & (BESerie.Abreviado & " " + Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")).PadLeft(longitud - 9))
            End If
            Dim cadenaTime As String = "Fecha  : "
            arch.Write(cadenaTime)
            ' Concatenating with "" turns the date into a string in the current culture's short
            ' format.
            arch.WriteLine((BE.Fecha.Date & "").PadLeft(longitud - cadenaTime.Length))
            arch.WriteLine(StrDup(longitud, "="))
            If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                arch.WriteLine("  Descripcion ".PadLeft(largoCampoProducto) & " " & " Cant.".PadLeft(longiCampoCant) & " " & "P.Unit. ".PadLeft(longiCampoP_unit) & " " & "Total  ".PadLeft(longiCampoTotal))
            Else
                arch.WriteLine("  Descripcion   ".PadLeft(largoCampoProducto) & " " & " Cant.".PadLeft(longiCampoCant) & " " & " P.Unit. ".PadLeft(longiCampoP_unit) & " " & " Total  ".PadLeft(longiCampoTotal))
            End If

            arch.WriteLine(StrDup(longitud, "="))

            ' One block per item: the code on its own line, then name, quantity, net unit price
            ' and line total, then any promotion lines.
            For Each Row As DataRow In Tabla.Rows
                If Row("producto").ToString().Contains("PONLE") Then
                    ValidaPonleCorazon = 1
                End If
                Dim precioSinIgvDetall As Decimal
                ' When redondea_igv_pos is "S", the net unit price is rounded to a whole number.
                ' Math.Round without digits rounds halves to even: a price of 10.00 with 15% off
                ' gives 8.50, which becomes 8, while the other branch keeps 8.50.
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then

                    precioSinIgvDetall = (Math.Round(Row("precio_unitario") - ((Row("porc_descuento") / 100) * (Row("precio_unitario")))))

                Else
                    precioSinIgvDetall = Row("precio_unitario") - ((Row("porc_descuento") / 100) * (Row("precio_unitario")))

                End If
                ' The product code gets its own line, padded to the full width.
                arch.WriteLine(Row("codigo_producto").ToString.PadRight(longitud))
                ' Names longer than the product field are cut to their first 16 characters and
                ' padded back to the field width. Amounts use the "n" format with group
                ' separators, and PadLeft never cuts them, so a wide amount pushes the line past
                ' longitud.
                If Row("producto").ToString().Length > largoCampoProducto Then
                    arch.WriteLine(Row("producto").ToString.Substring(0, 16).ToString.PadRight(largoCampoProducto) & " " & Format(Row("cantidad"), "n").PadLeft(longiCampoCant) & " " & Format(precioSinIgvDetall, "n").PadLeft(longiCampoP_unit) & " " & Format(precioSinIgvDetall * Row("cantidad"), "n").PadLeft(longiCampoTotal))
                    CantArticulo = CantArticulo + Row("cantidad")
                Else
                    arch.WriteLine(Row("producto").ToString.PadRight(largoCampoProducto) & " " & Format(Row("cantidad"), "n").PadLeft(longiCampoCant) & " " & Format(precioSinIgvDetall, "n").PadLeft(longiCampoP_unit) & " " & Format(precioSinIgvDetall * Row("cantidad"), "n").PadLeft(longiCampoTotal))
                    CantArticulo = CantArticulo + Row("cantidad")

                End If

                'Valida si posee promociones
                If Row("porc_descuento") > 0 Then
                    Dim flag As Boolean = False
                    ' Price after the first discount; the second discount is calculated on it. For
                    ' example, 100 with 20% off gives 80, and a second 10% then saves 8.
                    Dim precio As Decimal = Row("precio_unitario") - (Row("precio_unitario") * (Row("porc_descuento1") / 100))

                    ' Looks for the discount row that matches the item's product code, its motor
                    ' id and its total. The idmotor1 match prints and counts the first discount,
                    ' and the idmotor2 match does the same for the second. For example, 100.00 at
                    ' 20% prints "100.00 <description> 20.00% = 20.00" and adds 20 to the savings.
                    For Each FP As DataRow In TablaDescuento.Rows
                        If Row("codigo_producto") = FP("CODIGO_PRODUCTO") And Row("idmotor1") = FP("IDMOTOR") And Row("IMPORTE_TOTAL") = FP("importe_descuento") Then
                            ' Descriptions of 15 or more characters are cut to 15 characters. Rows
                            ' described as "PRECIO BLANCO" are not printed but are still added to
                            ' the savings.
                            If FP("DESCRIPCION").ToString().Length < 15 Then
                                If FP("DESCRIPCION") <> "PRECIO BLANCO" Then
                                    arch.WriteLine(Format(Row("precio_unitario"), "n") & " " & FP("DESCRIPCION") & " " & Format(Row("porc_descuento1"), "n") & "% = " & Format(Row("precio_unitario") * (Row("porc_descuento1") / 100), "n"))
                                End If

                                importePromocion = importePromocion + (Row("precio_unitario") * (Row("porc_descuento1") / 100))
                            Else
                                If FP("DESCRIPCION") <> "PRECIO BLANCO" Then
                                    arch.WriteLine(Format(Row("precio_unitario"), "n") & " " & FP("DESCRIPCION").substring(0, 15) & " " & Format(Row("porc_descuento1"), "n") & "% = " & Format(Row("precio_unitario") * (Row("porc_descuento1") / 100), "n"))
                                End If
                                importePromocion = importePromocion + (Row("precio_unitario") * (Row("porc_descuento1") / 100))
                            End If
                            flag = True
                        End If

                        ' The second-discount line shows the already discounted precio as its
                        ' base, not the list price.
                        If Row("codigo_producto") = FP("CODIGO_PRODUCTO") And Row("idmotor2") = FP("IDMOTOR") And Row("IMPORTE_TOTAL") = FP("importe_descuento") Then
                            If FP("DESCRIPCION").ToString().Length < 15 Then
                                arch.WriteLine(Format(precio, "n") & " " & FP("DESCRIPCION") & " " & Format(Row("porc_descuento2"), "n") & "% = " & Format(precio * (Row("porc_descuento2") / 100), "n"))
                                importePromocion = importePromocion + (precio * (Row("porc_descuento2") / 100))
                            Else
                                arch.WriteLine(Format(precio, "n") & " " & FP("DESCRIPCION").substring(0, 15) & " " & Format(Row("porc_descuento2"), "n") & "% = " & Format(precio * (Row("porc_descuento2") / 100), "n"))
                                importePromocion = importePromocion + (precio * (Row("porc_descuento2") / 100))
                            End If
                            flag = True
                        End If
                        ' Only the first discount row that matches either motor is used for each
                        ' item.
                        If flag = True Then
                            Exit For
                        End If
                    Next
                End If
            Next
            ' With an advance payment, each gift-card payment is listed right under the items as a
            ' negative line. Its label is padded to 30 characters, followed by " -" and the
            ' amount. When the short name is only a space and the currency symbol, the full
            ' payment name is printed instead.
            If Imp_Adelantado > 0 Then
                For Each rowFpv As DataRow In Tabla_FPV.Rows
                    If rowFpv("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                        If rowFpv("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                            arch.WriteLine(rowFpv("abreviado").ToString.PadLeft(30) + " -" + Format(rowFpv("importe_total"), "n").PadLeft(longiCampoTotal))
                        Else
                            arch.WriteLine(rowFpv("forma_pagoventa").ToString.PadLeft(30) + " -" + Format(rowFpv("importe_total"), "n").PadLeft(longiCampoTotal))
                        End If
                    End If
                Next
            End If

            ' A short 8-character rule, right-aligned over the amount column.
            arch.WriteLine(StrDup(8, "=").PadLeft(longitud))
            ' Invoice-type documents (001, 067 or the configured ticket-factura code) show the
            ' subtotal and IGV. The rate is printed with no decimals, so 18 gives "IGV (18%) ".
            If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Or BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                arch.WriteLine(("Sub Total " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(altoCant) + "  " + Format(BE.Importe_SubTotal, "n").PadLeft(longiCampoTotal))
                arch.WriteLine(("IGV (" & Format(CDec(ConfigurationManager.AppSettings("igv")), "f0") & "%) " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(altoCant) + "  " + Format(BE.Importe_Impuesto, "n").PadLeft(longiCampoTotal))
                ' With a global discount, the gross amount is shown before it. For example, a
                ' total of 118, no advance and a discount of 10 print "Importe 128.00" and "Dscto.
                ' Global -10.00".
                If BE.Importe_Descuento > 0.0 Then
                    arch.WriteLine(StrDup(8, "=").PadLeft(longitud))
                    arch.WriteLine(("Importe " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(altoCant) + "  " + Format((BE.Importe_Total - Imp_Adelantado) + BE.Importe_Descuento, "n").PadLeft(longiCampoTotal))
                    arch.WriteLine(("Dscto. Global " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(altoCant) + "  " + Format(BE.Importe_Descuento * (-1), "n").PadLeft(longiCampoTotal))
                End If
            Else
                ' Other documents show a tax-inclusive gross subtotal when there is a discount.
                ' For example, subtotal 100, tax 18, discount 10 and no advance give 128.00.
                If BE.Importe_Descuento > 0.0 Then
                    arch.WriteLine(("Sub Total " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(altoCant) + "  " + Format((BE.Importe_SubTotal - Imp_Adelantado) + BE.Importe_Descuento + BE.Importe_Impuesto, "n").PadLeft(longiCampoTotal))
                    ' Only discount rows with an empty product code are global discounts. Each one
                    ' is printed as a negative amount, with its description cut to 28 characters,
                    ' and is added to the savings.
                    For Each Row As DataRow In TablaDescuento.Rows
                        If Row("CODIGO_PRODUCTO") = "" Then
                            If Row("DESCRIPCION").ToString().Length < 28 Then
                                arch.WriteLine((Row("DESCRIPCION") & " " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(altoCant) & "  " & Format(CDec(Row("importe_descuento")) * (-1), "n").PadLeft(longiCampoTotal))
                                importePromocion = importePromocion + CDec(Row("importe_descuento"))
                            Else
                                arch.WriteLine((Row("DESCRIPCION").substring(0, 28) & " " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(altoCant) & "  " & Format(CDec(Row("importe_descuento")) * (-1), "n").PadLeft(longiCampoTotal))
                                importePromocion = importePromocion + CDec(Row("importe_descuento"))
                            End If
                        End If
                    Next
                    ' A single "Descuento" line taken from BE is printed only when the discount
                    ' table is completely empty. If that table has rows but none with an empty
                    ' code, no discount line is printed.
                    If TablaDescuento.Rows.Count = 0 Then
                        arch.WriteLine(("Descuento " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(altoCant) + "  " + Format(BE.Importe_Descuento, "n").PadLeft(longiCampoTotal))
                        importePromocion = importePromocion + BE.Importe_Descuento
                    End If

                End If

            End If
            '-----------CORRECTION IGV RESIDUO
            Dim registroajuste As Decimal = 0
            For Each row As DataRow In Tabla_FPV.Rows
                If row("codigo_forma_pagoventa") = "000" Then
                    registroajuste = registroajuste + row("importe_total")
                Else
                    registroajuste = registroajuste + row("importe_total")
                End If
            Next

            ' Overwrites BE.IMPORTE_ICBPER with price × quantity summed over items whose codisunat
            ' is "7152". For example, two items at 0.50 give 1.00. Field(Of Decimal) requires both
            ' columns to hold Decimal values.
            BE.IMPORTE_ICBPER = Tabla.AsEnumerable.Where(Function(ro1) ro1.Field(Of String)("codisunat").ToString.Equals("7152")).Sum(Function(row) row.Field(Of Decimal)("precio_unitario") * row.Field(Of Decimal)("cantidad"))

            ' Overwrites BE.Importe_InAfecto with the same sum, taken over items whose
            ' tipo_impuesto is "3".
            BE.Importe_InAfecto = Tabla.AsEnumerable.Where(Function(ro1) ro1.Field(Of String)("tipo_impuesto").ToString.Equals("3")).Sum(Function(row) row.Field(Of Decimal)("precio_unitario") * row.Field(Of Decimal)("cantidad"))


            ' ICBPER and OP. INAFECTA lines appear only when their sums are positive. Exonerated
            ' and free operations are always printed as 0.00.
            If BE.IMPORTE_ICBPER > 0 Then
                arch.WriteLine(("ICBPER " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(altoCant) + "  " + Format(BE.IMPORTE_ICBPER, "n").PadLeft(longiCampoTotal))
            End If
            arch.WriteLine(("OP. EXONERADA " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(altoCant) + "  " + Format(0, "n").PadLeft(longiCampoTotal))
            arch.WriteLine(("OP. GRATUITA " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(altoCant) + "  " + Format(0, "n").PadLeft(longiCampoTotal))
            If BE.Importe_InAfecto > 0 Then
                arch.WriteLine(("OP. INAFECTA " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(altoCant) + "  " + Format(BE.Importe_InAfecto, "n").PadLeft(longiCampoTotal))
            End If

            ' The taxable base and the IGV come straight from BE, not from the item sums above.
            arch.WriteLine(("OP. GRAVADA " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(altoCant) + "  " + Format(BE.Importe_SubTotal, "n").PadLeft(longiCampoTotal))
            arch.WriteLine(("OP. I.G.V. " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(altoCant) + "  " + Format(BE.Importe_igv, "n").PadLeft(longiCampoTotal))
            If BE.Importe_Residuo > 0 Then
                arch.WriteLine(("Total " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(altoCant) + "  " + Format(BE.Importe_Total, "n").PadLeft(longiCampoTotal))

            Else
                arch.WriteLine(("Total " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(altoCant) + "  " + Format(BE.Importe_Total, "n").PadLeft(longiCampoTotal))

            End If
            arch.WriteLine(StrDup(8, "=").PadLeft(longitud))
            Dim save_importe As Decimal = 0
            ' Lists each payment. When there was no advance payment, gift cards appear here;
            ' otherwise they were listed above the totals. Each gift card therefore appears in
            ' only one of the two places.
            For Each row As DataRow In Tabla_FPV.Rows
                If row("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                    If Imp_Adelantado = 0 Then
                        If row("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                            arch.WriteLine(row("abreviado").ToString.PadLeft(altoCant) + "  " + Format(row("importe_total"), "n").PadLeft(longiCampoTotal))
                        Else
                            arch.WriteLine(row("forma_pagoventa").ToString.PadLeft(altoCant) + "  " + Format(row("importe_total"), "n").PadLeft(longiCampoTotal))
                        End If

                    End If
                Else
                    ' Cash in currency "02" shows the tendered amount in brackets after its short
                    ' name, with the converted total padded to the unit-price width. For example,
                    ' the short name followed by "(10.00)".
                    If row("codigo_forma_pagoventa") = "001" And row("codigo_moneda") = "02" Then
                        arch.WriteLine((row("abreviado") & "(" & Format(row("importe"), "n") & ")").ToString.PadLeft(altoCant) + "  " + Format(row("importe_total"), "n").PadLeft(longiCampoP_unit))
                    ElseIf row("codigo_forma_pagoventa") = "001" And row("codigo_moneda") = "01" Then
                        arch.WriteLine(row("abreviado").ToString.PadLeft(altoCant) + "  " + Format(row("importe_total"), "n").PadLeft(longiCampoTotal))
                    Else

                        ' Payment code "000" is printed as an absolute value, so a stored -5.00
                        ' appears as 5.00.
                        If row("codigo_forma_pagoventa") = "000" Then
                            arch.WriteLine(row("abreviado").ToString.PadLeft(altoCant) + "  " + Format(Math.Abs(row("importe_total")), "n").PadLeft(longiCampoTotal))
                        Else
                            If row("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                                arch.WriteLine(row("abreviado").ToString.PadLeft(altoCant) + "  " + Format(row("importe_total"), "n").PadLeft(longiCampoTotal))
                            Else
                                arch.WriteLine(row("forma_pagoventa").ToString.PadLeft(altoCant) + "  " + Format(row("importe_total"), "n").PadLeft(longiCampoTotal))
                            End If
                        End If
                    End If
                End If
            Next
            arch.WriteLine(StrDup(longitud, " "))
            ' "Cliente: " is 9 characters long, so cutting the name to 31 keeps the line within 40
            ' characters.
            If Aux_Desc.Length > 31 Then
                arch.WriteLine(("Cliente: " + Aux_Desc.Substring(0, 31)).PadRight(longitud))
            Else
                arch.WriteLine(("Cliente: " + Aux_Desc).PadRight(longitud))
            End If

            ' Invoices always print the RUC. Boletas print the DNI only when S_Total exceeds the
            ' configured amount at which the document becomes required.
            If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Then
                arch.WriteLine(("    RUC: " + Aux_Identidad).PadRight(longitud))
            ElseIf BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068" Then
                If S_Total > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                    arch.WriteLine(("    DNI: " + Aux_Identidad).PadRight(longitud))
                End If
            ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                arch.WriteLine(("    RUC: " + Aux_Identidad).PadRight(longitud))
            ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                If S_Total > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                    arch.WriteLine(("    DNI: " + Aux_Identidad).PadRight(longitud))
                End If
            End If

            ' The savings are rounded to two decimals both for the test and for the printed
            ' amount, which is joined with & and so uses the default decimal text.
            If Decimal.Round(importePromocion, 2) > 0 Then

                arch.WriteLine(StrDup(longitud, "="))
                arch.WriteLine(Centrar_Impresion("UD. HA AHORRADO EN SU COMPRA " + ConfigurationManager.AppSettings("moneda_mn") + " " & Decimal.Round(importePromocion, 2), longitud))
                arch.WriteLine(StrDup(longitud, "="))
            End If

            Dim tblVales As New DataTable
            Dim valesBL As New ValesConsumo_BL
            ' Loads the consumption vouchers linked to this cash movement from local storage. They
            ' are printed only when vouchers exist and TBValesAutomaticos has rows, because its
            ' first row supplies the restrictions text.
            tblVales = valesBL.traerPorIDTransaccionLocal(_Codigo_Movimiento_Caja)

            Dim cantVales As Integer = tblVales.Rows.Count

            If cantVales > 0 And TBValesAutomaticos.Rows.Count > 0 Then

                arch.WriteLine(StrDup(longitud, " "))
                ' StrDup with a string argument uses only its first character, so this gives
                ' longitud "=" characters, just as the single "=" form does.
                arch.WriteLine(StrDup(longitud, "========================================"))
                arch.WriteLine(Centrar_Impresion("USTED GANO " & cantVales & " VALE(S) DE CONSUMO", longitud))
                arch.WriteLine(StrDup(longitud, "========================================"))
                For Each fila In tblVales.Rows
                    If True Then
                        Dim dat_numero_vale As String = fila("numero_vale")
                        Dim dat_importe As Decimal = fila("importe")
                        Dim dat_fecha_caducidad As Date = fila("fecha_caducidad")
                        ' Each voucher line has the number, the amount with two decimals, and the
                        ' expiry date as dd/MM/yyyy, centred on the ticket.
                        Dim texto As String = "VALE:" + dat_numero_vale + "   S/ " + Format(dat_importe, "0.00") + "   VENCE:" + Format(dat_fecha_caducidad, "dd/MM/yyyy")
                        arch.WriteLine(Centrar_Impresion(texto, longitud))
                    End If
                Next
                arch.WriteLine(StrDup(longitud, "========================================"))
                arch.WriteLine(StrDup(longitud, " "))
                arch.WriteLine(Centrar_Impresion("RESTRICCIONES", longitud))
                arch.WriteLine(StrDup(longitud, "========================================"))

                ' The restrictions come from the first automatic-voucher row, and each
                ' "|"-separated part is printed as its own centred line.
                Dim cadenaOriginal As String = TBValesAutomaticos.Rows(0)("restricciones")


                ' Dividir la cadena usando el carácter "|"
                Dim cadenasDivididas As String() = cadenaOriginal.Split("|")
                For i As Integer = 0 To cadenasDivididas.Length - 1
                    arch.WriteLine(Centrar_Impresion(cadenasDivididas(i), longitud))
                Next

                arch.WriteLine("")
                arch.WriteLine(StrDup(longitud, "========================================"))
                ' Draws a box of 20 rows with "|" at both edges. The second "|" is padded to
                ' longitud - 1, so each row is exactly longitud characters wide.
                For d As Integer = 1 To 20
                    arch.Write("|")
                    arch.WriteLine("|".PadLeft(longitud - 1))
                Next

                arch.WriteLine(StrDup(longitud, "========================================"))
            End If
            arch.WriteLine(StrDup(longitud, " "))
            ' The user id is padded to altoCantLC, followed by the sale date and the current time
            ' in 24-hour "H:mm" form, right-aligned in the product field width.
            arch.WriteLine(("Usuario: " & ConfigurationManager.AppSettings("usuario_id")).PadRight(altoCantLC) & (BE.Fecha.Date & " " & Format(Now, "H:mm")).PadLeft(largoCampoProducto))
            ' Two vendor lines can appear, one from the vendor code and description and one from
            ' Nombre_Vendedor.
            If Vend_Codigo > 0 Then
                arch.WriteLine(("Vendedor: " & Vend_Desc).PadRight(longitud))
            End If

            If Nombre_Vendedor.Length > 0 Then
                arch.WriteLine(("Vendedor: " & Nombre_Vendedor).PadRight(longitud))
            End If

            ' Written only when an item name contained "PONLE": a thank-you message, the literal
            ' token "LOGODONACION" on its own line, and then 13 blank lines of width longitud.
            If ValidaPonleCorazon = 1 Then
                arch.WriteLine(StrDup(longitud, "="))
                arch.WriteLine(Centrar_Impresion("Gracias por tu donación", longitud))
                arch.WriteLine(Centrar_Impresion("a la Fundación Ponle Corazón", longitud))
                arch.WriteLine(Centrar_Impresion("con tu ayuda lograremos vencer", longitud))
                arch.WriteLine(Centrar_Impresion("la batalla contra el cáncer.", longitud))
                arch.WriteLine(StrDup(longitud, "="))

                arch.WriteLine("LOGODONACION")

                arch.WriteLine(StrDup(longitud, " "))
                arch.WriteLine(StrDup(longitud, " "))
                arch.WriteLine(StrDup(longitud, " "))
                arch.WriteLine(StrDup(longitud, " "))
                arch.WriteLine(StrDup(longitud, " "))
                arch.WriteLine(StrDup(longitud, " "))
                arch.WriteLine(StrDup(longitud, " "))
                arch.WriteLine(StrDup(longitud, " "))
                arch.WriteLine(StrDup(longitud, " "))
                arch.WriteLine(StrDup(longitud, " "))
                arch.WriteLine(StrDup(longitud, " "))
                arch.WriteLine(StrDup(longitud, " "))
                arch.WriteLine(StrDup(longitud, " "))


            End If
            arch.WriteLine(StrDup(longitud, "="))

            ' Prints the quantity total, so two units of one item and one unit of another give 3.
            arch.WriteLine(Centrar_Impresion("DOCUMENTO CONTIENE " & CantArticulo & " ARTICULO(S)", longitud))
            arch.WriteLine(StrDup(longitud, "="))

            arch.WriteLine("")
            Dim promoBL = New PromocionesCruzadas_BL()
            Dim PromoDTO = New PromocionesCruzadas_BE()
            ' Looks up a cross promotion for this cash movement; an idpromocion_cruzada of 0 means
            ' there is none and the block is skipped.
            PromoDTO = promoBL.traerPorIDLocal(Codigo_Movimiento_Caja)
            If PromoDTO.idpromocion_cruzada <> 0 Then
                arch.WriteLine("")

                ''ZONAPROMO
                arch.WriteLine(StrDup(longitud, "="))
                ' The title and the conditions are each split on "|" and centred line by line,
                ' followed by a 20-row blank box.
                Dim cadenaOriginal2 As String = PromoDTO.titulo

                ' Dividir la cadena usando el carácter "|"
                Dim cadenasDivididas2 As String() = cadenaOriginal2.Split("|")
                For i As Integer = 0 To cadenasDivididas2.Length - 1
                    arch.WriteLine(Centrar_Impresion(cadenasDivididas2(i), longitud))
                Next
                arch.WriteLine(StrDup(longitud, "="))

                Dim cadenaOriginal3 As String = PromoDTO.condiciones

                ' Dividir la cadena usando el carácter "|"
                Dim cadenasDivididas3 As String() = cadenaOriginal3.Split("|")
                For i As Integer = 0 To cadenasDivididas3.Length - 1
                    arch.WriteLine(Centrar_Impresion(cadenasDivididas3(i), longitud))
                Next
                arch.WriteLine("")
                arch.WriteLine(StrDup(longitud, "========================================"))
                For d As Integer = 1 To 20
                    arch.Write("|")
                    arch.WriteLine("|".PadLeft(longitud - 1))
                Next
                arch.WriteLine(StrDup(longitud, "========================================"))
                ' The customer and ID lines are repeated under the promotion box, following the
                ' same rules as the ones above.
                If Aux_Desc.Length > 31 Then
                    arch.WriteLine(("Cliente: " + Aux_Desc.Substring(0, 31)).PadRight(longitud))
                Else
                    arch.WriteLine(("Cliente: " + Aux_Desc).PadRight(longitud))
                End If

                If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Then
                    arch.WriteLine(("    RUC: " + Aux_Identidad).PadRight(longitud))
                ElseIf BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068" Then
                    If S_Total > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                        arch.WriteLine(("    DNI: " + Aux_Identidad).PadRight(longitud))
                    End If
                ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                    arch.WriteLine(("    RUC: " + Aux_Identidad).PadRight(longitud))
                ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                    If S_Total > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                        arch.WriteLine(("    DNI: " + Aux_Identidad).PadRight(longitud))
                    End If
                End If

            End If

            '-ZONACOMENTARIO
            BEDocumento = Documento_BL.Obtener_POS(BE.Codigo_Documento)
            ' A document comment is printed only when the document type has one. A non-empty
            ' observacion_documentos setting then replaces it.
            If BEDocumento.Comentario <> "" Then
                If ConfigurationManager.AppSettings("observacion_documentos") <> "" Then

                    BEDocumento.Comentario = ConfigurationManager.AppSettings("observacion_documentos")
                End If

                'SI COMENTARIO TIENE SEPARADOR |
                Dim comentarios As String() = BEDocumento.Comentario.Split("|")

                ' Prints at most the first three "|"-separated parts, so "A|B|C|D" prints A, B and
                ' C.
                If comentarios.Length > 2 Then
                    arch.WriteLine(Centrar_Impresion(comentarios(0), longitud))
                    arch.WriteLine(Centrar_Impresion(comentarios(1), longitud))
                    arch.WriteLine(Centrar_Impresion(comentarios(2), longitud))
                ElseIf comentarios.Length = 2 Then
                    arch.WriteLine(Centrar_Impresion(comentarios(0), longitud))
                    arch.WriteLine(Centrar_Impresion(comentarios(1), longitud))
                ElseIf comentarios.Length = 1 Then
                    arch.WriteLine(Centrar_Impresion(comentarios(0), longitud))
                ElseIf comentarios.Length = 0 Then
                    arch.WriteLine(Centrar_Impresion(comentarios(0), longitud))
                End If

            End If
            '---------ZONAMATRICIAL
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then


                ' Plain-printer trailer in ESC/POS: ESC d feeds eight lines and ESC i cuts the
                ' paper. It is written whenever electronic invoicing is off, whatever the value of
                ' Imprimir.
                arch.WriteLine(Chr(27) & "d" & Chr(8))

                arch.WriteLine(Chr(27) & "i")

            Else '---------ZONAELECTRONICO
                '-IMPRESION
                arch.WriteLine(StrDup(longitud, "="))
                ' Electronic trailer: the tax authority resolution number from RISunat, a legend
                ' chosen by document type, and the consultation URL from URLSunat.
                arch.WriteLine("Autorizado Mediante")
                arch.WriteLine("Resolución Nro : " & ConfigurationManager.AppSettings("RISunat") & "/SUNAT")
                If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Then
                    arch.WriteLine("Representación Impresa de la factura ")
                    arch.WriteLine("de venta Electrónica, para consultar   ")
                    arch.WriteLine("el documento ingrese a : ")

                ElseIf BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068" Then
                    arch.WriteLine("Representación Impresa de la boleta ")
                    arch.WriteLine("de venta Electrónica, para consultar   ")
                    arch.WriteLine("el documento ingrese a : ")

                ElseIf BE.Codigo_Documento = "003" Or BE.Codigo_Documento = "069" Then
                    arch.WriteLine("Representación Impresa de la nota de crédito ")
                    arch.WriteLine("Electrónica, para consultar   ")
                    arch.WriteLine("el documento ingrese a : ")

                End If


                arch.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("URLSunat"), longitud))
                arch.WriteLine(StrDup(longitud, " "))
                If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                    ' V.RESUMEN is fetched through the program's connection, and only for
                    ' dot-matrix.
                    arch.WriteLine("V.RESUMEN :" + im.getValorResumen(BE.Idtransaccion, Conexion))
                    arch.WriteLine(StrDup(longitud, " "))
                End If

                arch.WriteLine(StrDup(longitud, "="))

            End If

            ' Closing flushes the writer and releases the file before the print command or the
            ' print service reads it.
            arch.Close()


            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then
                If Imprimir Then
                    ' Sends the file to the configured port with the Windows "print /d:" command
                    ' in a hidden window. Shell does not wait, so the 3-second pause gives the
                    ' command time to pick up the file.
                    Shell("print /d:" + ConfigurationManager.AppSettings("puerto_impresion_pos") & " """ & rutaArchivo & """", AppWinStyle.Hide, False, -1)
                    Thread.Sleep(3000)
                End If
            End If

            ' In electronic mode the file is always handed to ImpresionTicket_BL, even when
            ' Imprimir is False.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

                Dim ImpresionTicketBL As New ImpresionTicket_BL
                If ConfigurationManager.AppSettings("IsMatricial").Equals("0") Then
                    ' For non-dot-matrix output, a bitmap named after the document number is
                    ' expected in the PDF folder. When it is missing, im.getSetImage is asked to
                    ' produce it at that path.
                    Dim GS As String = System.Configuration.ConfigurationSettings.AppSettings("PDF").ToString().Trim() '-RUTA CARPETA GS CARPETA PDF
                    Dim rutaTemporal As String = GS & "\\" & NumeroDocumento & ".bmp"
                    Dim imagenTicket As System.Drawing.Image = Nothing

                    If File.Exists(rutaTemporal) Then
                        ' An existing image is loaded and disposed at once, so the file is not
                        ' left locked before printing.
                        imagenTicket = System.Drawing.Image.FromFile(rutaTemporal)
                        imagenTicket.Dispose()
                    Else
                        ''No La Encuentra
                        im.getSetImage(BE.Idtransaccion, rutaTemporal, Conexion)

                    End If
                End If
                ' Passes the text file, the document number, the dot-matrix flag and 0 to the
                ' print service. NumeroDocumento is empty when the electronic branch at the top
                ' did not run.
                ImpresionTicketBL.ImprimirTicket(rutaArchivo, NumeroDocumento, ConfigurationManager.AppSettings("IsMatricial"), 0)

            End If
        Catch e As Exception
            ' Closes the writer if it was opened, then reports the exception message in an alert
            ' instead of rethrowing it.
            If arch IsNot Nothing Then arch.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", e.Message, My.Resources.problema)
        End Try
    End Sub


End Class
