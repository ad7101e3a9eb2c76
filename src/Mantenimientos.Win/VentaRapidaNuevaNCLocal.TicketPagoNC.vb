' Builds and prints the text receipt for a credit-note quick sale. The layout switches on the
' IsFacElectronica and IsMatricial settings. The method reads the header values in BE, the product
' rows in Tabla, the payment rows in Tabla_FPV and the per-document abbreviation and footer in
' TBDocumentos. It writes these as fixed-width lines into a uniquely named text file. On the
' non-electronic path the file carries raw ESC/POS control codes and is sent to the port with the
' DOS print command. On the electronic path it is passed to ImpresionTicket_BL.ImprimirTicket
' together with the series-number code.
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Text
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Imports DevExpress.XtraReports.UI
Imports System.Threading
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraNavBar.ViewInfo
Imports TelviZo.BusinessEntities.ModeloImpresion

Partial Public Class VentaRapidaNuevaNCLocal
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Conversores de Numeros "


#End Region


#Region " Imprimir Ticket con la Forma de PagoNC "

    ''' <summary>
    ''' Writes the receipt for the sale currently held in BE. NroDoc is not read here, and Imprimir
    ''' only controls whether the non-electronic file is sent to the printer port. Any exception
    ''' closes the writer and is reported through AlertControl1 rather than rethrown.
    ''' </summary>
    Sub Imprimir_Ticket_PagoNC(ByVal NroDoc As String, ByVal Imprimir As Boolean)

        ' Declared outside the Try so the Catch block can close the file if writing fails partway.
        Dim sw As System.IO.StreamWriter = Nothing
        Try

            Dim Total_Gift_Card As Decimal = 0
            Dim oImpresionTicket As New SPM.ImprimirTicket
            Dim abreviadoTipoDoc As String = ""

            ' c1/c2 are full line widths for body and store name, c3..c6 are the description,
            ' quantity, unit-price and total column widths, and c1max/c2max are label widths for
            ' the totals and user lines.
            Dim c1 As Integer '"Tamanio Columna 1"
            Dim c2 As Integer
            Dim c3 As Integer
            Dim c4 As Integer 'Cantidad de Espacios
            Dim c5 As Integer
            Dim c6, c1max, c2max As Integer
            Dim CantProds As Integer

            Dim descFPV As String = ""

            ' Electronic invoicing uses a wider layout (44 columns) and names the document type
            ' from its code; the non-electronic path uses 40 columns and a generic "Ticket : "
            ' label.
            If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("1")) Then
                If (ConfigurationManager.AppSettings("idempresa") = 4) Then
                    ConfigurationManager.AppSettings.Set("razon_social_pos", "EMPRESA EJEMPLO SAC")
                End If
                c1 = 44
                c2 = 44
                c3 = 19
                c4 = 5
                c5 = 8
                c6 = 9
                c1max = 33
                c2max = 25
                ' Dot-matrix printers get narrower columns, so the header rules and item columns
                ' shrink together to stay aligned.
                If (ConfigurationManager.AppSettings("IsMatricial").Equals("1")) Then
                    c1 = 38
                    c2 = 40
                    c3 = 16
                    c4 = 5
                    c5 = 8
                    c6 = 6
                    c1max = 30
                    c2max = 20
                End If

                Select Case BE.Codigo_Documento
                    Case "068"
                        descFPV = "Boleta de Venta Electrónica : "
                        abreviadoTipoDoc = "B"
                    Case "067"
                        descFPV = "Factura Electrónica : "
                        abreviadoTipoDoc = "F"
                    Case "002"
                        descFPV = "Boleta Venta : "
                        abreviadoTipoDoc = "BV"
                    Case "001"
                        descFPV = "Factura : "
                        abreviadoTipoDoc = "FT"
                    Case "025" 'Boleta Ticket
                        descFPV = "Ticket Boleta : "
                        abreviadoTipoDoc = "TB"
                    Case "024" 'Factura Ticket
                        descFPV = "Ticket Factura : "
                        abreviadoTipoDoc = "TF"
                End Select
            Else

                c1 = 40
                c2 = 40
                c3 = 16
                c4 = 5
                c5 = 8
                c6 = 8
                c1max = 30
                c2max = 24
                descFPV = "Ticket : "

                ' Non-electronic abbreviation comes from TBDocumentos with a trailing space; if
                ' several rows match, the last one wins.
                For Each fila As DataRow In TBDocumentos.Select("codigo_documento='" & BE.Codigo_Documento & "'")
                    abreviadoTipoDoc = fila("abreviado") & " "
                Next
            End If

            ' Seeds Rnd from the system timer so the file names built below differ between calls.
            Randomize()

            Dim fileName As String

            If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("1")) Then
                ' The name is the configured folder plus the Rnd() value, e.g. a folder followed
                ' by "0.7055475.txt". The electronic file is opened in append mode with Unicode
                ' encoding, while CreateText produces a UTF-8 file.
                fileName = (ConfigurationManager.AppSettings("TXT") + CStr(Rnd()) + ".txt")
                sw = New System.IO.StreamWriter(fileName, True, Encoding.Unicode)
            Else
                fileName = (ConfigurationManager.AppSettings("ruta_impresion_pos") + CStr(Rnd()) + ".txt")
                sw = System.IO.File.CreateText(fileName)
            End If

            ' A cash payment row (code "001") triggers opening the cash drawer: an ESC p pulse
            ' written into the raw file, or AbreCajon on the electronic path.
            Dim CTargetAmountEfectivo As DataRow() = Tabla_FPV.Select("codigo_forma_pagoventa='001'")

            If (CTargetAmountEfectivo.Length > 0) Then
                If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("0")) Then
                    sw.WriteLine(Chr(27) & "p" & 0)
                Else
                    oImpresionTicket.AbreCajon()
                End If
            End If
            If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("0")) Then
                ' ESC ! changes the print mode only for the store name line; ESC @ right after it
                ' resets the printer so the rest of the ticket prints normally.
                sw.WriteLine(Chr(27) & "!" & Chr(17))
            End If
            sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), c2))
            If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("0")) Then
                sw.WriteLine(Chr(27) & "@")
            End If
            sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), c1))
            sw.WriteLine(Centrar_Impresion("RUC : " + ConfigurationManager.AppSettings("ruc_pos"), c1))
            sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), c1))
            sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos2"), c1))
            sw.WriteLine(Centrar_Impresion("TELF. : " + ConfigurationManager.AppSettings("telefono_pos"), c1))
            ' Each rule line is exactly c1 characters wide, matching the column sums below.
            sw.WriteLine(StrDup(c1, "="))

            ' This second lookup overwrites the abbreviation in both modes, without the trailing
            ' space. The Select Case value or the spaced value only survives when no TBDocumentos
            ' row matches the document code.
            For Each fila As DataRow In TBDocumentos.Select("codigo_documento='" & BE.Codigo_Documento & "'")

                abreviadoTipoDoc = fila("abreviado")

            Next

            Dim DescTipoDocumento As String
            DescTipoDocumento = descFPV
            sw.Write(DescTipoDocumento)
            ' The label is left-aligned and the number right-aligned to fill c1. For example
            ' "Factura : " (10 chars) with c1=44 pads "F001-0000025" to 34, for serie 1 and number
            ' "25".
            sw.WriteLine((abreviadoTipoDoc & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")).PadLeft(c1 - DescTipoDocumento.Length))

            ' The same series-number string is reused as the document key for the electronic print
            ' call.
            Dim codigoSerieDocumento As String = abreviadoTipoDoc & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")

            DescTipoDocumento = "Fecha  : "
            sw.Write(DescTipoDocumento)
            sw.WriteLine((BE.Fecha.Date & "").PadLeft(c1 - DescTipoDocumento.Length))

            sw.WriteLine(StrDup(c1, "="))
            If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("1")) Then
                ' Header text is padded to the same c3..c6 widths used for each product line so
                ' the columns line up.
                sw.WriteLine("  Descripcion   ".PadLeft(c3) + " " + " Cant.".PadLeft(c4) + " " + " P.Unit. ".PadLeft(c5) + " " + " Total  ".PadLeft(c6))
            Else
                sw.WriteLine("  Descripcion   ".PadLeft(c3) + "  " + "Cant.".PadLeft(c4) + " " + " P.Unit.".PadLeft(c5) + "" + "   Total".PadLeft(c6))
            End If
            sw.WriteLine(StrDup(c1, "="))

            Dim SubTotal_NC As Decimal

            For Each row As DataRow In Tabla.Rows
                ' Unit price after the line discount. For example price 19.99 at 15% gives 19.99 -
                ' 2.9985 = 16.9915, printed as 16.99. With redondea_igv_pos = "S" it is first
                ' rounded to 2 decimals with midpoint values away from zero.
                If (ConfigurationManager.AppSettings("redondea_igv_pos") = "S") Then
                    SubTotal_NC = Math.Round(row("precio_unitario") - ((row("porc_descuento") / 100) * row("precio_unitario")), 2, MidpointRounding.AwayFromZero)
                Else
                    SubTotal_NC = CDec(row("precio_unitario") - ((row("porc_descuento") / 100) * row("precio_unitario")))
                End If
                ' The product code goes on its own line above the description row.
                sw.WriteLine(row("codigo_producto_new").ToString().PadRight(c1))

                ' Verificamos si la descripción del producto es más larga de lo que el tamaño de columna previsto C3, para poner el resto en otra línea.
                If (row("producto_new").ToString().Length > c3) Then
                    ' Only the first c3 characters of the description are printed here. Quantity,
                    ' unit price and line total (unit price × quantity) follow, right-aligned in
                    ' c4, c5 and c6.
                    sw.WriteLine(row("producto_new").Substring(0, c3).ToString().PadRight(c3) + " " + Format(row("cantidad"), "n").PadLeft(c4) + " " + Format(SubTotal_NC, "n").PadLeft(c5) + " " + Format((SubTotal_NC * row("cantidad")), "n").PadLeft(c6))
                    ' CantProds sums quantities, not rows, and feeds the "DOCUMENTO CONTIENE n
                    ' ARTICULO(S)" footer.
                    CantProds += row("cantidad")
                Else
                    sw.WriteLine(row("producto_new").ToString().PadRight(c3) + " " + Format(row("cantidad"), "n").PadLeft(c4) + " " + Format(SubTotal_NC, "n").PadLeft(c5) + " " + Format((SubTotal_NC * row("cantidad")), "n").PadLeft(c6))
                    CantProds += row("cantidad")
                End If

                ' A discounted line gets an extra row showing the original unit price and the
                ' discount percentage.
                If (row("porc_descuento") > 0) Then
                    sw.WriteLine(Format(row("precio_unitario"), "n") + " Descuento" + Format(row("porc_descuento"), "n").PadLeft(c6) + "%")
                End If

            Next

            If Total_Gift_Card > 0 Then

                For Each row As DataRow In Tabla_FPV.Rows
                    If row("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") Then

                        If row("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                            sw.WriteLine(row("abreviado").ToString().PadLeft(c1max) + " -" + Format(row("importe_total"), "n").PadLeft(c6))
                        Else
                            sw.WriteLine(row("forma_pagoventa").ToString().PadLeft(c1max) + " -" + Format(row("importe_total"), "n").PadLeft(c6))
                        End If
                    End If
                Next
            End If

            ' Short 8-character rule right-aligned over the amounts column.
            sw.WriteLine(StrDup(8, "=").PadLeft(c1))

            ' Invoice-type documents (codes 001, 067 or the configured ticket invoice) show the
            ' tax split. For example Importe_Total 118, no discount and Porc_impuesto 18 give Sub
            ' Total 118/1.18 = 100 and IGV 100 × 0.18 = 18. The IGV label percentage comes from
            ' the "igv" setting, while the amount uses BE.Porc_impuesto.
            If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Or BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                sw.WriteLine(("Sub Total " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(c1max) + "  " + Format(((BE.Importe_Total - Total_Gift_Card) + BE.Importe_Descuento) / (1 + (BE.Porc_impuesto / 100)), "n").PadLeft(c6))
                sw.WriteLine(("IGV (" + Format(CDec(ConfigurationManager.AppSettings("igv")), "f0") + "%) " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(c1max) + "  " + Format((((BE.Importe_Total - Total_Gift_Card) + BE.Importe_Descuento) / (1 + (BE.Porc_impuesto / 100))) * (BE.Porc_impuesto / 100), "n").PadLeft(c6))

                ' When a global discount exists, the pre-discount amount and the negated discount
                ' are listed under the tax lines.
                If CDbl(BE.Importe_Descuento) > 0 Then
                    sw.WriteLine(StrDup(8, "=").PadLeft(c1))
                    sw.WriteLine(("Importe " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(c1max) + "  " + Format(((BE.Importe_Total - Total_Gift_Card) + BE.Importe_Descuento), "n").PadLeft(c6))
                    sw.WriteLine(("Dscto. Global " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(c1max) + "  " + Format((BE.Importe_Descuento * -1), "n").PadLeft(c6))
                End If
            Else
                ' Other documents only show a subtotal and discount block when a global discount
                ' exists; the subtotal adds the discount and tax back onto Importe_SubTotal.
                If CDbl(BE.Importe_Descuento) > 0 Then

                    sw.WriteLine(("Sub Total " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(c1max) + "  " + Format(((BE.Importe_SubTotal - Total_Gift_Card) + BE.Importe_Descuento + BE.Importe_Impuesto), "n").PadLeft(c6))
                    sw.WriteLine(("Descuento " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(c1max) + "  " + Format(BE.Importe_Descuento, "n").PadLeft(c6))

                End If
            End If

            Dim dblTotalPagoEfectivo As Decimal = 0.0

            For Each row As DataRow In Tabla_FPV.Rows

                If row("codigo_forma_pagoventa") = "000" Then
                    dblTotalPagoEfectivo += row("importe_total")
                Else
                    dblTotalPagoEfectivo += row("importe_total")
                End If
            Next

            ' The printed total is BE.Importe_Total, not a sum of the Tabla rows.
            sw.WriteLine(("Total " + ConfigurationManager.AppSettings("moneda_mn")).PadLeft(c1max) + "  " + Format(CDec(BE.Importe_Total), "n").PadLeft(c6))

            sw.WriteLine(StrDup(8, "=").PadLeft(c1))

            ' One line per payment row, with the label right-aligned to c1max and the amount in
            ' c6.
            For Each row As DataRow In Tabla_FPV.Rows

                If row("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                    If Total_Gift_Card = 0 Then
                        ' If the abbreviation is only a space followed by the local currency
                        ' symbol, the full payment-form name is printed instead.
                        If row("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                            sw.WriteLine(row("abreviado").ToString().PadLeft(c1max) + "  " + Format(row("importe_total"), "n").PadLeft(c6))
                        Else
                            sw.WriteLine(row("forma_pagoventa").ToString().PadLeft(c1max) + "  " + Format(row("importe_total"), "n").PadLeft(c6))
                        End If
                    End If
                Else
                    ' Foreign-currency cash (moneda "02") shows the original amount in parentheses
                    ' after the abbreviation, and its converted total in the narrower c5 column.
                    If (row("codigo_forma_pagoventa") = "001" And row("codigo_moneda") = "02") Then
                        sw.WriteLine((row("abreviado") & "(" & Format(row("importe"), "n") & ")").ToString().PadLeft(c1max) + "  " + Format(row("importe_total"), "n").PadLeft(c5))
                    ElseIf (row("codigo_forma_pagoventa") = "001" And row("codigo_moneda") = "01") Then
                        sw.WriteLine(row("abreviado").ToString().PadLeft(c1max) + "  " + Format(row("importe_total"), "n").PadLeft(c6))
                    ElseIf row("codigo_forma_pagoventa") = "000" Then
                        ' Code "000" rows are printed as an absolute value, so a negative amount
                        ' appears without its sign.
                        sw.WriteLine(row("abreviado").ToString().PadLeft(c1max) + "  " + Format(Math.Abs(row("importe_total")), "n").PadLeft(c6))
                    Else

                        If row("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                            sw.WriteLine(row("abreviado").ToString().PadLeft(c1max) + "  " + Format(row("importe_total"), "n").PadLeft(c6))
                        Else
                            sw.WriteLine(row("forma_pagoventa").ToString().PadLeft(c1max) + "  " + Format(row("importe_total"), "n").PadLeft(c6))
                        End If
                    End If
                End If
            Next

            sw.WriteLine(StrDup(c1, " "))
            ' Customer names over 31 characters are cut to 31 so "Cliente: " plus the name stays
            ' within one line.
            If (Aux_Desc.Length > 31) Then
                sw.WriteLine(("Cliente: " + Aux_Desc.Substring(0, 31)).PadRight(c1))
            Else
                sw.WriteLine(("Cliente: " + Aux_Desc).PadRight(c1))
            End If

            ' Factura-type codes always print the customer's RUC. Boleta-type codes print the DNI
            ' only when S_Total exceeds the importe_doc_obligatorio_pos setting.
            If (BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067") Then
                sw.WriteLine(("    RUC: " + Aux_Identidad).PadRight(c1))
            ElseIf (BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068") Then
                If (S_Total > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos")) Then
                    sw.WriteLine(("    DNI: " + Aux_Identidad).PadRight(c1))
                End If
            ElseIf (BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura")) Then
                sw.WriteLine(("    RUC: " + Aux_Identidad).PadRight(c1))
            ElseIf (BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_boleta")) Then
                If (S_Total > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos")) Then
                    sw.WriteLine(("    DNI: " + Aux_Identidad).PadRight(c1))
                End If

            End If
            sw.WriteLine(StrDup(c1, " "))

            Dim Credencial_sistema As String

            Credencial_sistema = General.CredencialSistema.ToString()

            sw.WriteLine(StrDup(c1, " "))

            ' The user id is left-padded to c2max, and the sale date plus the current time (H:mm)
            ' are right-aligned in c3 on the same line.
            sw.WriteLine(("Usuario: " + ConfigurationManager.AppSettings("usuario_id")).PadRight(c2max) + (BE.Fecha.Date + " " + Format(Now, "H:mm")).PadLeft(c3))

            'Vendedor
            If (Vend_Codigo > 0) Then
                sw.WriteLine(("Vendedor: " + Vend_Desc).PadRight(c1))
            End If
            sw.WriteLine(StrDup(c1, "="))

            sw.WriteLine(Centrar_Impresion("DOCUMENTO CONTIENE " + CantProds.ToString() + " ARTICULO(S)", c1))
            sw.WriteLine(StrDup(c1, "="))

            Dim vPiePagina As String = ""

            ' The footer text is the "comentario" of the matching TBDocumentos row, the last one
            ' if several match.
            For Each fila As DataRow In TBDocumentos.Select("codigo_documento='" & BE.Codigo_Documento & "'")

                vPiePagina = fila("comentario")

            Next

            If (vPiePagina <> "") Then

                ' A non-empty observacion_documentos setting replaces the document comment, but
                ' only when that comment was itself non-empty.
                If (ConfigurationManager.AppSettings("observacion_documentos") <> "") Then
                    vPiePagina = ConfigurationManager.AppSettings("observacion_documentos")
                End If

                ' "|" separates footer lines, each centred on c1. For example "GRACIAS|VUELVA
                ' PRONTO" prints two centred lines.
                Dim arrComentario() = vPiePagina.Split("|")

                If (arrComentario.Length > 2) Then
                    For i = 0 To arrComentario.Length - 1
                        sw.WriteLine(Centrar_Impresion(arrComentario(i), c1))
                    Next
                ElseIf (arrComentario.Length = 2) Then
                    sw.WriteLine(Centrar_Impresion(arrComentario(0), c1))
                    sw.WriteLine(Centrar_Impresion(arrComentario(1), c1))
                ElseIf (arrComentario.Length = 1) Then
                    sw.WriteLine(Centrar_Impresion(arrComentario(0), c1))
                ElseIf (arrComentario.Length = 0) Then
                    sw.WriteLine(Centrar_Impresion(arrComentario(0), c1))

                End If

            End If


            ' Electronic receipts add the SUNAT authorisation text and the consultation address.
            ' The matrix variant breaks the sentence into shorter lines to fit its narrower width.
            If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("1")) Then
                sw.WriteLine(StrDup(c1, " "))
                sw.WriteLine(StrDup(c1, "="))
                sw.WriteLine("Autorizado Mediante")
                sw.WriteLine("Resolución Nro : " + ConfigurationManager.AppSettings("RISunat") + "/SUNAT")

                If (ConfigurationManager.AppSettings("IsMatricial").Equals("1")) Then
                    sw.WriteLine("Representación Impresa del comprobante ")
                    sw.WriteLine("de venta Electrónica, para consultar   ")
                    sw.WriteLine("el documento ingrese a : ")
                Else
                    sw.WriteLine("Representación Impresa del comprobante de ")
                    sw.WriteLine("venta Electrónica, para consultar el ")
                    sw.WriteLine("documento ingrese a : ")
                End If


                sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("URLSunat"), c1))
                sw.WriteLine(StrDup(c1, " "))

                ' The standard "Estimado Cliente" notice is printed only when no
                ' observacion_documentos text is configured.
                If (ConfigurationManager.AppSettings("observacion_documentos") <> "") Then


                Else
                    sw.WriteLine("Estimado Cliente ")
                    sw.WriteLine("Conserve su comprobante, es indispensable")
                    sw.WriteLine("presentarlo para solicitar cambios o")
                    sw.WriteLine("devoluciones.")
                End If


                sw.WriteLine(StrDup(c1, "="))

            End If

            ' Raw printers get ESC d to feed paper past the cutter, then ESC i, the ESC/POS cut
            ' command.
            If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("0")) Then
                sw.WriteLine(Chr(&H1B) + "d" + Chr(&H8))
                sw.WriteLine(Chr(&H1B) + "i")
            End If

            ' The file must be closed before it is handed to the print command or the business
            ' layer, so all buffered text is on disk.
            sw.Close()

            If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("0")) Then
                If (Imprimir = True) Then

                    ' The DOS print command copies the quoted file to the configured port in a
                    ' hidden window. Shell returns without waiting, and the thread then pauses
                    ' three seconds.
                    Shell("print /d:" + ConfigurationManager.AppSettings("puerto_impresion_pos") + " " + Chr(34) + fileName + Chr(34), AppWinStyle.Hide)
                    Thread.Sleep(3000)

                End If
            End If

            If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("1")) Then

                Dim oImpresionTicket_BL As New TelviZo.BusinessLogic.ImpresionTicket_BL

                If (ConfigurationManager.AppSettings("IsMatricial").Equals("0")) Then
                    Dim ruta_imagen As String
                    Dim imageFile As String

                    ruta_imagen = System.Configuration.ConfigurationSettings.AppSettings("PDF").ToString().Trim

                    imageFile = ruta_imagen + "\\" + codigoSerieDocumento + ".bmp"

                    If System.IO.File.Exists(imageFile) Then
                        Image.FromFile(imageFile).Dispose()
                    End If
                End If

                ' The electronic path passes the file, the series-number code and the IsMatricial
                ' flag to the business layer, which handles the actual printing. This happens
                ' regardless of the Imprimir argument.
                oImpresionTicket_BL.ImprimirTicket(fileName, codigoSerieDocumento, ConfigurationManager.AppSettings("IsMatricial"))

            End If

        Catch ex As Exception
            ' Closing here releases the file handle when writing stopped partway through the
            ' ticket.
            If sw IsNot Nothing Then
                sw.Close()
            End If
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

#End Region


End Class
