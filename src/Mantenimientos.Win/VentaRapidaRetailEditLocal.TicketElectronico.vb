' Builds the printed ticket for an electronic boleta or factura sale twice in parallel: once as a
' fixed-width text file with printer escape sequences, and once through calls on an
' SPM.ImprimirTicket object. Data comes from the form's current sale state (BE, BESerie, the item
' table Tabla, the payment table Tabla_FPV, and the customer, seller and advance-payment fields)
' and from many AppSettings keys. It also uses business-layer lookups for consumption vouchers,
' cross promotions and the document comment. Sections run in a fixed order: header, item lines,
' totals, payments, customer identity, vouchers, user and seller, donation notice, article count,
' promotion, document comment, electronic-invoice legend and barcode. The file is closed before it
' is optionally sent to the configured printer port with the shell print command, and a failure
' anywhere ends in an alert.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports TelviZo.BusinessLogic
Imports System.Data.SqlClient
Imports RabbitMQ.Client
Imports Newtonsoft.Json
Imports Utilitarios.SendEmailHTML
Imports System.IO
Imports System.Drawing.Printing

Partial Public Class VentaRapidaRetailEditLocal
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each section is written to both outputs in step, so a layout change in one usually needs the
    ''' matching change in the other. Some content goes only to the text file: item code lines,
    ''' discount detail lines, the donation notice and the blank feed lines. The Imprimir flag only
    ''' decides whether the finished file is sent to the printer; when it is False the file is still
    ''' created in the print folder.
    ''' </summary>
    Sub Imprimir_Ticket_FT_BV_Electronico(ByVal NroDoc As String, ByVal Imprimir As Boolean)
        Dim DocImpresion As StreamWriter = Nothing
        Try
            Dim Print_Tck As New SPM.ImprimirTicket
            Dim cur_cod As String = String.Empty
            Dim cur_str As String = String.Empty
            Dim sumacant As Integer
            Dim Donacion As Integer = 0
            ' Only the six listed document codes set the label and the letter prefix. Any other
            ' code leaves both empty, so the printed number then starts directly with the series.
            Select Case BE.Codigo_Documento
                Case "025", "002", "068"
                    cur_str = "Boleta de Venta Electrónica : "
                    cur_cod = "B"
                Case "024", "001", "067"
                    cur_str = "Factura Electrónica : "
                    cur_cod = "F"
            End Select
            ' Series and number are zero-padded: series 5 with document "123" under a Factura code
            ' gives "F005-0000123". Val turns a non-numeric number string into 0, which prints as
            ' "0000000".
            cur_cod = cur_cod & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")
            ' Caracteres is the full line width of the text file. Caracteres_Det2 and
            ' Caracteres_Detalle are the label and amount widths used for the totals and payment
            ' lines.
            Dim Caracteres As Integer = 44
            Dim Num_2 As Integer = 55
            Dim Caracteres_det As Integer = 19
            Dim Caracteres_Prod As Integer = 5
            Dim Caracteres_Prcio As Integer = 8
            Dim Caracteres_Detalle As Integer = 9
            Dim Caracteres_Det2 As Integer = 33

            ' A setting of "1" switches to the narrower matrix layout. The line shrinks from 44 to
            ' 38 characters, and the label and amount columns shrink from 33 and 9 to 30 and 6.
            If System.Configuration.ConfigurationManager.AppSettings("IsMatricial").Equals("1") = True Then
                Caracteres = 38
                Num_2 = 40
                Caracteres_det = 16
                Caracteres_Prod = 5
                Caracteres_Prcio = 8
                Caracteres_Detalle = 6
                Caracteres_Det2 = 30
            End If
            Dim Aleatorio As String
            Randomize()
            ' The file name is the configured folder followed by the Rnd() value and ".txt", so
            ' each ticket gets its own file. Randomize reseeds the generator from the clock first.
            Aleatorio = System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            DocImpresion = File.CreateText(Aleatorio)
            ' The cash drawer opens only when a payment row with code "001" exists, and this
            ' happens before any ticket text is produced.
            Dim Pagos As DataRow() = Tabla_FPV.Select("codigo_forma_pagoventa='" & "001" & "'")
            If Pagos.Length > 0 Then Print_Tck.AbreCajon()
            ' The escape sequences are written as lines of the file itself, one just before the
            ' store name and another just after it, so they bracket only that line. Print_Tck
            ' receives no equivalent.
            DocImpresion.WriteLine(Chr(27) & Chr(33) & Chr(17))
            DocImpresion.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("nombre_tienda_pos"), Caracteres))
            Print_Tck.TextoCentro(System.Configuration.ConfigurationManager.AppSettings("nombre_tienda_pos"))
            DocImpresion.WriteLine(Chr(27) & Chr(64))
            DocImpresion.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("razon_social_pos"), Caracteres))
            Print_Tck.TextoCentro(System.Configuration.ConfigurationManager.AppSettings("razon_social_pos"))
            DocImpresion.WriteLine(Definiciones.Centrar_Impresion("RUC : " & System.Configuration.ConfigurationManager.AppSettings("ruc_pos"), Caracteres))
            Print_Tck.TextoCentro("RUC : " & System.Configuration.ConfigurationManager.AppSettings("ruc_pos"))
            DocImpresion.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("direccion_pos"), Caracteres))
            Print_Tck.TextoCentro(System.Configuration.ConfigurationManager.AppSettings("direccion_pos"))
            DocImpresion.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("direccion_pos2"), Caracteres))
            Print_Tck.TextoCentro(System.Configuration.ConfigurationManager.AppSettings("direccion_pos2"))
            DocImpresion.WriteLine(Definiciones.Centrar_Impresion("TELF. : " & System.Configuration.ConfigurationManager.AppSettings("telefono_pos"), Caracteres))
            Print_Tck.TextoCentro("TELF. : " & System.Configuration.ConfigurationManager.AppSettings("telefono_pos"))
            DocImpresion.WriteLine(StrDup(Caracteres, "="))
            Print_Tck.LineasIgual()
            DocImpresion.WriteLine(("Maq.Regist.Nro : " & System.Configuration.ConfigurationManager.AppSettings("serie_impresora_pos")).PadRight(Caracteres))
            Print_Tck.TextoExtremos("Maq.Regist.Nro : ", System.Configuration.ConfigurationManager.AppSettings("serie_impresora_pos"))
            ' The file line shows "Ticket : " with the series abbreviation, while Print_Tck gets
            ' the Boleta/Factura label and cur_cod. Both are padded to the width left after the
            ' label, e.g. 44 - 22 = 22 for "Factura Electrónica : ".
            DocImpresion.WriteLine(("Ticket : " & BESerie.Abreviado & " " & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")).PadLeft(Caracteres - cur_str.Length))
            Print_Tck.TextoExtremos(cur_str, (cur_cod).PadLeft(Caracteres - cur_str.Length))
            DocImpresion.WriteLine("Fecha  : " & BE.Fecha.Date)
            Print_Tck.TextoExtremos("Fecha  : ", BE.Fecha.Date)
            DocImpresion.WriteLine(StrDup(Caracteres, "="))
            Print_Tck.LineasIgual()
            ' This header matches the item-line layout below: a 16-character description, a
            ' 5-character quantity and two 8-character amounts, separated by single spaces, 40
            ' characters in all.
            DocImpresion.WriteLine("  Descripcion   ".PadLeft(16) & " " & "Cant.".PadLeft(5) & " " & "P.Unit. ".PadLeft(8) & " " & " Total  ".PadLeft(8))

            Print_Tck.EncabezadoVenta()
            DocImpresion.WriteLine(StrDup(Caracteres, "="))
            Print_Tck.LineasIgual()


            ' In the file, each item row yields a code line, a description line and, when the row
            ' has a discount, a discount line. On Print_Tck it yields a single AgregaArticulo
            ' call.
            For Each detalle As DataRow In Tabla.Rows
                ' Any product name containing "PONLE" (case-sensitive) turns on the donation
                ' notice that is printed after the user line.
                If detalle("producto").ToString.Contains("PONLE") Then
                    Donacion = 1
                End If
                Dim vPuni As Decimal
                ' The unit price shown is the price after the row's percentage discount. With
                ' "redondea_igv_pos" set to "S" it is rounded to a whole number, e.g. 59.90 at 10%
                ' gives 53.91, which prints as 54.00.
                If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    vPuni = Math.Round(detalle("precio_unitario") - (detalle("porc_descuento") / 100 * detalle("precio_unitario")))
                Else
                    vPuni = detalle("precio_unitario") - (detalle("porc_descuento") / 100 * detalle("precio_unitario"))
                End If
                DocImpresion.WriteLine(detalle("codigo_producto").ToString.PadRight(Caracteres))
                ' Names longer than 16 characters are cut to their first 16 so the quantity and
                ' amount columns stay aligned. Both branches add the row quantity to sumacant,
                ' which feeds the article count near the end.
                If detalle("producto").ToString.Length > 16 Then
                    DocImpresion.WriteLine(detalle("producto").Substring(0, 16).ToString.PadRight(16) & " " & Format(detalle("cantidad"), "n").PadLeft(5) & " " & Format(vPuni, "n").PadLeft(8) & " " & Format(vPuni * detalle("cantidad"), "n").PadLeft(8))
                    sumacant = sumacant + detalle("cantidad")
                Else
                    DocImpresion.WriteLine(detalle("producto").ToString.PadRight(16) & " " & Format(detalle("cantidad"), "n").PadLeft(5) & " " & Format(vPuni, "n").PadLeft(8) & " " & Format(vPuni * detalle("cantidad"), "n").PadLeft(8))
                    sumacant = sumacant + detalle("cantidad")
                End If
                ' This extra line shows the undiscounted unit price and the discount percentage,
                ' so the reader can see how the net price above was reached.
                If detalle("porc_descuento") > 0 Then
                    DocImpresion.WriteLine(Format(detalle("precio_unitario"), "n") + " Descuento" + Format(detalle("porc_descuento"), "n").PadLeft(8) + "%")
                End If

                ' Print_Tck gets the code and the full, untruncated name, the raw quantity and the
                ' formatted net amounts. Its own column layout is done inside ImprimirTicket.
                Print_Tck.AgregaArticulo(detalle("codigo_producto") & " " & detalle("producto"), detalle("cantidad"), Format(vPuni, "n"), Format(vPuni * detalle("cantidad"), "n"))
            Next

            ' When an advance amount exists, only payment rows with the configured gift-card code
            ' are printed here, as negative lines. The later payment list skips these rows.
            If Imp_Adelantado > 0 Then
                For Each FPadelantado As DataRow In Tabla_FPV.Rows
                    If FPadelantado("codigo_forma_pagoventa") = System.Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                        ' The label is the abbreviation, except when the abbreviation equals a
                        ' space followed by the local currency setting; then the longer payment
                        ' name is used. The later payment list applies the same rule.
                        If FPadelantado("abreviado") <> " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn") Then
                            DocImpresion.WriteLine(FPadelantado("abreviado").ToString.PadLeft(30) & " -" & Format(FPadelantado("importe_total"), "n").PadLeft(8))
                            Print_Tck.TextoIzquierda(FPadelantado("abreviado").ToString.PadLeft(Caracteres_Det2) & " -" & Format(FPadelantado("importe_total"), "n").PadLeft(Caracteres_Detalle))
                        Else
                            DocImpresion.WriteLine(FPadelantado("forma_pagoventa").ToString.PadLeft(30) & " -" & Format(FPadelantado("importe_total"), "n").PadLeft(8))
                            Print_Tck.TextoIzquierda(FPadelantado("forma_pagoventa").ToString.PadLeft(Caracteres_Det2) & " -" & Format(FPadelantado("importe_total"), "n").PadLeft(Caracteres_Detalle))
                        End If
                    End If
                Next
            End If
            ' A short rule of eight equals signs is right-aligned over the amount column in the
            ' file, while Print_Tck draws its own rule through LineasTotales.
            DocImpresion.WriteLine(StrDup(8, "=").PadLeft(Caracteres))
            Print_Tck.LineasTotales()
            ' Factura documents get a full breakdown: total net of the advance, subtotal, optional
            ' discount and IGV. These are codes 001 and 067 or the configured ticket-factura code.
            If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Or BE.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_factura") Then

                ' The total here has the advance removed: an Importe_Total of 150 with an advance
                ' of 50 prints 100.00.
                DocImpresion.WriteLine(("Total " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format(BE.Importe_Total - Imp_Adelantado, "n").PadLeft(8))
                Print_Tck.AgregaTotales(("TOTAL " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(Caracteres_Det2), BE.Importe_Total - Imp_Adelantado)
                DocImpresion.WriteLine(StrDup(8, "=").PadLeft(Caracteres))
                Print_Tck.LineasTotales()
                ' The subtotal adds the discount back and removes the advance: with
                ' Importe_SubTotal 100, discount 10 and no advance it prints 110.00.
                DocImpresion.WriteLine(("Sub Total " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format(BE.Importe_SubTotal - Imp_Adelantado + BE.Importe_Descuento, "n").PadLeft(8))
                Print_Tck.AgregaTotales(("SUB TOTAL " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(Caracteres_Det2), BE.Importe_SubTotal - Imp_Adelantado + BE.Importe_Descuento)
                If BE.Importe_Descuento > 0.0 Then
                    DocImpresion.WriteLine(("Descuento " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format(BE.Importe_Descuento, "n").PadLeft(8))
                    Print_Tck.AgregaTotales(("DESCUENTO " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(Caracteres_Det2), BE.Importe_Descuento)
                End If
                ' The IGV percentage in the label is the "igv" setting formatted as a whole
                ' number, so "18" yields "IGV (18%) " followed by the currency setting.
                DocImpresion.WriteLine(("IGV (" & Format(CType(System.Configuration.ConfigurationManager.AppSettings("igv"), Decimal), "f0") & "%) " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format(BE.Importe_Impuesto, "n").PadLeft(8))
                Print_Tck.AgregaTotales(("IGV (" & Format(CType(System.Configuration.ConfigurationManager.AppSettings("igv"), Decimal), "f0") & "%) " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(Caracteres_Det2), BE.Importe_Impuesto)
            Else
                ' Other documents print a subtotal and discount only when there is a discount, and
                ' here the tax is added back as well: subtotal 100, discount 10, tax 18 and no
                ' advance print 128.00.
                If BE.Importe_Descuento > 0.0 Then
                    DocImpresion.WriteLine(("Sub Total " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format(BE.Importe_SubTotal - Imp_Adelantado + BE.Importe_Descuento + BE.Importe_Impuesto, "n").PadLeft(8))
                    Print_Tck.AgregaTotales("SUB TOTAL " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn"), BE.Importe_SubTotal - Imp_Adelantado + BE.Importe_Descuento + BE.Importe_Impuesto)
                    DocImpresion.WriteLine(("Descuento " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format(BE.Importe_Descuento, "n").PadLeft(8))
                    Print_Tck.AgregaTotales(("DESCUENTO " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(Caracteres_Det2), BE.Importe_Descuento)
                End If
            End If
            Dim TOTAL_EFECTIVO_FPV As Decimal = 0

            For Each FP As DataRow In Tabla_FPV.Rows
                If FP("codigo_forma_pagoventa") = "000" Then
                    TOTAL_EFECTIVO_FPV += FP("importe_total")
                Else
                    TOTAL_EFECTIVO_FPV += FP("importe_total")
                End If
            Next
            ' Inafecto and Total are written for every document type. This total is
            ' BE.Importe_Total without the advance subtracted, and Print_Tck receives only the
            ' total, not the Inafecto line.
            DocImpresion.WriteLine(("Inafecto " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(Caracteres_Det2) & "  " & Format(BE.Total_InAfecto, "n").PadLeft(Caracteres_Detalle))
            DocImpresion.WriteLine(("Total " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(Caracteres_Det2) & "  " & Format(BE.Importe_Total, "n").PadLeft(Caracteres_Detalle))
            Print_Tck.AgregaTotales(("TOTAL " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")).PadLeft(Caracteres_Det2), BE.Importe_Total)
            DocImpresion.WriteLine(StrDup(8, "=").PadLeft(Caracteres))
            Print_Tck.LineasTotales()


            ' Lists every payment that is not a gift card. The branch taken depends on the payment
            ' code and the currency code, and each branch formats its label and amount
            ' differently.
            Dim vuelto As Decimal = 0
            For Each FP As DataRow In Tabla_FPV.Rows
                If FP("codigo_forma_pagoventa") <> System.Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                    ' For payment code "001" with currency code "02", the file line shows the
                    ' abbreviation with the row's importe in parentheses and its importe_total in
                    ' the amount column. Print_Tck gets only the abbreviation and importe_total.
                    If FP("codigo_forma_pagoventa") = "001" And FP("codigo_moneda") = "02" Then
                        DocImpresion.WriteLine((FP("abreviado") & "(" & Format(FP("importe"), "n") & ")").ToString.PadLeft(30) & "  " & Format(FP("importe_total"), "n").PadLeft(8))
                        Print_Tck.TextoIzquierda(FP("abreviado").ToString.PadLeft(Caracteres_Det2) & "  " & Format(FP("importe_total"), "n").PadLeft(Caracteres_Detalle))
                        vuelto += FP("importe_total")
                    Else
                        If FP("codigo_forma_pagoventa") = "001" And FP("codigo_moneda") = "01" Then
                            DocImpresion.WriteLine(FP("abreviado").ToString.PadLeft(30) & "  " & Format(FP("importe_total"), "n").PadLeft(8))
                            Print_Tck.TextoIzquierda(FP("abreviado").ToString.PadLeft(Caracteres_Det2) & "  " & Format(FP("importe_total"), "n").PadLeft(Caracteres_Detalle))
                        Else
                            ' Payment code "000" is printed through Math.Abs, so a negative stored
                            ' amount appears as a positive figure on both outputs.
                            If FP("codigo_forma_pagoventa") = "000" Then
                                DocImpresion.WriteLine(FP("abreviado").ToString.PadLeft(Caracteres_Det2) & "  " & Format(Math.Abs(FP("importe_total")), "n").PadLeft(Caracteres_Detalle))
                                Print_Tck.TextoIzquierda(FP("abreviado").ToString.PadLeft(Caracteres_Det2) & "  " & Format(Math.Abs(FP("importe_total")), "n").PadLeft(Caracteres_Detalle))
                            Else
                                If FP("abreviado") <> " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn") Then
                                    ' Any other payment with its own abbreviation gets a literal
                                    ' "S/  " between its label and its amount.
                                    DocImpresion.WriteLine(FP("abreviado").ToString.PadLeft(Caracteres_Det2) & "S/  " & Format(FP("importe_total"), "n").PadLeft(Caracteres_Detalle))
                                    Print_Tck.TextoIzquierda(FP("abreviado").ToString.PadLeft(Caracteres_Det2) & "S/  " & Format(FP("importe_total"), "n").PadLeft(Caracteres_Detalle))
                                Else
                                    DocImpresion.WriteLine(FP("forma_pagoventa").ToString.PadLeft(30) & "  " & Format(FP("importe_total"), "n").PadLeft(8))
                                    Print_Tck.TextoIzquierda(FP("forma_pagoventa").ToString.PadLeft(Caracteres_Det2) & "  " & Format(FP("importe_total"), "n").PadLeft(Caracteres_Detalle))
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            ' A line of spaces separates payments from the customer block in the file; Print_Tck
            ' draws a rule at this point instead.
            DocImpresion.WriteLine(StrDup(Caracteres, " "))
            Print_Tck.LineasIgual()
            ' The customer name keeps at most 31 characters after the "Cliente: " prefix.
            If Aux_Desc.Length > 31 Then
                DocImpresion.WriteLine(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(Caracteres))
                Print_Tck.TextoIzquierda(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(Caracteres))
            Else
                DocImpresion.WriteLine(("Cliente: " & Aux_Desc).PadRight(Caracteres))
                Print_Tck.TextoIzquierda(("Cliente: " & Aux_Desc).PadRight(Caracteres))
            End If
            ' The identity line depends on the document type. RUC always prints for codes 001 and
            ' 067 or the configured ticket-factura code. DNI prints for 002 and 068 or the
            ' configured ticket-boleta code, but only when S_Total exceeds
            ' "importe_doc_obligatorio_pos". Any other code prints no identity line.
            If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Then
                DocImpresion.WriteLine(("    RUC: " & Aux_Identidad).PadRight(Caracteres))
                Print_Tck.TextoIzquierda(("    RUC: " & Aux_Identidad).PadRight(Caracteres))
            Else
                If BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068" Then
                    If S_Total > System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                        DocImpresion.WriteLine(("    DNI: " & Aux_Identidad).PadRight(Caracteres))
                        Print_Tck.TextoIzquierda(("    DNI: " & Aux_Identidad).PadRight(Caracteres))
                    End If
                Else
                    If BE.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_factura") Then
                        DocImpresion.WriteLine(("    RUC: " & Aux_Identidad).PadRight(Caracteres))
                        Print_Tck.TextoIzquierda(("    RUC: " & Aux_Identidad).PadRight(Caracteres))
                    Else
                        If BE.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                            If S_Total > System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                                DocImpresion.WriteLine(("    DNI: " & Aux_Identidad).PadRight(Caracteres))
                                Print_Tck.TextoIzquierda(("    DNI: " & Aux_Identidad).PadRight(Caracteres))
                            End If
                        End If
                    End If
                End If
            End If
            'CHK VALE CONSUMO
            Dim TBvaleconsumo As New DataTable
            Dim BLvaleconsumo As New ValesConsumo_BL
            Dim importe_total_vale_consumo As Integer = 0
            ' Vouchers are looked up by the cash-movement code. importe_total holds the number of
            ' voucher rows, and the loop leaves importe_total_vale_consumo holding the importe of
            ' the last row, converted to Integer.
            TBvaleconsumo = BLvaleconsumo.traerPorIDTransaccion(_Codigo_Movimiento_Caja)
            Dim importe_total As Integer = TBvaleconsumo.Rows.Count
            For Each DR As Object In TBvaleconsumo.Rows
                importe_total_vale_consumo = DR("importe")
            Next
            ' The voucher block prints only when there is at least one row and that last importe
            ' is positive.
            If importe_total > 0 And importe_total_vale_consumo > 0 Then
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                ' StrDup with a string argument uses only the first character, so this line still
                ' holds exactly Caracteres equals signs.
                DocImpresion.WriteLine(StrDup(Caracteres, "========================================"))
                Print_Tck.LineasIgual()
                DocImpresion.WriteLine(Definiciones.Centrar_Impresion("USTED GANO " & importe_total & " VALE(S) DE CONSUMO", Caracteres))
                Print_Tck.TextoCentro("USTED GANO " & importe_total & " VALE(S) DE CONSUMO")
                DocImpresion.WriteLine(StrDup(Caracteres, "========================================"))
                Print_Tck.LineasIgual()

                For Each DR As Object In TBvaleconsumo.Rows
                    If True Then
                        Dim valenumero As Integer = DR("numero_vale")
                        Dim valeimporte As Decimal = DR("importe")
                        Dim valefecha As Date = DR("fecha_caducidad")
                        ' Example: voucher 42 for 20 becomes "VALE:00042 S/ 20.00 VENCE:" followed
                        ' by the expiry date in dd/MM/yyyy form.
                        Dim expresionvaleconsumo As String = "VALE:" & Format(Val(valenumero), "00000") & " S/ " & Format(valeimporte, "0.00") & " VENCE:" & Format(valefecha, "dd/MM/yyyy")
                        DocImpresion.WriteLine(expresionvaleconsumo.PadRight(Caracteres))
                        Print_Tck.TextoIzquierda(expresionvaleconsumo)
                    End If
                Next

                DocImpresion.WriteLine(StrDup(Caracteres, "========================================"))
                Print_Tck.LineasIgual()
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(Definiciones.Centrar_Impresion("RESTRICCIONES", Caracteres))
                Print_Tck.TextoCentro("RESTRICCIONES")
                DocImpresion.WriteLine(StrDup(Caracteres, "========================================"))
                Print_Tck.LineasIgual()
                ' Restrictions come from the first row of TBValesAutomaticos, so that table needs
                ' a row whenever vouchers print. The text is split on "|" and each piece is
                ' centred on its own line.
                Dim CadenaDeRestricciones As String = TBValesAutomaticos.Rows(0).Item("restricciones") 'item=nombre_columna
                Dim ArRestricciones() As String = CadenaDeRestricciones.Split("|")

                For ik As Integer = 0 To ArRestricciones.Length - 1
                    DocImpresion.WriteLine(Definiciones.Centrar_Impresion(ArRestricciones(ik), Caracteres))
                    Print_Tck.TextoCentro(ArRestricciones(ik))

                Next ik
                DocImpresion.WriteLine(StrDup(Caracteres, "========================================"))
                Print_Tck.LineasIgual()
                ' This run of fourteen blank lines feeds paper after the voucher block and goes to
                ' the file only. Electronic-invoice mode adds twelve more.
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))

                If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") = True Then
                    DocImpresion.WriteLine(StrDup(Caracteres, " "))
                    DocImpresion.WriteLine(StrDup(Caracteres, " "))
                    DocImpresion.WriteLine(StrDup(Caracteres, " "))
                    DocImpresion.WriteLine(StrDup(Caracteres, " "))
                    DocImpresion.WriteLine(StrDup(Caracteres, " "))
                    DocImpresion.WriteLine(StrDup(Caracteres, " "))
                    DocImpresion.WriteLine(StrDup(Caracteres, " "))
                    DocImpresion.WriteLine(StrDup(Caracteres, " "))
                    DocImpresion.WriteLine(StrDup(Caracteres, " "))
                    DocImpresion.WriteLine(StrDup(Caracteres, " "))
                    DocImpresion.WriteLine(StrDup(Caracteres, " "))
                    DocImpresion.WriteLine(StrDup(Caracteres, " "))
                End If
            End If
            DocImpresion.WriteLine(StrDup(Caracteres, " "))


            ' The date comes from the sale, but the time is the current clock, formatted with
            ' the minutes' zero: 9:05 prints as "9:05".
            DocImpresion.WriteLine(("Usuario: " & System.Configuration.ConfigurationManager.AppSettings("usuario_id")).PadRight(22) & (BE.Fecha.Date & " " & Format(Now, "H:mm")).PadLeft(16))
            ' Print_Tck gets the user and the date-time as separate left and right texts, while
            ' the file pads them into a 22-character and a 16-character half.
            Print_Tck.TextoExtremos("Usuario: " & System.Configuration.ConfigurationManager.AppSettings("usuario_id"), (BE.Fecha.Date & " " & Format(Now, "H:mm")))
            ' The seller line prints only for a positive seller code.
            If Vend_Codigo > 0 Then
                DocImpresion.WriteLine(("Vendedor: " & Vend_Desc).PadRight(Caracteres))
                Print_Tck.TextoIzquierda(("Vendedor: " & Vend_Desc).PadRight(Caracteres))
            End If

            ' The donation notice, its "LOGODONACION" marker line and the blank feed after it go
            ' only to the text file; Print_Tck receives none of them.
            If Donacion = 1 Then
                DocImpresion.WriteLine(StrDup(Caracteres, "="))
                DocImpresion.WriteLine(Definiciones.Centrar_Impresion("Gracias por tu donación", Caracteres))
                DocImpresion.WriteLine(Definiciones.Centrar_Impresion("a la Fundación Ponle Corazón", Caracteres))
                DocImpresion.WriteLine(Definiciones.Centrar_Impresion("con tu ayuda lograremos vencer", Caracteres))
                DocImpresion.WriteLine(Definiciones.Centrar_Impresion("la batalla contra el cáncer.", Caracteres))
                DocImpresion.WriteLine(StrDup(Caracteres, "="))
                DocImpresion.WriteLine("LOGODONACION")
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
            End If
            DocImpresion.WriteLine(StrDup(Caracteres, "="))
            Print_Tck.LineasIgual()


            ' sumacant is the total quantity across all rows, not the number of rows: two rows
            ' with quantities 3 and 1 print "DOCUMENTO CONTIENE 4 ARTICULO(S)".
            DocImpresion.WriteLine(Definiciones.Centrar_Impresion("DOCUMENTO CONTIENE " & (sumacant & " ARTICULO(S)"), Caracteres))
            Print_Tck.TextoCentro("DOCUMENTO CONTIENE " & (sumacant & " ARTICULO(S)"))
            DocImpresion.WriteLine(StrDup(Caracteres, "="))
            Print_Tck.LineasIgual()
            DocImpresion.WriteLine("")


            Dim BLPromocionesCruzadas As New PromocionesCruzadas_BL
            Dim BEPromocionesCruzadas As New PromocionesCruzadas_BE
            ' A cross promotion for this cash movement prints only when its id is non-zero. Its
            ' title and conditions are each split on "|" into centred lines. The customer and
            ' identity lines are then repeated beneath, under the same rules as earlier.
            BEPromocionesCruzadas = BLPromocionesCruzadas.traerPorID(Codigo_Movimiento_Caja)
            If BEPromocionesCruzadas.idpromocion_cruzada <> 0 Then
                DocImpresion.WriteLine("")
                DocImpresion.WriteLine(StrDup(Caracteres, "="))
                Print_Tck.LineasIgual()
                Dim CadenaDeTitulo = BEPromocionesCruzadas.titulo 'item=nombre_columna
                Dim ArTitulos() As String = CadenaDeTitulo.Split("|")
                For ik As Integer = 0 To ArTitulos.Length - 1
                    DocImpresion.WriteLine(Definiciones.Centrar_Impresion(ArTitulos(ik), Caracteres))
                    Print_Tck.TextoCentro(ArTitulos(ik))
                Next ik

                DocImpresion.WriteLine(StrDup(Caracteres, "="))

                Dim CadenaDeCondiciones = BEPromocionesCruzadas.condiciones 'item=nombre_columna
                Dim ARCondiciones() As String = CadenaDeCondiciones.Split("|")
                For ik As Integer = 0 To ARCondiciones.Length - 1
                    DocImpresion.WriteLine(Definiciones.Centrar_Impresion(ARCondiciones(ik), Caracteres))
                    Print_Tck.TextoCentro(ARCondiciones(ik))
                Next ik
                DocImpresion.WriteLine("")
                If Aux_Desc.Length > 31 Then
                    DocImpresion.WriteLine(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(Caracteres))
                    Print_Tck.TextoIzquierda(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(Caracteres))
                Else
                    DocImpresion.WriteLine(("Cliente: " & Aux_Desc).PadRight(Caracteres))
                    Print_Tck.TextoIzquierda(("Cliente: " & Aux_Desc).PadRight(Caracteres))
                End If
                If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Then
                    DocImpresion.WriteLine(("    RUC: " & Aux_Identidad).PadRight(Caracteres))
                    Print_Tck.TextoIzquierda(("    RUC: " & Aux_Identidad).PadRight(Caracteres))
                Else
                    If BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068" Then
                        If S_Total > System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                            DocImpresion.WriteLine(("    DNI: " & Aux_Identidad).PadRight(Caracteres))
                            Print_Tck.TextoIzquierda(("    DNI: " & Aux_Identidad).PadRight(Caracteres))
                        End If
                    Else
                        If BE.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_factura") Then
                            DocImpresion.WriteLine(("    RUC: " & Aux_Identidad).PadRight(Caracteres))
                            Print_Tck.TextoIzquierda(("    RUC: " & Aux_Identidad).PadRight(Caracteres))
                        Else
                            If BE.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                                If S_Total > System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                                    DocImpresion.WriteLine(("    DNI: " & Aux_Identidad).PadRight(Caracteres))
                                    Print_Tck.TextoIzquierda(("    DNI: " & Aux_Identidad).PadRight(Caracteres))
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            DocImpresion.WriteLine(StrDup(Caracteres, "="))
            Print_Tck.LineasIgual()
            ' The document's own comment decides whether a comment block prints at all. When that
            ' comment is non-empty, a non-empty "observacion_documentos" setting replaces its
            ' text.
            BEDocumento = Documento_BL.Obtener_POS(BE.Codigo_Documento)
            If BEDocumento.Comentario <> "" Then
                If System.Configuration.ConfigurationManager.AppSettings("observacion_documentos") <> "" Then
                    BEDocumento.Comentario = System.Configuration.ConfigurationManager.AppSettings("observacion_documentos")
                End If

                ' Up to three "|"-separated parts are centred, one per line. With "A|B|C|D" only
                ' A, B and C print, and a text without "|" prints as a single line.
                Dim Arrcadena() As String = BEDocumento.Comentario.Split("|")
                If Arrcadena.Length > 2 Then
                    DocImpresion.WriteLine(Definiciones.Centrar_Impresion(Arrcadena(0), Caracteres))
                    Print_Tck.TextoCentro(Arrcadena(0))
                    DocImpresion.WriteLine(Definiciones.Centrar_Impresion(Arrcadena(1), Caracteres))
                    Print_Tck.TextoCentro(Arrcadena(1))
                    DocImpresion.WriteLine(Definiciones.Centrar_Impresion(Arrcadena(2), Caracteres))
                    Print_Tck.TextoCentro(Arrcadena(2))
                ElseIf Arrcadena.Length = 2 Then
                    DocImpresion.WriteLine(Definiciones.Centrar_Impresion(Arrcadena(0), Caracteres))
                    Print_Tck.TextoCentro(Arrcadena(0))
                    DocImpresion.WriteLine(Definiciones.Centrar_Impresion(Arrcadena(1), Caracteres))
                    Print_Tck.TextoCentro(Arrcadena(1))
                ElseIf Arrcadena.Length = 1 Then
                    DocImpresion.WriteLine(Definiciones.Centrar_Impresion(Arrcadena(0), Caracteres))
                    Print_Tck.TextoCentro(Arrcadena(0))
                ElseIf Arrcadena.Length = 0 Then
                    DocImpresion.WriteLine(Definiciones.Centrar_Impresion(Arrcadena(0), Caracteres))
                    Print_Tck.TextoCentro(Arrcadena(0))
                End If
            End If
            ' Electronic-invoice mode adds the legal legend. The file gets the resolution number
            ' and the lookup URL as two centred lines. Print_Tck gets the resolution, a sentence
            ' chosen by document code (factura for 001/067, boleta for 002/068, nota de crédito
            ' for 003/069) and the URL.
            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") = True Then
                DocImpresion.WriteLine(StrDup(Caracteres, " "))
                DocImpresion.WriteLine(StrDup(Caracteres, "="))
                Print_Tck.LineasIgual()
                DocImpresion.WriteLine(Definiciones.Centrar_Impresion("Autorizado a ser emisor electrónico mediante R.I. SUNAT Nº " & System.Configuration.ConfigurationManager.AppSettings("RISunat"), Caracteres))
                DocImpresion.WriteLine(Definiciones.Centrar_Impresion("Representación Impresa de la Factura Electrónica, consulte en " & System.Configuration.ConfigurationManager.AppSettings("URLSunat"), Caracteres))
                DocImpresion.WriteLine(StrDup(Caracteres, "="))
                Print_Tck.TextoIzquierda("Autorizado Mediante")
                Print_Tck.TextoIzquierda("Resolución Nro : " & System.Configuration.ConfigurationManager.AppSettings("RISunat") & "/SUNAT")
                If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Then
                    Print_Tck.TextoIzquierda("Representación Impresa de la factura de venta Electrónica, para consultar el documento ingrese a : ")
                End If
                If BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068" Then
                    Print_Tck.TextoIzquierda("Representación Impresa de la boleta de venta Electrónica, para consultar el documento ingrese a : ")
                End If
                If BE.Codigo_Documento = "003" Or BE.Codigo_Documento = "069" Then
                    Print_Tck.TextoIzquierda("Representación Impresa de la nota de crédito Electrónica, para consultar el documento ingrese a : ")
                End If
                Print_Tck.TextoCentro(System.Configuration.ConfigurationManager.AppSettings("URLSunat"))
                Print_Tck.AgregarEspacioEnBlanco()
                Print_Tck.LineasIgual()
            End If
            ' The barcode is built from cur_cod. Its own Try turns a barcode failure into an alert
            ' only, so the file is still closed and sent afterwards.
            Try
                Print_Tck.PrintCodigoBarra(cur_cod, "TEXTOHASH")
            Catch ex As Exception
                AlertControl1.Show(Me, "Error", ex.Message)
            End Try
            ' The writer is closed before the print command, so the file content is complete on
            ' disk when the command reads it. The three-second pause follows the send.
            DocImpresion.Close()
            If Imprimir Then
                ' The file goes to the configured port through the shell print command in a hidden
                ' window. The quotes around the path keep spaces in the folder name from splitting
                ' it.
                Shell("print /d:" & System.Configuration.ConfigurationManager.AppSettings("puerto_impresion_pos") & " " & """" & Aleatorio & """", AppWinStyle.Hide)
                Threading.Thread.Sleep(3000)
            End If

        Catch ex As Exception
            ' Any earlier failure closes the writer if it was opened, then shows a generic support
            ' message with the exception text. In that case nothing is sent to the printer.
            If DocImpresion IsNot Nothing Then DocImpresion.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub
End Class
