' Builds the customer receipt for the sale held on this form: it reads the sale header (BE), item
' rows (Tabla), payment rows (Tabla_FPV) and the discount, voucher and promotion tables, lays them
' out in fixed-width columns and writes them to a randomly named text file. The IsFacElectronica
' setting picks one of two paths through the method. When it is 1, the path is for electronic
' vouchers: it uses wider columns, writes a UTF-16 file, opens the drawer through ImprimirTicket,
' prepares a QR bitmap and prints through ImpresionTicket_BL. When it is 0, control sequences are
' embedded in the file and the file is sent to a port with the print command. IsMatricial narrows
' the columns on the electronic path. Along the way the method writes IMPORTE_ICBPER and
' Importe_InAfecto back into BE, so any code that reads BE after printing sees those recomputed
' values.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports System.Configuration
Imports Utilitarios.Win32.WinAPI
Imports System.Threading
Imports System.IO
Imports SPM
Imports Mantenimientos.Win.Aperturas

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Prints the sale currently loaded in the form; NroDoc is not read here. When Imprimir is
    ''' False the ticket file is still built, and on the electronic path the QR bitmap is still
    ''' prepared, but nothing is sent to a printer. Any exception is reported through AlertControl1
    ''' and is not rethrown, so the caller cannot tell whether printing succeeded.
    ''' </summary>
    Public Sub Imprimir_Ticket(NroDoc As String, Imprimir As Boolean)

        ' Declared outside the Try so that Finally can dispose the writer even when an exception
        ' is thrown halfway through the ticket.
        Dim sw As System.IO.StreamWriter = Nothing
        Try

            ' Used for three calls: opening the cash drawer, getValorResumen in the matrix footer,
            ' and getSetImage for the QR bitmap.
            Dim oImprimirTicket As New ImprimirTicket
            Dim TextoAdicionalEnTicket As String

            ' _cc is the full line width used for rules and centering, and _nn is the width for
            ' centering the store name. _d, _c, _pu and _t are the widths of the description,
            ' quantity, unit price and total columns. In each configuration below _d + _c + _pu +
            ' _t + 3 separating spaces = _cc. Electronic: 19+5+8+9+3 = 44. Matrix: 16+5+8+6+3 =
            ' 38. Plain: 16+5+8+8+3 = 40.
            Dim _cc As Integer
            Dim _nn As Integer
            Dim _d As Integer
            Dim _c As Integer
            Dim _pu As Integer
            Dim _t As Integer
            ' Running count of units sold, printed near the end as "DOCUMENTO CONTIENE n
            ' ARTICULO(S)". It is an Integer, so fractional quantities get rounded when they are
            ' added.
            Dim _cant As Integer = 0
            Dim _TotaltBUY As Integer
            Dim _Tcolumtotal As Integer
            Dim _Tcoldescripcion As Integer
            Dim _Tcolcantidad As Integer
            Dim _Tcoltotal As Integer
            Dim _Tcolimpeciadatos As Integer
            ' _Largolinea is the width of the right-aligned label on totals and payment lines.
            ' Label width + 2 spaces + _t also equals _cc, for example 33 + 2 + 9 = 44 on the
            ' electronic layout.
            Dim _Largolinea As Integer
            Dim Abreviatura As String = ""
            ' Holds the label part of a label/value line, so that the value can be padded into the
            ' remaining _cc - gm.Length columns.
            Dim gm As String

            Dim Contenido As String
            Dim ContenidoTotales As String

            ' A missing IsFacElectronica key makes this call throw, and the exception ends in the
            ' Catch alert before any file is created.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                If ConfigurationManager.AppSettings("idempresa") = 4 Then
                    ' The key set here is razon_social_pos, the company name centered in the
                    ' header further down. This happens only when idempresa is 4.
                    ConfigurationManager.AppSettings.Set("razon_social_pos", "COMERCIAL EJEMPLO S.A.")
                End If
                _cc = 44
                _nn = 44
                _d = 19
                _c = 5
                _pu = 8
                _t = 9
                _Largolinea = 33
                _Tcolimpeciadatos = 25
                ' Matrix printers on the electronic path use the narrower 38-column layout, which
                ' overrides the values just assigned.
                If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                    _cc = 38
                    _nn = 40
                    _d = 16
                    _c = 5
                    _pu = 8
                    _t = 6
                    _Largolinea = 30
                    _Tcolimpeciadatos = 20
                End If

                ' Maps the document code to the label printed in front of the series-number. There
                ' is no Case Else, so any other code leaves TextoAdicionalEnTicket unassigned.
                Select Case BE.Codigo_Documento
                    Case "068"
                        TextoAdicionalEnTicket = "Boleta de Venta Electrónica : "
                        Abreviatura = "B"
                    Case "067"
                        TextoAdicionalEnTicket = "Factura Electrónica : "
                        Abreviatura = "F"
                    Case "002"
                        TextoAdicionalEnTicket = "Boleta Venta : "
                        Abreviatura = "BV"
                    Case "001"
                        TextoAdicionalEnTicket = "Factura : "
                        Abreviatura = "FT"
                    Case "025"
                        TextoAdicionalEnTicket = "Ticket Boleta : "
                        Abreviatura = "TB"
                    Case "024"
                        TextoAdicionalEnTicket = "Ticket Factura : "
                        Abreviatura = "TF"
                End Select
            Else

                ' The plain path always uses the 40-column layout and the generic "Ticket : "
                ' label. Its abbreviation comes from the last TBDocumentos row that matches the
                ' document code.
                _cc = 40
                _nn = 40
                _d = 16
                _c = 5
                _pu = 8
                _t = 8
                _Largolinea = 30
                _Tcolimpeciadatos = 24
                TextoAdicionalEnTicket = "Ticket : "
                For Each DRTMPDoc As DataRow In TBDocumentos.Select("codigo_documento='" & BE.Codigo_Documento & "'")
                    Abreviatura = DRTMPDoc("abreviado") & " "
                Next
            End If

            ' Seeds Rnd from the system timer so the file name below differs between calls.
            Randomize()

            Dim archivoCarga As String

            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                ' The file name is the configured folder prefix followed by Rnd() as text, a value
                ' in [0, 1). This writer appends and uses UTF-16 (Unicode) encoding.
                archivoCarga = ConfigurationManager.AppSettings.Item("TXT") & CStr(Rnd()) & ".txt" 'Formato Ticket
                sw = New System.IO.StreamWriter(archivoCarga, True, System.Text.UnicodeEncoding.Unicode)
            Else
                archivoCarga = ConfigurationManager.AppSettings.Item("ruta_impresion_pos") & CStr(Rnd()) & ".txt" 'Formato Ticket
                ' The plain path uses File.CreateText, which writes UTF-8 and overwrites any
                ' existing file of the same name.
                sw = IO.File.CreateText(archivoCarga)
            End If


            ' Only a payment row with code '001' triggers the drawer. Other payment forms leave it
            ' closed.
            Dim hay_efectivo() As DataRow = Tabla_FPV.Select("codigo_forma_pagoventa='001'")
            If hay_efectivo.Length > 0 Then
                If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then
                    ' On the plain path the drawer is driven by the escape sequence written into
                    ' the file. It takes the place of the AbreCajon call used on the electronic
                    ' path.
                    sw.WriteLine(Chr(27) & Chr(112) & CStr(0))
                Else
                    oImprimirTicket.AbreCajon()
                End If

            End If

            ' Raw control sequences go only into the plain-text file, because only that file is
            ' sent unchanged to the printer port.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then
                sw.WriteLine(Chr(27) & Chr(33) & Chr(17))
            End If

            sw.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings.Item("nombre_tienda_pos"), _nn)) 'nombre_tienda_pos
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then
                sw.WriteLine(Chr(27) & Chr(64))
            End If
            sw.WriteLine(Definiciones.Centrar_Impresion("ANEXO : " & ConfigurationManager.AppSettings.Item("codigo_anexo"), _cc))
            sw.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings.Item("razon_social_pos"), _cc)) 'nombre_empresa_pos
            sw.WriteLine(Definiciones.Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings.Item("ruc_pos"), _cc)) 'ruc_pos
            ' The address is split into two lines of up to 34 characters. The first line takes
            ' characters 1–34 and the second takes 36–69, so character 35 is never printed. For a
            ' 20-character address the second Mid returns an empty string and a blank centered
            ' line is printed.
            sw.WriteLine(Definiciones.Centrar_Impresion(Mid(ConfigurationManager.AppSettings.Item("direccion_empresa"), 1, 34), _cc)) 'direccion_empresa PRINCIPAL
            sw.WriteLine(Definiciones.Centrar_Impresion(Mid(ConfigurationManager.AppSettings.Item("direccion_empresa"), 36, 34), _cc)) 'direccion_empresa PRINCIPAL

            sw.WriteLine(Definiciones.Centrar_Impresion("-- LOCAL --", _cc))
            sw.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings.Item("direccion_pos"), _cc)) 'direccion_pos
            sw.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings.Item("direccion_pos2"), _cc)) 'direccion_pos2
            sw.WriteLine(Definiciones.Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings.Item("telefono_pos"), _cc)) 'telefono_pos
            sw.WriteLine(StrDup(_cc, "="))

            For Each DRTMPDoc As DataRow In TBDocumentos.Select("codigo_documento='" & BE.Codigo_Documento & "'")
                Abreviatura = DRTMPDoc("abreviado")
            Next
            gm = TextoAdicionalEnTicket
            sw.Write(gm)
            ' The document's own number (its series and number, as its XML carries it), not the document kind's abbreviation.
            Dim SerieCorrelativo As String = BE.Documento
            ' Right-aligns the series-number in the columns left after the label. For "Factura
            ' Electrónica : " (22 characters) on the 44-column layout it is padded to 22 columns.
            ' PadLeft never truncates, so a longer value pushes the line past _cc.
            sw.WriteLine(SerieCorrelativo.PadLeft(_cc - gm.Length))
            gm = "Fecha  : "
            sw.Write(gm)
            sw.WriteLine(("" & CStr(BE.Fecha.Date) & "").PadLeft(_cc - gm.Length))

            sw.WriteLine(StrDup(_cc, "="))

            ' The two header variants differ only in padding. Each is laid out to sit over the
            ' column widths chosen above.
            If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                sw.WriteLine("  Descripcion ".PadLeft(_d) & " " & " Cant.".PadLeft(_c) & " " & "P.Unit. ".PadLeft(_pu) & " " & "Total  ".PadLeft(_t))
            Else
                sw.WriteLine("  Descripcion   ".PadLeft(_d) & " " & " Cant.".PadLeft(_c) & " " & " P.Unit. ".PadLeft(_pu) & " " & " Total  ".PadLeft(_t))
            End If

            sw.WriteLine(StrDup(_cc, "="))
            ' Accumulates every discount amount added below, both per-item and global. It drives
            ' the "UD. HA AHORRADO" banner.
            Dim importe_descuento As Decimal = 0.0
            Dim precio_desc As Decimal
            For Each DRitem As DataRow In Tabla.Rows

                ' Unit price after the combined item discount. For example, 9.99 with
                ' porc_descuento 12.5 gives 9.99 - 1.24875 = 8.74125. When redondea_igv_pos is "S"
                ' this becomes 8.74, rounding away from zero at the midpoint. Otherwise the full
                ' value is kept and only the "n" format rounds it for display.
                If ConfigurationManager.AppSettings.Item("redondea_igv_pos") = "S" Then
                    precio_desc = Math.Round((DRitem.Item("precio_unitario") - ((DRitem.Item("porc_descuento") / 100) * DRitem.Item("precio_unitario"))), 2, MidpointRounding.AwayFromZero)
                Else
                    precio_desc = DRitem.Item("precio_unitario") - ((DRitem.Item("porc_descuento") / 100) * DRitem.Item("precio_unitario"))
                End If

                ' Each item takes two lines: the product code on its own line, then description,
                ' quantity, unit price and line total in the fixed columns.
                sw.WriteLine(DRitem.Item("codigo_producto").ToString.PadRight(_cc))

                ' Names longer than the description column are cut to _d characters, so the
                ' numeric columns stay aligned. Shorter names are padded right to _d.
                If DRitem.Item("producto").ToString.Length > _d Then
                    sw.WriteLine(DRitem.Item("producto").Substring(0, _d).ToString.PadRight(_d) & " " & Format(DRitem.Item("cantidad"), "n").PadLeft(_c) & " " & Format(precio_desc, "n").PadLeft(_pu) & " " & Format(precio_desc * DRitem.Item("cantidad"), "n").PadLeft(_t))
                    _cant = _cant + DRitem.Item("cantidad")


                Else
                    sw.WriteLine(DRitem.Item("producto").ToString.PadRight(_d) & " " & Format(DRitem.Item("cantidad"), "n").PadLeft(_c) & " " & Format(precio_desc, "n").PadLeft(_pu) & " " & Format(precio_desc * DRitem.Item("cantidad"), "n").PadLeft(_t))
                    _cant = _cant + DRitem.Item("cantidad")
                End If


                ' The discount breakdown is printed only when the combined discount is positive.
                ' The first discount applies to the list price. The second applies to precio1, the
                ' price already reduced by the first.
                If DRitem.Item("porc_descuento") > 0 Then
                    ' Example: list price 100 with porc_descuento1 10 gives precio1 = 90. A
                    ' porc_descuento2 of 5 then prints 90 and a discount of 4.50.
                    Dim precio1 As Decimal = DRitem.Item("precio_unitario") - (DRitem.Item("precio_unitario") * (DRitem.Item("porc_descuento1") / 100))

                    ' Glosses of 15 characters or more are cut to 15 characters. A "PRECIO BLANCO"
                    ' gloss is not printed, but its amount still counts toward the savings total.
                    If DRitem.Item("glosa_descuento1").ToString.Length < 15 Then
                        If DRitem.Item("glosa_descuento1") <> "PRECIO BLANCO" Then
                            sw.WriteLine(Format(DRitem.Item("precio_unitario"), "n") & " " & DRitem.Item("glosa_descuento1") & " " & Format(DRitem.Item("porc_descuento1"), "n") & "% = " & Format((DRitem.Item("precio_unitario") * (DRitem.Item("porc_descuento1") / 100)), "n"))
                        End If

                        ' The amounts added to importe_descuento here are per-unit discounts taken
                        ' from the unit price. The line's quantity is not multiplied in.
                        importe_descuento += (DRitem.Item("precio_unitario") * (DRitem.Item("porc_descuento1") / 100))
                    Else

                        If DRitem.Item("glosa_descuento1") <> "PRECIO BLANCO" Then
                            sw.WriteLine(Format(DRitem.Item("precio_unitario"), "n") & " " & DRitem.Item("glosa_descuento1").substring(0, 15) & " " & Format(DRitem.Item("porc_descuento1"), "n") & "% = " & Format((DRitem.Item("precio_unitario") * (DRitem.Item("porc_descuento1") / 100)), "n"))
                        End If

                        importe_descuento += (DRitem.Item("precio_unitario") * (DRitem.Item("porc_descuento1") / 100))
                    End If


                    If DRitem.Item("porc_descuento2") > 0 Then

                        If DRitem.Item("glosa_descuento2").ToString.Length < 15 Then
                            sw.WriteLine(Format(precio1, "n") & " " & DRitem.Item("glosa_descuento2") & " " & Format(DRitem.Item("porc_descuento2"), "n") & "% = " & Format((precio1 * (DRitem.Item("porc_descuento2") / 100)), "n"))
                            importe_descuento += (precio1 * (DRitem.Item("porc_descuento2") / 100))

                        Else

                            sw.WriteLine(Format(precio1, "n") & " " & DRitem.Item("glosa_descuento2").substring(0, 15) & " " & Format(DRitem.Item("porc_descuento2"), "n") & "% = " & Format((precio1 * (DRitem.Item("porc_descuento2") / 100)), "n"))
                            importe_descuento += (precio1 * (DRitem.Item("porc_descuento2") / 100))
                        End If
                    End If
                End If

            Next
            ' When an advance exists, gift-card payments are printed here as negative lines above
            ' the totals, and the payment list further down skips them. Each gift-card row
            ' therefore appears only once.
            If Imp_Adelantado > 0 Then
                For Each DR As DataRow In Tabla_FPV.Rows
                    If DR("codigo_forma_pagoventa") = ConfigurationManager.AppSettings.Item("codigo_gift_card_pos") Then
                        ' When abreviado is only the currency symbol, the full payment-form name
                        ' is printed instead, because the symbol alone would be ambiguous.
                        If DR("abreviado") <> " " & ConfigurationManager.AppSettings.Item("moneda_mn") Then
                            sw.WriteLine(DR("abreviado").ToString.PadLeft(_Largolinea) & " " & "-" & Format(DR("importe_total"), "n").PadLeft(_t))
                        Else
                            sw.WriteLine(DR("forma_pagoventa").ToString.PadLeft(_Largolinea) & " " & "-" & Format(DR("importe_total"), "n").PadLeft(_t))
                        End If
                    End If
                Next
            End If

            ' A short 8-character rule right-aligned over the amount column, marking the start of
            ' the totals block.
            sw.WriteLine(StrDup(8, "=").PadLeft(_cc))
            'Base imponible
            If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Or BE.Codigo_Documento = ConfigurationManager.AppSettings.Item("doc_ticket_factura") Then

                sw.WriteLine(("Inafecta " & ConfigurationManager.AppSettings.Item("moneda_mn")).PadLeft(_Largolinea) & "  " & Format(BE.Importe_InAfecto, "n").PadLeft(_t))
                sw.WriteLine(("Sub Total " & ConfigurationManager.AppSettings.Item("moneda_mn")).PadLeft(_Largolinea) & "  " & Format(BE.Importe_SubTotal, "n").PadLeft(_t))
                ' The IGV rate from the settings is formatted with no decimals, so a value of 18
                ' prints as "IGV (18%)".
                sw.WriteLine(("IGV (" & Format(CDec(ConfigurationManager.AppSettings.Item("igv")), "f0") & "%) " & ConfigurationManager.AppSettings.Item("moneda_mn")).PadLeft(_Largolinea) & "  " & Format(BE.Importe_Impuesto, "n").PadLeft(_t))

                If Convert.ToDouble(BE.Importe_Descuento) > 0 Then
                    sw.WriteLine(StrDup(8, "=").PadLeft(_cc))
                    ' Reconstructs the amount before the global discount. For example,
                    ' Importe_Total 118, no advance and discount 10 prints 128, followed by a
                    ' "Dscto. Global" line of -10.00.
                    sw.WriteLine(("Importe " & ConfigurationManager.AppSettings.Item("moneda_mn")).PadLeft(_Largolinea) & "  " & Format((BE.Importe_Total - Imp_Adelantado) + BE.Importe_Descuento, "n").PadLeft(_t))
                    sw.WriteLine(("Dscto. Global " & ConfigurationManager.AppSettings.Item("moneda_mn")).PadLeft(_Largolinea) & "  " & Format((BE.Importe_Descuento * -1), "n").PadLeft(_t))
                End If

            ElseIf Convert.ToDouble(BE.Importe_Descuento) > 0 Then

                sw.WriteLine(("Inafecta " & ConfigurationManager.AppSettings.Item("moneda_mn")).PadLeft(_Largolinea) & "  " & Format(BE.Importe_InAfecto, "n").PadLeft(_t))
                ' For non-invoice documents the subtotal shown includes tax and discount. For
                ' example, Importe_SubTotal 100, tax 18, discount 10 and no advance gives 128.
                sw.WriteLine(("Sub Total " & ConfigurationManager.AppSettings.Item("moneda_mn")).PadLeft(_Largolinea) & "  " & Format(((BE.Importe_SubTotal - Imp_Adelantado) + BE.Importe_Descuento + BE.Importe_Impuesto), "n").PadLeft(_t))

                ' Each global-discount row with a positive amount is printed as a negative value.
                ' Its type label is cut to 28 characters so that, with the currency, it fits the
                ' label width.
                For Each DTg As DataRow In tmpTBDsctoGlobal.Rows
                    If DTg.Item("importe_descuento") > 0.0 Then
                        If DTg("TipoDescuento").ToString.Length < 28 Then
                            sw.WriteLine((DTg("TipoDescuento") & " " & ConfigurationManager.AppSettings.Item("moneda_mn")).PadLeft(_Largolinea) & "  " & Format(CDec(DTg.Item("importe_descuento")) * -1, "n").PadLeft(_t))
                            importe_descuento += CDec(DTg.Item("importe_descuento"))
                        Else
                            sw.WriteLine((DTg("TipoDescuento").substring(0, 28) & " " & ConfigurationManager.AppSettings.Item("moneda_mn")).PadLeft(_Largolinea) & "  " & Format(CDec(DTg.Item("importe_descuento")) * -1, "n").PadLeft(_t))
                            importe_descuento += CDec(DTg.Item("importe_descuento"))
                        End If
                    End If
                Next
                ' With no global-discount rows, a single "Descuento" line shows the header
                ' discount as a positive figure and adds it to the savings total.
                If tmpTBDsctoGlobal.Rows.Count = 0 Then
                    sw.WriteLine(("Descuento " & ConfigurationManager.AppSettings.Item("moneda_mn")).PadLeft(_Largolinea) & "  " & Format(BE.Importe_Descuento, "n").PadLeft(_t))
                    importe_descuento += BE.Importe_Descuento
                End If

            End If
            Dim ImporteVuelto As Decimal = 0

            For Each DR As DataRow In Tabla_FPV.Rows
                If DR("codigo_forma_pagoventa") = "000" Then
                    ImporteVuelto = ImporteVuelto + DR("importe_total")
                Else
                    ImporteVuelto = ImporteVuelto + DR("importe_total")
                End If

            Next
            Dim _TotalICBPER As Decimal
            Dim _TotalBaseImp As Decimal
            ' ICBPER is the sum of importe_impuesto over items with tax code 1036, and 0 when none
            ' match. Decimal.Parse reads each value as text in the current culture.
            _TotalICBPER = Tabla.AsEnumerable().Where(Function(row) row("codigo_impuesto").ToString() = "1036").Sum(Function(row) Decimal.Parse(row("importe_impuesto")))
            BE.IMPORTE_ICBPER = _TotalICBPER
            ' The sum of base_imponible_total over items with tax code 1000 is written into
            ' BE.Importe_InAfecto. The breakdown lines above were already printed with the
            ' previous value, and only the "Inafecto" line below shows the recomputed one.
            _TotalBaseImp = Tabla.AsEnumerable().Where(Function(row) row("codigo_impuesto").ToString() = "1000").Sum(Function(row) Decimal.Parse(row("base_imponible_total")))
            BE.Importe_InAfecto = _TotalBaseImp

            ' ICBPER and Inafecto lines are printed only when their amount is positive, so
            ' documents without them keep a shorter totals block.
            If BE.IMPORTE_ICBPER > 0 Then
                sw.WriteLine(("ICBPER " & ConfigurationManager.AppSettings.Item("moneda_mn")).PadLeft(_Largolinea) & "  " & Format(BE.IMPORTE_ICBPER, "n").PadLeft(_t))
            End If

            If BE.Importe_InAfecto > 0 Then
                sw.WriteLine(("Inafecto " & ConfigurationManager.AppSettings.Item("moneda_mn")).PadLeft(_Largolinea) & "  " & Format(BE.Importe_InAfecto, "n").PadLeft(_t))
            End If


            sw.WriteLine(("Total " & ConfigurationManager.AppSettings.Item("moneda_mn")).PadLeft(_Largolinea) & "  " & Format(BE.Importe_Total, "n").PadLeft(_t))

            sw.WriteLine(StrDup(8, "=").PadLeft(_cc))

            ' Lists the payment lines under the totals. Gift-card rows appear here only when there
            ' is no advance, which complements the deduction block above.
            For Each DR As DataRow In Tabla_FPV.Rows
                If DR("codigo_forma_pagoventa") = ConfigurationManager.AppSettings.Item("codigo_gift_card_pos") Then
                    If Imp_Adelantado = 0 Then
                        If DR("abreviado") <> " " & ConfigurationManager.AppSettings.Item("moneda_mn") Then
                            sw.WriteLine(DR("abreviado").ToString.PadLeft(_Largolinea) & "  " & Format(DR("importe_total"), "n").PadLeft(_t))
                        Else
                            sw.WriteLine(DR("forma_pagoventa").ToString.PadLeft(_Largolinea) & "  " & Format(DR("importe_total"), "n").PadLeft(_t))
                        End If
                    End If
                Else
                    If DR("abreviado") <> " " & ConfigurationManager.AppSettings.Item("moneda_mn") Then
                        sw.WriteLine(DR("abreviado").ToString.PadLeft(_Largolinea) & "  " & Format(DR("importe_total"), "n").PadLeft(_t))
                    Else
                        sw.WriteLine(DR("forma_pagoventa").ToString.PadLeft(_Largolinea) & "  " & Format(DR("importe_total"), "n").PadLeft(_t))
                    End If
                End If
            Next

            sw.WriteLine(StrDup(_cc, " "))

            ' The customer name is cut to 31 characters, so that "Cliente: " (9 characters) plus
            ' the name fits in 40 columns.
            If Aux_Desc.Length > 31 Then
                sw.WriteLine(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(_cc))
            Else
                sw.WriteLine(("Cliente: " & Aux_Desc).PadRight(_cc))
            End If

            ' Invoice documents always print the RUC. Receipt documents print the DNI only when
            ' S_Total exceeds importe_doc_obligatorio_pos. The same rule applies to the configured
            ' ticket-invoice and ticket-receipt codes.
            If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Then
                sw.WriteLine(("    RUC: " & Aux_Identidad).PadRight(_cc))
            ElseIf BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068" Then
                If Convert.ToDouble(S_Total) > ConfigurationManager.AppSettings.Item("importe_doc_obligatorio_pos") Then
                    sw.WriteLine(("    DNI: " & Aux_Identidad).PadRight(_cc))
                End If
            ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings.Item("doc_ticket_factura") Then
                sw.WriteLine(("    RUC: " & Aux_Identidad).PadRight(_cc))
            ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings.Item("doc_ticket_boleta") Then
                If Convert.ToDouble(S_Total) > ConfigurationManager.AppSettings.Item("importe_doc_obligatorio_pos") Then
                    sw.WriteLine(("    DNI: " & Aux_Identidad).PadRight(_cc))
                End If
            End If

            ' The banner is printed only when the accumulated discounts round to more than zero at
            ' two decimals.
            If Math.Round(importe_descuento, 2) > 0 Then
                sw.WriteLine(StrDup(_cc, "="))
                sw.WriteLine(Definiciones.Centrar_Impresion("UD. HA AHORRADO EN SU COMPRA " & ConfigurationManager.AppSettings.Item("moneda_mn") & " " & Math.Round(importe_descuento, 2), _cc))
                sw.WriteLine(StrDup(_cc, "="))
            End If

            sw.WriteLine(StrDup(_cc, " "))

            ' The only branch is Case Else, so this block runs for every credential value.
            Select Case General.CredencialSistema.ToString()

                Case Else
                    Dim puntos As Boolean
                    ' With points enabled, the points block is printed when the customer has a
                    ' card (idtarjeta > 0). If the "pays with" choice is visible, it must also be
                    ' set to "P". StrDup uses only the first character of the long string, so the
                    ' rules are _cc "=" characters.
                    puntos = (ConfigurationManager.AppSettings.Item("flag_pago_puntos") = "S")
                    If puntos Then
                        If rgPagaCon.Visible Then
                            If rgPagaCon.EditValue = "P" Then
                                Dim cliente As String = BEParametrosPuntos.nombre_tarjeta
                                If (idtarjeta > 0) Then
                                    sw.WriteLine(Definiciones.Centrar_Impresion(cliente, _cc))
                                    sw.WriteLine(StrDup(_cc, "========================================"))
                                    sw.WriteLine(StrDup(_cc, " "))
                                    sw.WriteLine(Definiciones.Centrar_Impresion("PUNTOS APLICADOS EN EL DSCTO:" & puntos_consumidos, _cc))
                                    ' Points earned are the document total times porcentaje_puntos
                                    ' with two decimals. For example, 150.00 × 0.01 prints "GANO
                                    ' 1.50 PUNTOS".
                                    sw.WriteLine(Definiciones.Centrar_Impresion("GANO " & Format(BE.Importe_Total * porcentaje_puntos, "0.00") & " PUNTOS " & cliente & " POR SU COMPRA", _cc))
                                    sw.WriteLine(StrDup(_cc, " "))
                                    sw.WriteLine(StrDup(_cc, "========================================"))
                                End If
                            End If
                        Else
                            Dim cliente As String = BEParametrosPuntos.nombre_tarjeta
                            If (idtarjeta > 0) Then
                                sw.WriteLine(Definiciones.Centrar_Impresion(cliente, _cc))
                                sw.WriteLine(StrDup(_cc, "========================================"))
                                sw.WriteLine(StrDup(_cc, " "))
                                sw.WriteLine(Definiciones.Centrar_Impresion("PUNTOS APLICADOS EN EL DSCTO:" & puntos_consumidos, _cc))
                                sw.WriteLine(Definiciones.Centrar_Impresion("GANO " & Format(BE.Importe_Total * porcentaje_puntos, "0.00") & " PUNTOS " & cliente & " POR SU COMPRA", _cc))
                                sw.WriteLine(StrDup(_cc, " "))
                                sw.WriteLine(StrDup(_cc, "========================================"))
                            End If
                        End If
                    End If

                    'Imprimir Vales
                    If Not ConfigurationManager.AppSettings.Item("numero_vales") = "" Then

                        numero_vales = ConfigurationManager.AppSettings.Item("numero_vales")

                        Dim v_vales() As String
                        Dim idx_vale As Integer
                        Dim vale As String
                        sw.WriteLine(StrDup(_cc, " "))
                        sw.WriteLine(StrDup(_cc, "========================================"))
                        sw.WriteLine(Definiciones.Centrar_Impresion("USTED GANO " & BEVale.cantidad_vales & " VALE(S) DE CONSUMO", _cc))
                        sw.WriteLine(StrDup(_cc, "========================================"))
                        v_vales = numero_vales.Split(",")

                        For Each vale In v_vales
                            ' Empty entries between commas are skipped. Val plus the "00000"
                            ' format pads each number, so "123" prints as VALE:00123.
                            If Not vale = Nothing Then
                                sw.WriteLine(("VALE:" & Format(Val(vale), "00000") & " S/  " & Format(importe_vale, "0.00") & " VENCE:" & Format(fecha_caducidad, "dd/MM/yyyy")).PadRight(_cc))
                            End If
                        Next

                        sw.WriteLine(StrDup(_cc, "========================================"))
                        sw.WriteLine(StrDup(_cc, " "))
                        sw.WriteLine(Definiciones.Centrar_Impresion("RESTRICCIONES", _cc))
                        sw.WriteLine(StrDup(_cc, "========================================"))

                        Dim v_restricciones() As String
                        Dim idx_restriccion As Integer
                        ' Restrictions come from the first row of TBValesAutomaticos. Each
                        ' "|"-separated piece is centered on its own line, and the table must hold
                        ' at least one row.
                        Dim restriccion As String = TBValesAutomaticos.Rows(0).Item("restricciones")
                        v_restricciones = restriccion.Split("|")

                        For idx_restriccion = 0 To v_restricciones.Length - 1
                            sw.WriteLine(Definiciones.Centrar_Impresion(v_restricciones(idx_restriccion), _cc))
                        Next
                        sw.WriteLine(StrDup(_cc, "========================================"))

                        sw.WriteLine(StrDup(_cc, " "))

                        'Salto de pagina
                        sw.WriteLine(StrDup(_cc, " "))
                        sw.WriteLine(StrDup(_cc, " "))
                        sw.WriteLine(StrDup(_cc, " "))
                        sw.WriteLine(StrDup(_cc, " "))
                        sw.WriteLine(StrDup(_cc, " "))
                        sw.WriteLine(StrDup(_cc, " "))
                        sw.WriteLine(StrDup(_cc, " "))
                        sw.WriteLine(StrDup(_cc, " "))
                        sw.WriteLine(StrDup(_cc, " "))
                        If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                            sw.WriteLine(StrDup(_cc, " "))
                            sw.WriteLine(StrDup(_cc, " "))
                            sw.WriteLine(StrDup(_cc, " "))
                            sw.WriteLine(StrDup(_cc, " "))
                            sw.WriteLine(StrDup(_cc, " "))
                            sw.WriteLine(StrDup(_cc, " "))
                            sw.WriteLine(StrDup(_cc, " "))
                            sw.WriteLine(StrDup(_cc, " "))
                            sw.WriteLine(StrDup(_cc, " "))
                            sw.WriteLine(StrDup(_cc, " "))
                            sw.WriteLine(StrDup(_cc, " "))
                            sw.WriteLine(StrDup(_cc, " "))
                        End If

                    End If

            End Select

            sw.WriteLine(StrDup(_cc, " "))
            ' Prints the user, padded to _Tcolimpeciadatos, next to the date and time, padded to
            ' _d. This fills 25 + 19 = 44 columns on the electronic layout and 24 + 16 = 40 on the
            ' plain one.
            sw.WriteLine(("Usuario: " & ConfigurationManager.AppSettings.Item("usuario_id")).PadRight(_Tcolimpeciadatos) & (CStr(BE.Fecha.Date) & " " & Format(Now, "H:mm")).PadLeft(_d))
            ' The seller line appears only when a seller code greater than zero is set.
            If Vend_Codigo > 0 Then
                sw.WriteLine(("Vendedor: " & Vend_Desc).PadRight(_cc))
            End If
            sw.WriteLine(StrDup(_cc, "="))

            sw.WriteLine(Definiciones.Centrar_Impresion("DOCUMENTO CONTIENE " & _cant & " ARTICULO(S)", _cc))
            sw.WriteLine(StrDup(_cc, "="))

            ''Impresion de Promociones Cruzadas

            If nroPromocionesCruzadas > 0 Then
                sw.WriteLine("")
                sw.WriteLine("")
                sw.WriteLine(StrDup(_cc, "="))
                Dim v_titulos() As String
                Dim titulos As String = TBPromocionesCruzadas.Rows(0).Item("titulo")
                Dim v_condiciones() As String
                Dim condiciones As String = TBPromocionesCruzadas.Rows(0).Item("condiciones")
                Dim idx_titulos As Integer
                Dim idx_condiciones As Integer
                v_titulos = titulos.Split("|")
                For idx_titulos = 0 To v_titulos.Length - 1
                    sw.WriteLine(Definiciones.Centrar_Impresion(v_titulos(idx_titulos), _cc))
                Next
                sw.WriteLine(StrDup(_cc, "="))
                v_condiciones = condiciones.Split("|")
                For idx_condiciones = 0 To v_condiciones.Length - 1
                    sw.WriteLine(Definiciones.Centrar_Impresion(v_condiciones(idx_condiciones), _cc))
                Next
                sw.WriteLine("")

                If Aux_Desc.Length > 31 Then
                    sw.WriteLine(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(_cc))
                Else
                    sw.WriteLine(("Cliente: " & Aux_Desc).PadRight(_cc))
                End If

                If BE.Codigo_Documento = "001" Then
                    sw.WriteLine(("    RUC: " & Aux_Identidad).PadRight(_cc))
                ElseIf BE.Codigo_Documento = "002" Then
                    If Convert.ToDouble(S_Total) > ConfigurationManager.AppSettings.Item("importe_doc_obligatorio_pos") Then
                        sw.WriteLine(("    DNI: " & Aux_Identidad).PadRight(_cc))
                    End If
                ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings.Item("doc_ticket_factura") Then
                    sw.WriteLine(("    RUC: " & Aux_Identidad).PadRight(_cc))
                ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings.Item("doc_ticket_boleta") Then
                    If Convert.ToDouble(S_Total) > ConfigurationManager.AppSettings.Item("importe_doc_obligatorio_pos") Then
                        sw.WriteLine(("    DNI: " & Aux_Identidad).PadRight(_cc))
                    End If
                End If
            End If

            'Imprimir los comentarios al final de los documentos

            Dim comentarios_documentos As String = ""
            ' The comment comes from the last TBDocumentos row matching the document code. When
            ' that comment is non-empty and observacion_documentos is set, the configured text is
            ' printed in its place.
            For Each DRTemp As DataRow In TBDocumentos.Select("codigo_documento='" & BE.Codigo_Documento & "'")
                comentarios_documentos = DRTemp.Item("comentario")
            Next
            If Not comentarios_documentos = "" Then

                If Not ConfigurationManager.AppSettings.Item("observacion_documentos") = "" Then
                    comentarios_documentos = ConfigurationManager.AppSettings.Item("observacion_documentos")

                End If

                ' Split always returns at least one element, so each branch prints every
                ' "|"-separated piece centered on its own line.
                Dim aux_comentarios() As String = comentarios_documentos.Split("|")
                If aux_comentarios.Length > 2 Then
                    For j As Integer = 0 To aux_comentarios.Length - 1
                        sw.WriteLine(Definiciones.Centrar_Impresion(aux_comentarios(j), _cc))
                    Next
                ElseIf aux_comentarios.Length = 2 Then
                    sw.WriteLine(Definiciones.Centrar_Impresion(aux_comentarios(0), _cc))
                    sw.WriteLine(Definiciones.Centrar_Impresion(aux_comentarios(1), _cc))
                ElseIf aux_comentarios.Length = 1 Then
                    sw.WriteLine(Definiciones.Centrar_Impresion(aux_comentarios(0), _cc))
                ElseIf aux_comentarios.Length = 0 Then
                    sw.WriteLine(Definiciones.Centrar_Impresion(aux_comentarios(0), _cc))

                End If
            End If

            ' The legal footer is printed only on the electronic path. It carries the resolution
            ' number and the lookup address taken from the settings.
            If ConfigurationManager.AppSettings.Item("IsFacElectronica").Equals("1") Then
                sw.WriteLine(StrDup(_cc, " "))
                sw.WriteLine(StrDup(_cc, "="))
                sw.WriteLine("Autorizado Mediante")

                sw.WriteLine("Resolución Nro : " & ConfigurationManager.AppSettings("RISunat") & "/SUNAT")

                If ConfigurationManager.AppSettings.Item("IsMatricial").Equals("1") Then
                    sw.WriteLine("Representación Impresa del comprobante ")
                    sw.WriteLine("de venta Electrónica, para consultar   ")
                    sw.WriteLine("el documento ingrese a : ")

                Else
                    sw.WriteLine("Representación Impresa del comprobante de ")
                    sw.WriteLine("venta Electrónica, para consultar el ")
                    sw.WriteLine("documento ingrese a : ")
                End If

                sw.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("URLSunat"), _cc))

                sw.WriteLine(StrDup(_cc, " "))

                ' The summary value is fetched from the database with the transaction id and
                ' printed only on matrix printers.
                If ConfigurationManager.AppSettings.Item("IsMatricial").Equals("1") Then
                    sw.WriteLine("V.RESUMEN :" & oImprimirTicket.getValorResumen(BE.Idtransaccion, General.Conexion))
                    sw.WriteLine(StrDup(_cc, " "))
                End If


                ' The empty If branch means the "Conserve su comprobante" notice is printed only
                ' when observacion_documentos is empty.
                If Not ConfigurationManager.AppSettings.Item("observacion_documentos") = "" Then
                Else
                    sw.WriteLine("Estimado Cliente ")
                    sw.WriteLine("Conserve su comprobante, es indispensable")
                    sw.WriteLine("presentarlo para solicitar cambios o")
                    sw.WriteLine("devoluciones.")
                End If

                sw.WriteLine(StrDup(_cc, "="))
            End If


            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then

                'Avance de lineas y corte
                sw.WriteLine(Chr(27) & Chr(100) & Chr(8))
                sw.WriteLine(Chr(27) & Chr(105))

            End If


            ' The file must be closed so that its content is flushed before the print command or
            ' ImpresionTicket_BL reads it.
            sw.Close()

            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then
                If Imprimir Then
                    ' Sends the plain-text file, control sequences included, to the configured
                    ' port with the Windows print command. The path is quoted so that spaces
                    ' survive. Shell returns without waiting, and the method then pauses three
                    ' seconds before continuing.
                    Shell("print /d:" & ConfigurationManager.AppSettings.Item("puerto_impresion_pos") & " " & Chr(34) & archivoCarga & Chr(34), AppWinStyle.Hide)
                    Thread.Sleep(3000)
                End If
            End If

            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

                Dim oImprimeTicket As New TelviZo.BusinessLogic.ImpresionTicket_BL

                If ConfigurationManager.AppSettings.Item("IsMatricial").Equals("0") Then

                    ' The QR bitmap path is the PDF folder plus the series-number with a .bmp
                    ' extension. When no such file exists, getSetImage is called with the
                    ' transaction id, that path and the connection.
                    Dim ImagenQr As String = System.Configuration.ConfigurationSettings.AppSettings("PDF").ToString().Trim()
                    Dim fileSoLQR As String = ImagenQr & "\\" & SerieCorrelativo & ".bmp"
                    Dim imagen As Image = Nothing


                    If System.IO.File.Exists(fileSoLQR) Then
                        imagen = Image.FromFile(fileSoLQR)
                        imagen.Dispose()
                    Else
                        oImprimirTicket.getSetImage(BE.Idtransaccion, fileSoLQR, General.Conexion)

                    End If

                End If

                If Imprimir Then
                    ' The electronic path hands the file path, series-number and matrix flag to
                    ' ImpresionTicket_BL to print.
                    oImprimeTicket.ImprimirTicket(archivoCarga, SerieCorrelativo, ConfigurationManager.AppSettings.Item("IsMatricial"))
                End If

            End If

        Catch ex As Exception
            ' Every failure, including missing settings or empty tables, ends here as an alert
            ' that shows the exception message.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        Finally
            If sw IsNot Nothing Then sw.Dispose()
        End Try

    End Sub

End Class
