' Builds the printed receipt for the current sale as a text file and then sends that file to the
' printer. It reads the form's sale header (BE, BESerie), item lines (Tabla), payments
' (Tabla_FPV), discounts (TablaDescuento), voucher and promotion data, and many AppSettings keys.
' The electronic-invoice flag (IsFacElectronica, together with Imprimir) and the dot-matrix flag
' (IsMatricial) pick the line width and column widths, whether raw ESC/POS control codes are
' written, and how the file is printed. Plain tickets go to a port through the Windows print
' command. Electronic ones go through ImpresionTicket_BL, after a .bmp for the document is made if
' it does not exist yet. Any exception closes the writer and shows the message in AlertControl1.
Imports System.Security.Cryptography
Imports System.Text

Imports System.Configuration
Imports System.IO

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Imports System.Data.SqlClient

Imports Utilitarios
Imports System.Deployment.Application

Imports DevExpress.Utils
Imports Microsoft.Practices.EnterpriseLibrary.Common
Imports Microsoft.Practices.EnterpriseLibrary.Data
Imports DevExpress.XtraUserDesigner
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Configuration.ConfigurationSettings
Imports System.Runtime.InteropServices

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Imports SiDeLo.Win
Imports SPM

Imports Google.Apis.Drive.v3
Imports System.Threading

Partial Public Class VentaRapidaRetailEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes the ticket top to bottom: header, document number, item lines with their per-item
    ''' discounts, advance and gift-card payments, tax or discount totals, payments, customer,
    ''' savings, consumption vouchers, user and vendor, cross promotions, document messages and
    ''' footer. NroDoc is not read here; the number comes from BE. When Imprimir is False, the
    ''' narrower non-electronic layout is used and no drawer or mode codes are written.
    ''' </summary>
    Public Sub Imprimir_Ticket_FT_BV(ByVal NroDoc As String, ByVal Imprimir As Boolean)
        ' Declared outside the Try so the Catch block can close a half-written file.
        Dim FILE_NAME As StreamWriter = Nothing
        Try
            Dim Cabecera As String = String.Empty
            Dim ImpTicket As New SPM.ImprimirTicket
            ' Collects the per-item and global discount amounts that are printed as the "UD. HA
            ' AHORRADO" total near the end.
            Dim _total_ahorro As Decimal = 0
            Dim c As String
            Dim _as As String
            Dim _caracteres As Integer
            Dim _longitud_glosa As Integer
            Dim _longitud_col_descripcion As Integer
            Dim _longitud_col_cantidad As Integer
            Dim _longitud_col_precio_unitario As Integer
            Dim _longitud_col_importe_total As Integer
            Dim _longitud_numeros_ As Integer
            Dim _longitud_fecha As Integer
            Dim _id As String

            ' VB's And evaluates both sides, so the AppSettings lookup runs even when Imprimir is
            ' False. The electronic layout needs the flag to be "1" and Imprimir to be True
            ' together.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") And Imprimir Then
                ' The string setting is compared with the number 4 through VB's implicit
                ' conversion. When it matches, razon_social_pos is overwritten in memory with a
                ' fixed business name, so the company-name header line prints that name.
                If ConfigurationManager.AppSettings("idempresa") = 4 Then
                    System.Configuration.ConfigurationManager.AppSettings.Set("razon_social_pos", "COMERCIAL MODELO S.R.L.")
                End If

                ' Maps the document code to the label printed before the number (_as) and to the
                ' prefix letter(s) used in Cabecera (c).
                Select Case BE.Codigo_Documento
                    Case "068"
                        _as = "Boleta de Venta Electrónica : "
                        c = "B"
                    Case "067"
                        _as = "Factura Electrónica : "
                        c = "F"
                    Case "002"
                        _as = "Boleta Venta : "
                        c = "BV"
                    Case "001"
                        _as = "Factura : "
                        c = "FT"
                    Case "025"
                        _as = "Ticket Boleta : "
                        c = "TB"
                    Case "024"
                        _as = "Ticket Factura : "
                        c = "TF"
                End Select

                ' Cabecera is prefix + 3-digit series + "-" + 7-digit number, e.g. c "F", series
                ' 1, number "123" gives "F001-0000123". It names the .bmp file and is passed to
                ' ImprimirTicket.
                Cabecera = c & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")

                ' Electronic thermal layout: description 19 + quantity 5 + unit price 8 + total 9
                ' plus three separating spaces makes exactly 44 characters. Totals rows use 33 +
                ' two spaces + 9 = 44.
                _caracteres = 44
                _longitud_glosa = 55
                _longitud_col_descripcion = 19

                _longitud_col_cantidad = 5
                _longitud_col_precio_unitario = 8
                _longitud_col_importe_total = 9
                _longitud_numeros_ = 33

                _longitud_fecha = 25

                ' Dot-matrix widths keep the same idea on a 38-character line: 16+1+5+1+8+1+6 = 38
                ' and 30+2+6 = 38.
                If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then 'si es matricial
                    _caracteres = 38
                    _longitud_glosa = 40
                    _longitud_col_descripcion = 16

                    _longitud_col_cantidad = 5
                    _longitud_col_precio_unitario = 8
                    _longitud_col_importe_total = 6
                    _longitud_numeros_ = 30

                    _longitud_fecha = 20
                End If
            Else
                ' Non-electronic (or not printing) layout is 40 characters wide: 16+1+5+1+8+1+8 =
                ' 40 and 30+2+8 = 40.
                _caracteres = 40
                _longitud_glosa = 40
                _longitud_col_descripcion = 16

                _longitud_col_cantidad = 5
                _longitud_col_precio_unitario = 8
                _longitud_col_importe_total = 8
                _longitud_numeros_ = 30

                _longitud_fecha = 24
            End If


            ' Randomize reseeds from the timer, so Rnd() yields a fraction such as 0.7055475. That
            ' fraction, placed after the configured path prefix, becomes the temporary file name.
            Randomize()
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") And Imprimir Then
                _id = ConfigurationManager.AppSettings("TXT") & Rnd() & ".txt"
                ' The electronic path appends to the file and writes UTF-16 (Unicode) text. The
                ' other path creates or overwrites the file with File.CreateText's UTF-8 writer.
                FILE_NAME = New StreamWriter(_id, True, System.Text.Encoding.Unicode)
            Else
                _id = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
                FILE_NAME = File.CreateText(_id)
            End If

            ' The drawer is opened only when a payment of form '001' is present. Plain tickets
            ' embed the ESC p command in the file; electronic ones ask ImpTicket to open the
            ' drawer directly.
            Dim dr As DataRow() = Tabla_FPV.Select("codigo_forma_pagoventa='001'")
            If dr.Length > 0 Then
                If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") And Imprimir Then
                    FILE_NAME.WriteLine(Chr(27) & "p" & 0) ' AbreCajon
                ElseIf ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") And Imprimir Then 'si es Elecronica
                    ImpTicket.AbreCajon()
                End If
            End If

            'IMPLEMENTACION DE TICKET MATRICIAL
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") And Imprimir Then
                ' In ESC/POS, ESC ! 17 selects a print mode (font B plus double height). The ESC @
                ' written after the store name and annex resets the printer, so only those two
                ' lines use that mode.
                FILE_NAME.WriteLine(Chr(27) & "!" & Chr(17))
            End If

            FILE_NAME.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), _caracteres))
            FILE_NAME.WriteLine(Centrar_Impresion("ANEXO : " & ConfigurationManager.AppSettings("codigo_anexo"), _caracteres))

            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") And Imprimir Then
                FILE_NAME.WriteLine(Chr(27) & Chr(64))
            End If

            FILE_NAME.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), _caracteres))
            FILE_NAME.WriteLine(Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), _caracteres))

            ' Splits the company address into two lines of up to 34 characters each: characters
            ' 1–34, then 36–69, with character 35 skipped. For example, a 50-character address
            ' prints 34 and then 15 characters. Mid returns an empty string when the start is past
            ' the end.
            FILE_NAME.WriteLine(Centrar_Impresion(Mid(ConfigurationManager.AppSettings("direccion_empresa"), 1, 34), _caracteres))
            FILE_NAME.WriteLine(Centrar_Impresion(Mid(ConfigurationManager.AppSettings("direccion_empresa"), 36, 34), _caracteres))


            FILE_NAME.WriteLine(Centrar_Impresion("-- LOCAL --", _caracteres))
            FILE_NAME.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), _caracteres))
            FILE_NAME.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos2"), _caracteres))

            FILE_NAME.WriteLine(Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), _caracteres))

            FILE_NAME.WriteLine(StrDup(_caracteres, "="))
            'FE1.2
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") And Imprimir Then 'si es Elecronica
                ' documento is built the same way as Cabecera. It is right-aligned so label plus
                ' number fill the line, e.g. "Factura Electrónica : " is 22 characters, so on 44
                ' columns the number is padded to 22.
                Dim documento As String = c & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")
                FILE_NAME.Write(_as)
                FILE_NAME.WriteLine(documento.PadLeft(_caracteres - _as.Length))
            Else
                ' "Ticket : " is 9 characters, hence the width minus 9 for the right-aligned
                ' series and number.
                FILE_NAME.WriteLine("Ticket : " & (BESerie.Abreviado & " " & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")).PadLeft(_caracteres - 9))

            End If

            Dim _fecha As String = "Fecha  : "
            FILE_NAME.Write(_fecha)
            ' Concatenating a Date with "" uses VB's string conversion, which prints only the date
            ' part for a midnight value. The result is right-aligned after the 9-character label.
            FILE_NAME.WriteLine(("" & BE.Fecha.Date & "").PadLeft(_caracteres - _fecha.Length))

            FILE_NAME.WriteLine(StrDup(_caracteres, "="))

            ' Headers are padded with the same column widths as the item rows so the titles sit
            ' over their columns.
            If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                FILE_NAME.WriteLine("  Descripcion ".PadLeft(_longitud_col_descripcion) & " " & " Cant.".PadLeft(_longitud_col_cantidad) & " " & "P.Unit. ".PadLeft(_longitud_col_precio_unitario) & " " & "Total  ".PadLeft(_longitud_col_importe_total))
            Else
                FILE_NAME.WriteLine("  Descripcion   ".PadLeft(_longitud_col_descripcion) & " " & " Cant.".PadLeft(_longitud_col_cantidad) & " " & " P.Unit. ".PadLeft(_longitud_col_precio_unitario) & " " & " Total  ".PadLeft(_longitud_col_importe_total))
            End If
            FILE_NAME.WriteLine(StrDup(_caracteres, "="))

            Dim row As DataRow

            Dim precio_unitario As Decimal
            Dim total_cantidad As Integer

            For Each row In Tabla.Rows

                ' With redondea_igv_pos = "S" the discounted unit price is rounded to a whole
                ' number. Math.Round uses banker's rounding, e.g. price 10.00 with 15% off is
                ' 8.50, which prints as 8, while 9.50 would give 10.
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    precio_unitario = Math.Round(row("precio_unitario") - ((row("porc_descuento") / 100) * row("precio_unitario")))
                Else
                    precio_unitario = row("precio_unitario") - ((row("porc_descuento") / 100) * row("precio_unitario"))
                End If

                ' Each item takes two lines: the product code alone padded to the full width, then
                ' description, quantity, unit price and line total.
                FILE_NAME.WriteLine(row("codigo_producto").ToString.PadRight(_caracteres))

                ' Descriptions longer than the column are cut to their first 16 characters before
                ' padding. Shorter ones are only padded. Both branches add the quantity to the
                ' article count printed at the end.
                If row("producto").ToString.Length > _longitud_col_descripcion Then
                    FILE_NAME.WriteLine(row("producto").ToString.Substring(0, 16).ToString.PadRight(_longitud_col_descripcion) & " " & Format(row("cantidad"), "n").PadLeft(_longitud_col_cantidad) & " " & Format(precio_unitario, "n").PadLeft(_longitud_col_precio_unitario) & " " & Format(precio_unitario * row("cantidad"), "n").PadLeft(_longitud_col_importe_total))
                    total_cantidad += row("cantidad")
                Else
                    FILE_NAME.WriteLine((row("producto").ToString.PadRight(_longitud_col_descripcion) & " " & Format(row("cantidad"), "n").PadLeft(_longitud_col_cantidad) & " " & Format(precio_unitario, "n").PadLeft(_longitud_col_precio_unitario) & " " & Format(precio_unitario * row("cantidad"), "n").PadLeft(_longitud_col_importe_total)))
                    total_cantidad += row("cantidad")
                End If
                ' Only discounted items get breakdown lines. A TablaDescuento row belongs to the
                ' item when product code, engine id (idmotor1 or idmotor2) and the item's discount
                ' amount all match.
                If (row("porc_descuento") > 0) Then

                    ' precio_blanco is the price after the first discount, e.g. 100.00 with
                    ' porc_descuento1 20 gives 80.00. The second discount's percentage is applied
                    ' to this value, not to the list price: 10% of 80.00 prints as 8.00.
                    Dim precio_blanco As Decimal = row("precio_unitario") - (row("precio_unitario") * (row("porc_descuento1") / 100))

                    For Each rowD As DataRow In TablaDescuento.Rows

                        If (row("codigo_producto") = rowD("CODIGO_PRODUCTO") And row("idmotor1") = rowD("IDMOTOR") And row("descuento") = rowD("importe_descuento")) Then

                            ' Descriptions of 15 characters or more are cut to 15 so the breakdown
                            ' line fits the ticket width.
                            If rowD("DESCRIPCION").ToString.Length < 15 Then
                                ' A "PRECIO BLANCO" row is not printed, but its amount is still
                                ' added to the savings total.
                                If rowD("DESCRIPCION") <> "PRECIO BLANCO" Then
                                    FILE_NAME.WriteLine(Format(row("precio_unitario"), "n") & " " & rowD("DESCRIPCION") & " " & Format(row("porc_descuento1"), "n") & "% = " & Format(row("precio_unitario") * (row("porc_descuento1") / 100), "n"))
                                End If
                                _total_ahorro += (row("precio_unitario") * (row("porc_descuento1") / 100))
                            Else
                                If rowD("DESCRIPCION") <> "PRECIO BLANCO" Then
                                    FILE_NAME.WriteLine(Format(row("precio_unitario"), "n") & " " & rowD("DESCRIPCION").substring(0, 15) & " " & Format(row("porc_descuento1"), "n") & "% = " & Format(row("precio_unitario") * (row("porc_descuento1") / 100), "n"))
                                End If
                                _total_ahorro += (row("precio_unitario") * (row("porc_descuento1") / 100))
                            End If
                        End If

                        ' Second-engine rows match on idmotor2 and are always printed, unlike the
                        ' first-engine check that hides "PRECIO BLANCO".
                        If (row("codigo_producto") = rowD("CODIGO_PRODUCTO") And row("idmotor2") = rowD("IDMOTOR") And row("descuento") = rowD("importe_descuento")) Then

                            If rowD("DESCRIPCION").ToString.Length < 15 Then
                                FILE_NAME.WriteLine(Format(precio_blanco, "n") & " " & rowD("DESCRIPCION") & " " & Format(row("porc_descuento2"), "n") & "% = " & Format(precio_blanco * (row("porc_descuento2") / 100), "n"))
                                _total_ahorro += (precio_blanco * (row("porc_descuento2") / 100))
                            Else
                                FILE_NAME.WriteLine(Format(precio_blanco, "n") & " " & rowD("DESCRIPCION").substring(0, 15) & " " & Format(row("porc_descuento2"), "n") & "% = " & Format(precio_blanco * (row("porc_descuento2") / 100), "n"))
                                _total_ahorro += (precio_blanco * (row("porc_descuento2") / 100))
                            End If
                        End If
                    Next
                End If
            Next

            ' When an advance amount exists, gift-card payments are listed here as negative lines
            ' under the items. The payment loop further down skips them so they are not shown
            ' twice.
            If (Imp_Adelantado > 0) Then

                For Each RowF As DataRow In Tabla_FPV.Rows

                    If RowF("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                        ' When the abbreviation is just a space plus the local currency symbol,
                        ' the full payment-form name is printed instead.
                        If RowF("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                            FILE_NAME.WriteLine(RowF("abreviado").ToString.PadLeft(30) & " -" & Format(RowF("importe_total"), "n").PadLeft(_longitud_col_importe_total))
                        Else
                            FILE_NAME.WriteLine(RowF("forma_pagoventa").ToString.PadLeft(30) & " -" & Format(RowF("importe_total"), "n").PadLeft(_longitud_col_importe_total))
                        End If
                    End If

                Next
            End If

            ' An 8-character rule right-aligned under the totals column.
            FILE_NAME.WriteLine(StrDup(8, "=").PadLeft(_caracteres))

            ' Invoice-type documents (001, 067 and the configured ticket-invoice code) split the
            ' amount into taxable base and IGV. With total 118.00, no advance, no global discount
            ' and 18% tax: base 118/1.18 = 100.00 and IGV 18.00.
            If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Or BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Then

                FILE_NAME.WriteLine(("Sub Total " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(_longitud_numeros_) & "  " & Format((BE.Importe_Total - Imp_Adelantado + BE.Importe_Descuento) / (1 + (BE.Porc_impuesto / 100)), "n").PadLeft(_longitud_col_importe_total))

                ' The label shows the configured igv percentage, while the amount is computed from
                ' BE.Porc_impuesto.
                FILE_NAME.WriteLine(("IGV (" & Format(CDec(ConfigurationManager.AppSettings("igv")), "f0") & "%) " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(_longitud_numeros_) & "  " & Format(((BE.Importe_Total - Imp_Adelantado + BE.Importe_Descuento) / (1 + (BE.Porc_impuesto / 100))) * (BE.Porc_impuesto / 100), "n").PadLeft(_longitud_col_importe_total))

                ' With a global discount, the pre-discount amount (total − advance + discount) is
                ' shown, followed by the discount as a negative number.
                If Convert.ToDouble(BE.Importe_Descuento) > 0 Then
                    FILE_NAME.WriteLine(StrDup(8, "=").PadLeft(_caracteres))
                    FILE_NAME.WriteLine(("Importe " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(_longitud_numeros_) & "  " & Format((BE.Importe_Total - Imp_Adelantado + BE.Importe_Descuento), "n").PadLeft(_longitud_col_importe_total))
                    FILE_NAME.WriteLine(("Dscto. Global " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(_longitud_numeros_) & "  " & Format(BE.Importe_Descuento * (-1), "n").PadLeft(_longitud_col_importe_total))
                End If
            Else

                ' Receipt-type documents print a subtotal only when there is a global discount.
                ' That subtotal is the pre-tax subtotal plus tax and discount, minus the advance.
                If Convert.ToDouble(BE.Importe_Descuento) > 0 Then
                    FILE_NAME.WriteLine(("Sub Total " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(_longitud_numeros_) & "  " & Format((BE.Importe_SubTotal - Imp_Adelantado + BE.Importe_Descuento + BE.Importe_Impuesto), "n").PadLeft(_longitud_col_importe_total))

                    For Each rowD As DataRow In TablaDescuento.Rows
                        ' Rows with an empty product code are global discounts rather than item
                        ' discounts. Their descriptions are cut to 28 characters so label and
                        ' currency fit inside the 30–33 character label column.
                        If (rowD("CODIGO_PRODUCTO") = "") Then
                            If rowD("DESCRIPCION").ToString.Length < 28 Then
                                FILE_NAME.WriteLine((rowD("DESCRIPCION") & " " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(_longitud_numeros_) & "  " & Format(CDec(rowD("importe_descuento")) * (-1), "n").PadLeft(_longitud_col_importe_total))
                                _total_ahorro += CDec(rowD("importe_descuento"))
                            Else
                                FILE_NAME.WriteLine((rowD("DESCRIPCION").substring(0, 28) & " " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(_longitud_numeros_) & "  " & Format(CDec(rowD("importe_descuento")) * (-1), "n").PadLeft(_longitud_col_importe_total))
                                _total_ahorro += CDec(rowD("importe_descuento"))
                            End If
                        End If

                    Next

                    ' With no discount rows at all, a single "Descuento" line shows the header's
                    ' discount amount. It is printed as a positive number and counted as savings.
                    If TablaDescuento.Rows.Count = 0 Then
                        FILE_NAME.WriteLine(("Descuento " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(_longitud_numeros_) & "  " & Format(BE.Importe_Descuento, "n").PadLeft(_longitud_col_importe_total))
                        _total_ahorro += BE.Importe_Descuento
                    End If

                End If
            End If


            Dim Efectivo As Decimal = 0

            For Each RowF As DataRow In Tabla_FPV.Rows
                If RowF("codigo_forma_pagoventa") = "000" Then
                    Efectivo += RowF("importe_total")
                Else
                    Efectivo += RowF("importe_total")
                End If
            Next

            ' The grand total always prints, whatever the document type, straight from
            ' BE.Importe_Total.
            FILE_NAME.WriteLine(("Total " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(_longitud_numeros_) & "  " & Format(BE.Importe_Total, "n").PadLeft(_longitud_col_importe_total))
            FILE_NAME.WriteLine(StrDup(8, "=").PadLeft(_caracteres))

            'Difencia_vuelto
            Dim SaldoImporte As Decimal = 0

            ' Lists each payment form with its amount, leaving out gift cards, which were shown as
            ' deductions above.
            For Each RowF As DataRow In Tabla_FPV.Rows
                If RowF("codigo_forma_pagoventa") <> ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                    If RowF("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                        FILE_NAME.WriteLine(RowF("abreviado").ToString.PadLeft(_longitud_numeros_) & "  " & Format(RowF("importe_total"), "n").PadLeft(_longitud_col_importe_total))
                    Else
                        FILE_NAME.WriteLine(RowF("forma_pagoventa").ToString.PadLeft(_longitud_numeros_) & "  " & Format(RowF("importe_total"), "n").PadLeft(_longitud_col_importe_total))
                    End If
                End If
            Next

            FILE_NAME.WriteLine(StrDup(_caracteres, " "))

            ' "Cliente: " is 9 characters, so names are cut to 31 to keep the line within 40
            ' characters.
            If Aux_Desc.Length > 31 Then
                FILE_NAME.WriteLine(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(_caracteres))
            Else
                FILE_NAME.WriteLine(("Cliente: " & Aux_Desc).PadRight(_caracteres))
            End If

            ' Invoices always show the customer's RUC. Receipts show the DNI only when S_Total
            ' exceeds importe_doc_obligatorio_pos; the string setting is converted to a number for
            ' the comparison.
            If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Then
                FILE_NAME.WriteLine(("    RUC: " & Aux_Identidad).PadRight(_caracteres))
                'FE1.2
            ElseIf BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068" Then
                If CDbl(S_Total) > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                    FILE_NAME.WriteLine(("    DNI: " & Aux_Identidad).PadRight(_caracteres))
                End If
            ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                FILE_NAME.WriteLine(("    RUC: " & Aux_Identidad).PadRight(_caracteres))
            ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                If CDbl(S_Total) > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                    FILE_NAME.WriteLine(("    DNI: " & Aux_Identidad).PadRight(_caracteres))
                End If
            End If
            'AHORROS---------------------
            'IMPRIMIR AHORROS TOTALES
            If Math.Round(_total_ahorro, 2) > 0 Then
                FILE_NAME.WriteLine(StrDup(_caracteres, "="))
                FILE_NAME.WriteLine(Centrar_Impresion("UD. HA AHORRADO EN SU COMPRA " & ConfigurationManager.AppSettings("moneda_mn") & " " & Math.Round(_total_ahorro, 2), _caracteres))
                FILE_NAME.WriteLine(StrDup(_caracteres, "="))

            End If
            ' IMPRESION DE VOUCHER DE VALE DE CONSUMO

            Dim _Dt_Vales_Automaticos As New DataTable
            Dim _Be_Vales_Consumo_BL As New ValesConsumo_BL

            ' Vouchers generated for this transaction are fetched by the cash movement code. The
            ' block prints only when both this table and TBValesAutomaticos have rows.
            _Dt_Vales_Automaticos = _Be_Vales_Consumo_BL.traerPorIDTransaccion(_Codigo_Movimiento_Caja)

            Dim total_vv As Integer = _Dt_Vales_Automaticos.Rows.Count
            If total_vv > 0 And TBValesAutomaticos.Rows.Count > 0 Then

                Dim _restricciones As String = ""
                Dim _numero_vale_aut As String
                Dim _Importe_aut As Decimal
                Dim _fecha_Vencimiento_aut As Date

                FILE_NAME.WriteLine(StrDup(_caracteres, " "))

                ' StrDup with a string argument repeats only its first character, so this prints
                ' _caracteres "=" signs whatever the literal's length.
                FILE_NAME.WriteLine(StrDup(_caracteres, "========================================"))
                FILE_NAME.WriteLine(Centrar_Impresion("USTED GANO " & total_vv & " VALE(S) DE CONSUMO", _caracteres))
                FILE_NAME.WriteLine(StrDup(_caracteres, "========================================"))
                For Each valss In _Dt_Vales_Automaticos.Rows
                    If True Then
                        _numero_vale_aut = valss("numero_vale")
                        _Importe_aut = valss("importe")
                        _fecha_Vencimiento_aut = valss("fecha_caducidad")
                        _restricciones = valss("RESTRICCIONES")
                        ' Each voucher line shows number, amount with two decimals and expiry date
                        ' in dd/MM/yyyy.
                        Dim linea_Aux As String = "VALE:" & _numero_vale_aut & " S/  " & Format(_Importe_aut, "0.00") & " VENCE:" & Format(_fecha_Vencimiento_aut, "dd/MM/yyyy")
                        FILE_NAME.WriteLine(linea_Aux.PadRight(_caracteres))
                    End If
                Next
                FILE_NAME.WriteLine(StrDup(_caracteres, "========================================"))

                FILE_NAME.WriteLine(StrDup(_caracteres, " "))

                'RESTRICCIONES
                FILE_NAME.WriteLine(Centrar_Impresion("RESTRICCIONES", _caracteres))
                FILE_NAME.WriteLine(StrDup(_caracteres, "========================================"))
                ' Restrictions are taken from the first row of TBValesAutomaticos. They replace
                ' whatever was read from the fetched rows, are split on "|", and each piece is
                ' centred on its own line.
                _restricciones = (TBValesAutomaticos.Rows(0).Item("restricciones"))
                Dim dataResDoc = _restricciones.Split("|")

                For i As Integer = 0 To dataResDoc.Length - 1
                    FILE_NAME.WriteLine(Centrar_Impresion(dataResDoc(i), _caracteres))
                Next
                FILE_NAME.WriteLine(StrDup(_caracteres, "========================================"))
                ' Twenty lines with a "|" at each edge draw an empty boxed area on the voucher.
                For i As Integer = 1 To 20
                    FILE_NAME.Write("|")
                    FILE_NAME.WriteLine("|".PadLeft(_caracteres - 1))
                Next
                FILE_NAME.WriteLine(StrDup(_caracteres, "========================================"))

            End If

            FILE_NAME.WriteLine(StrDup(_caracteres, " "))

            'IMPRESION DE FECHA Y HORA DE IMPRESION

            FILE_NAME.WriteLine(("Usuario: " & ConfigurationManager.AppSettings("usuario_id")).PadRight(_longitud_fecha) & ("" & BE.Fecha.Date & " " & Format(Now, "H:mm")).PadLeft(_longitud_col_descripcion))

            ' The vendor line appears only when a vendor code greater than zero is set.
            If Vend_Codigo > 0 Then
                FILE_NAME.WriteLine(("Vendedor: " & Vend_Desc).PadRight(_caracteres))
            End If

            FILE_NAME.WriteLine(StrDup(_caracteres, "="))


            FILE_NAME.WriteLine(Centrar_Impresion("DOCUMENTO CONTIENE " & total_cantidad & " ARTICULO(S)", _caracteres))

            FILE_NAME.WriteLine(StrDup(_caracteres, "="))

            FILE_NAME.WriteLine("")

            'IMPRESION DE PROMOCIONES CRUZADAS 
            Dim pc As New PromocionesCruzadas_BL
            Dim pc_be As New PromocionesCruzadas_BE
            ' Cross-promotion data for this cash movement. Its block prints only when the returned
            ' id is neither Nothing nor 0.
            pc_be = pc.traerPorID(Codigo_Movimiento_Caja)
            Dim cabeza As String
            Dim pie As String
            If pc_be.idpromocion_cruzada <> Nothing And pc_be.idpromocion_cruzada <> 0 Then
                FILE_NAME.WriteLine("")
                FILE_NAME.WriteLine(StrDup(_caracteres, "="))
                cabeza = pc_be.titulo
                ' Title and conditions are "|"-separated and printed as centred lines, followed by
                ' a 20-line box and a repeat of the customer and identity lines.
                Dim dataCabezaDoc = cabeza.Split("|")

                For i As Integer = 0 To dataCabezaDoc.Length - 1
                    FILE_NAME.WriteLine(Centrar_Impresion(dataCabezaDoc(i), _caracteres))
                Next
                FILE_NAME.WriteLine(StrDup(_caracteres, "="))

                pie = pc_be.condiciones
                Dim dataPieDoc = pie.Split("|")

                For i As Integer = 0 To dataPieDoc.Length - 1
                    FILE_NAME.WriteLine(Centrar_Impresion(dataPieDoc(i), _caracteres))
                Next
                FILE_NAME.WriteLine("")
                FILE_NAME.WriteLine(StrDup(_caracteres, "========================================"))
                For i As Integer = 1 To 20
                    FILE_NAME.Write("|")
                    FILE_NAME.WriteLine("|".PadLeft(_caracteres - 1))
                Next
                FILE_NAME.WriteLine(StrDup(_caracteres, "========================================"))

                If Aux_Desc.Length > 31 Then
                    FILE_NAME.WriteLine(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(_caracteres))
                Else
                    FILE_NAME.WriteLine(("Cliente: " & Aux_Desc).PadRight(_caracteres))
                End If

                ' Same identity rule as the main customer block: RUC for invoices, DNI for
                ' receipts only above the configured amount.
                If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Then
                    FILE_NAME.WriteLine(("    RUC: " & Aux_Identidad).PadRight(_caracteres))
                    'FE1.2
                ElseIf BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068" Then
                    If CDbl(S_Total) > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                        FILE_NAME.WriteLine(("    DNI: " & Aux_Identidad).PadRight(_caracteres))
                    End If
                ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                    FILE_NAME.WriteLine(("    RUC: " & Aux_Identidad).PadRight(_caracteres))
                ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                    If CDbl(S_Total) > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                        FILE_NAME.WriteLine(("    DNI: " & Aux_Identidad).PadRight(_caracteres))
                    End If
                End If
            End If

            'Mensajes promocionales fijos
            BEDocumento = TelviZo.BusinessLogic.Documento_BL.Obtener_POS(BE.Codigo_Documento)
            ' Fixed document messages come from the document definition; a non-empty
            ' observacion_documentos setting replaces them. Each "|"-separated piece is centred on
            ' its own line.
            If BEDocumento.Comentario <> "" Then
                If ConfigurationManager.AppSettings("observacion_documentos") <> "" Then
                    BEDocumento.Comentario = ConfigurationManager.AppSettings("observacion_documentos")
                End If

                Dim dataDoc = BEDocumento.Comentario.Split("|")

                If dataDoc.Length > 2 Then

                    For i As Integer = 0 To dataDoc.Length - 1
                        FILE_NAME.WriteLine(Centrar_Impresion(dataDoc(i), _caracteres))
                    Next

                ElseIf dataDoc.Length = 2 Then

                    FILE_NAME.WriteLine(Centrar_Impresion(dataDoc(0), _caracteres))
                    FILE_NAME.WriteLine(Centrar_Impresion(dataDoc(1), _caracteres))

                ElseIf dataDoc.Length = 1 Then
                    FILE_NAME.WriteLine(Centrar_Impresion(dataDoc(0), _caracteres))
                ElseIf dataDoc.Length = 0 Then
                    FILE_NAME.WriteLine(Centrar_Impresion(dataDoc(0), _caracteres))
                End If
            End If

            ' Plain tickets end with ESC/POS commands: ESC d 8 feeds eight lines and ESC i cuts
            ' the paper.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then
                FILE_NAME.WriteLine(Chr(27) + Chr(100) + Chr(8))
                FILE_NAME.WriteLine(Chr(27) + Chr(105))
            Else

                ' Electronic tickets instead end with the tax-authority legal text: the resolution
                ' number from RISunat and the consultation URL.
                FILE_NAME.WriteLine(StrDup(_caracteres, "="))
                FILE_NAME.WriteLine("Autorizado Mediante")
                FILE_NAME.WriteLine("Resolución Nro : " & ConfigurationManager.AppSettings("RISunat") & "/SUNAT")
                If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                    FILE_NAME.WriteLine("Representación Impresa del comprobante ")
                    FILE_NAME.WriteLine("de venta Electrónico, para consultar   ")
                    FILE_NAME.WriteLine("el documento ingrese a : ")
                Else
                    FILE_NAME.WriteLine("Representación Impresa del comprobante de ")
                    FILE_NAME.WriteLine("venta Electrónico, para consultar el ")
                    FILE_NAME.WriteLine("documento ingrese a : ")
                End If
                FILE_NAME.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("URLSunat"), _caracteres))
                FILE_NAME.WriteLine(StrDup(_caracteres, " "))
                ' Only the dot-matrix electronic layout prints the summary value, fetched by
                ' transaction id through ImpTicket.
                If ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                    FILE_NAME.WriteLine("V.RESUMEN :" & ImpTicket.getValorResumen(BE.Idtransaccion, TelviZo.BusinessEntities.General.Conexion))
                    FILE_NAME.WriteLine(StrDup(_caracteres, " "))
                End If

                ' The standard "keep your receipt" notice is printed only when no
                ' observacion_documentos text is configured.
                If ConfigurationManager.AppSettings("observacion_documentos") <> "" Then
                Else
                    FILE_NAME.WriteLine("Estimado Cliente ")
                    FILE_NAME.WriteLine("Conserve su comprobante, es indispensable ")
                    FILE_NAME.WriteLine("presentarlo para solicitar cambios o ")
                    FILE_NAME.WriteLine("devoluciones.")
                End If
                FILE_NAME.WriteLine(StrDup(_caracteres, "="))
            End If
            ' The writer must be closed before printing so the buffered text is flushed and the
            ' file is released for the print command or the ticket printer.
            FILE_NAME.Close()

            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("0") Then
                If Imprimir = True Then
                    ' The Windows print command sends the file to the configured port with its
                    ' window hidden. The 3-second pause holds the form before returning while the
                    ' Shell-launched command runs.
                    Call Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " " & Chr(34) & _id & Chr(34), vbHide)
                    Threading.Thread.Sleep(3000)
                End If
            ElseIf ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then 'si es Elecronica
                ' The electronic print path runs whenever the flag is "1", whether or not Imprimir
                ' is True.
                Dim Imprimir_ticket As New ImpresionTicket_BL()

                If ConfigurationManager.AppSettings("IsMatricial").Equals("0") Then

                    Dim strPath As String = ConfigurationSettings.AppSettings("PDF").ToString.Trim
                    ' Thermal electronic tickets need a bitmap named after Cabecera in the PDF
                    ' folder. If it is missing, ImpTicket builds it from the transaction before
                    ' the ticket is printed.
                    Dim ficheroImagen As String = strPath & "\\" & Cabecera & ".bmp"
                    Dim imagen As System.Drawing.Image = Nothing

                    If System.IO.File.Exists(ficheroImagen) Then
                        imagen = System.Drawing.Image.FromFile(ficheroImagen)
                        imagen.Dispose()
                    Else
                        ImpTicket.getSetImage(BE.Idtransaccion, ficheroImagen, TelviZo.BusinessEntities.General.Conexion)
                    End If

                End If

                ' Passes the text file, the document name and the dot-matrix flag to the ticket
                ' printer logic.
                Imprimir_ticket.ImprimirTicket(_id, Cabecera, ConfigurationManager.AppSettings("IsMatricial"))

            End If

        Catch ex As Exception
            ' A StreamWriter already closed before the print step tolerates this second Close. The
            ' user sees a generic support message with the exception text.
            If FILE_NAME IsNot Nothing Then FILE_NAME.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

End Class
