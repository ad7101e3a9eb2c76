' Builds a plain-text sales receipt for the form's current document and optionally sends it to a
' receipt printer. Imprimir_Ticket writes a 40-column layout to a randomly named file: header data
' from the app settings, item lines from Tabla, and totals from Me.BE. It also writes gift-card
' deductions and other payments from Tabla_FPV, customer and seller fields, and a footer taken
' from the document's Comentario. The file must be closed before the Windows print command reads
' it, so printing is the last step.
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessLogic
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports TelviZo.BusinessEntities
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon
Imports System.Threading

Imports System.IO
Imports System.Text.Encoding
Imports System.Net.Mail
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns

Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Services
Imports Newtonsoft.Json
Imports RabbitMQ.Client
Imports System.Configuration
Imports TelviZo.BusinessEntities.Utils

Partial Public Class Tran_GiftCard_DetalleDoc_prueba
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"

#End Region

#Region "Metodos"

    Public Sub Imprimir_Ticket(ByVal NroDoc As String, ByVal Imprimir As Boolean)

        Dim Estado_Impresion As IO.StreamWriter = Nothing

        Try

            ' Every padded or truncated width below is worked out so that a full line fills these
            ' 40 columns.
            Dim Ancho As Integer = 40 '40 Caracteres Tamanho Predeterminado
            ' Holds the total of the item quantities, not the number of item lines, and is printed
            ' in the closing "DOCUMENTO CONTIENE" line.
            Dim selItem = 0

            Dim FilaFormaPago_POS, FilaDetalleDoc As DataRow
            Dim Precio_Uni As Decimal

            ' Randomize seeds the generator from the timer. Rnd then yields a fraction such as
            ' 0.7055475 that becomes part of the file name, so the configured path acts as a
            ' prefix.
            Randomize()

            Dim Nombre_Archivo As String = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            Estado_Impresion = IO.File.CreateText(Nombre_Archivo)

            Dim Rows_forma_pagoventa_POS() As DataRow = Tabla_FPV.Select("codigo_forma_pagoventa='001'")
            ' An ESC p drawer-pulse sequence is written only when the payments include a row with
            ' code '001'.
            If Rows_forma_pagoventa_POS.Length > 0 Then Estado_Impresion.WriteLine("" & Chr(27) & "p" & 0)

            ' ESC ! sets a print mode for the store name line, and the ESC @ reset right after it
            ' returns the rest of the ticket to the default mode.
            Estado_Impresion.WriteLine(Chr(27) & "!" & Chr(17))
            Estado_Impresion.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), Ancho))
            Estado_Impresion.WriteLine(Chr(27) & "@")
            Estado_Impresion.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), Ancho))
            Estado_Impresion.WriteLine(Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), Ancho))
            Estado_Impresion.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), Ancho))
            Estado_Impresion.WriteLine(Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), Ancho))

            Estado_Impresion.WriteLine(StrDup(Ancho, "="))

            Estado_Impresion.WriteLine(("Serie Impr. Nro. : " & ConfigurationManager.AppSettings("serie_impresora_pos")).PadRight(Ancho))



            If Me.BE.Codigo_Documento = "001" Then
                Estado_Impresion.WriteLine(("Ticket : FT " & NroDoc).PadRight(Ancho))
            ElseIf Me.BE.Codigo_Documento = "002" Then
                Estado_Impresion.WriteLine(("Ticket : BV " & NroDoc).PadRight(Ancho))
            End If

            Estado_Impresion.WriteLine(("Fecha  : " & Me.BE.Fecha.Date))

            Estado_Impresion.WriteLine(StrDup(Ancho, "="))

            ' The column widths are 16, 5, 8 and 8, separated by three single spaces, which gives
            ' 16+1+5+1+8+1+8 = 40, matching the item lines below.
            Estado_Impresion.WriteLine(("  Descripcion   ").PadLeft(16) & " " & "Cant.".PadLeft(5) & " " & ("P.Unit. ").PadLeft(8) & " " & (" Total  ").PadLeft(8))

            Estado_Impresion.WriteLine(StrDup(Ancho, "="))


            For Each FilaDetalleDoc In Tabla.Rows
                ' The unit price is shown net of the line discount, e.g. 50 with porc_descuento 10
                ' gives 50 - 0.10*50 = 45. With the "S" setting it is rounded to a whole number
                ' using Math.Round's round-half-to-even rule, so 12.5 becomes 12.
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    Precio_Uni = Math.Round(FilaDetalleDoc.Item("precio_unitario") - (FilaDetalleDoc.Item("porc_descuento") / 100) * FilaDetalleDoc.Item("precio_unitario"))
                Else
                    Precio_Uni = FilaDetalleDoc.Item("precio_unitario") - (FilaDetalleDoc.Item("porc_descuento") / 100) * FilaDetalleDoc.Item("precio_unitario")
                End If

                Estado_Impresion.WriteLine(FilaDetalleDoc("codigo_producto").ToString.PadRight(Ancho))

                ' Product names longer than 16 characters are cut to 16 so the quantity, price and
                ' total columns stay aligned.
                If FilaDetalleDoc("producto").ToString.Length > 16 Then
                    Estado_Impresion.WriteLine(FilaDetalleDoc("producto").Substring(0, 16).ToString.PadRight(16) & " " & Format(FilaDetalleDoc.Item("cantidad"), "n").PadLeft(5) & " " & Format(Precio_Uni, "n").PadLeft(8) & " " & Format(FilaDetalleDoc.Item("importe_subtotal"), "n").PadLeft(8))
                    selItem += FilaDetalleDoc.Item("cantidad")
                Else
                    Estado_Impresion.WriteLine(FilaDetalleDoc("producto").ToString.PadRight(16) & " " & Format(FilaDetalleDoc.Item("cantidad"), "n").PadLeft(5) & " " & Format(Precio_Uni, "n").PadLeft(8) & " " & Format(FilaDetalleDoc.Item("importe_subtotal"), "n").PadLeft(8))
                    selItem += FilaDetalleDoc.Item("cantidad")
                End If

            Next

            ' Gift-card payments are listed as deductions, with " -" before the amount, only when
            ' there is an advance amount. The label width of 30, plus 2, plus the amount width of
            ' 8 fills the 40 columns.
            If Imp_Adelantado > 0 Then
                Dim Fila_FPV As DataRow
                For Each Fila_FPV In Tabla_FPV.Rows
                    If Fila_FPV("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                        ' If the abbreviation differs from a space followed by the local-currency
                        ' setting, the abbreviation is printed; otherwise the full payment-method
                        ' name is used.
                        If Fila_FPV("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then 'ES DOLARES
                            Estado_Impresion.WriteLine(Fila_FPV("abreviado").ToString.PadLeft(30) & " -" & Format(Fila_FPV.Item("importe_total"), "n").PadLeft(8))
                        Else
                            Estado_Impresion.WriteLine(Fila_FPV("forma_pagoventa").ToString.PadLeft(30) & " -" & Format(Fila_FPV.Item("importe_total"), "n").PadLeft(8))
                        End If

                    End If
                Next
            End If


            ' Eight '=' characters are right-aligned, so they sit under the 8-character amount
            ' column.
            Estado_Impresion.WriteLine(StrDup(8, "=").PadLeft(Ancho))

            If Me.BE.Codigo_Documento = "001" Then
                ' The advance is subtracted from the stored subtotal, e.g. a subtotal of 100 with
                ' Imp_Adelantado 30 prints 70.00. Document type "001" also lists discount and tax
                ' when they are positive.
                Estado_Impresion.WriteLine(("Sub Total " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format(Me.BE.Importe_SubTotal - Imp_Adelantado, "n").PadLeft(8))
                If Me.BE.Importe_Descuento > 0.0 Then Estado_Impresion.WriteLine(("Descuento " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format(Me.BE.Importe_Descuento, "n").PadLeft(8))
                If Me.BE.Importe_Impuesto > 0.0 Then Estado_Impresion.WriteLine(("IGV (" & Format(ConfigurationManager.AppSettings("igv"), "n0") & "%) " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format(Me.BE.Importe_Impuesto, "n").PadLeft(8))
            Else
                ' For other document types, subtotal and discount appear only when there is a
                ' discount, and no tax line is printed.
                If Me.BE.Importe_Descuento > 0.0 Then
                    Estado_Impresion.WriteLine(("Sub Total " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format(Me.BE.Importe_SubTotal - Imp_Adelantado, "n").PadLeft(8))
                    Estado_Impresion.WriteLine(("Descuento " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format(Me.BE.Importe_Descuento, "n").PadLeft(8))
                End If
            End If


            ' The total is reduced by the same advance, so it agrees with the gift-card lines
            ' above.
            Estado_Impresion.WriteLine(("Total " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(30) & "  " & Format(Me.BE.Importe_Total - Imp_Adelantado, "n").PadLeft(8))

            Estado_Impresion.WriteLine(StrDup(8, "=").PadLeft(Ancho))


            ' Gift-card rows were already printed as deductions, so they are skipped here.
            For Each FilaFormaPago_POS In Tabla_FPV.Rows
                If FilaFormaPago_POS("codigo_forma_pagoventa") <> ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                    ' Payment code '001' in currency '02' shows the row's importe in parentheses
                    ' next to the abbreviation, with importe_total in the amount column.
                    If FilaFormaPago_POS("codigo_forma_pagoventa") = "001" And FilaFormaPago_POS("codigo_moneda") = "02" Then
                        Estado_Impresion.WriteLine((FilaFormaPago_POS("abreviado") & "(" & Format(FilaFormaPago_POS.Item("importe"), "n") & ")").ToString.PadLeft(30) & "  " & Format(FilaFormaPago_POS.Item("importe_total"), "n").PadLeft(8))
                    ElseIf FilaFormaPago_POS("codigo_forma_pagoventa") = "001" And FilaFormaPago_POS("codigo_moneda") = "01" Then
                        Estado_Impresion.WriteLine(FilaFormaPago_POS("abreviado").ToString.PadLeft(30) & "  " & Format(FilaFormaPago_POS.Item("importe_total"), "n").PadLeft(8))
                    ElseIf FilaFormaPago_POS("codigo_forma_pagoventa") = "000" Then 'VALIDADO UNICAMENTE PARA VUELTOS
                        Estado_Impresion.WriteLine(FilaFormaPago_POS("abreviado").ToString.PadLeft(30) & "  " & Format(Math.Abs(FilaFormaPago_POS.Item("importe_total")), "n").PadLeft(8))
                    Else
                        If FilaFormaPago_POS("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then 'ES DOLARES
                            Estado_Impresion.WriteLine(FilaFormaPago_POS("abreviado").ToString.PadLeft(30) & "  " & Format(FilaFormaPago_POS.Item("importe_total"), "n").PadLeft(8))
                        Else
                            Estado_Impresion.WriteLine(FilaFormaPago_POS("forma_pagoventa").ToString.PadLeft(30) & "  " & Format(FilaFormaPago_POS.Item("importe_total"), "n").PadLeft(8))
                        End If
                    End If
                End If
            Next


            Estado_Impresion.WriteLine(StrDup(Ancho, " "))

            ' "Cliente: " is 9 characters, so keeping at most 31 characters of the name fills
            ' exactly 40 columns.
            If Aux_Desc.Length > 31 Then
                Estado_Impresion.WriteLine(("Cliente: " & Aux_Desc.Substring(0, 31)).PadRight(Ancho))
            Else
                Estado_Impresion.WriteLine(("Cliente: " & Aux_Desc).PadRight(Ancho))
            End If

            If Me.BE.Codigo_Documento = "001" Then
                Estado_Impresion.WriteLine(("    RUC: " & Aux_Identidad).PadRight(Ancho))
            ElseIf Me.BE.Codigo_Documento = "002" Then
                ' For document type "002", the DNI line is printed only when S_Total exceeds the
                ' configured threshold.
                If S_Total > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                    Estado_Impresion.WriteLine(("    DNI: " & Aux_Identidad).PadRight(Ancho))
                End If
            End If

            Estado_Impresion.WriteLine(StrDup(Ancho, " "))

            ' The first part is padded to 22 and the second to 16, giving 38 characters. The date
            ' is the document date, but the time is the print time, and "H:mm" pads the
            ' minutes, so 9:05 prints as 9:05.
            Estado_Impresion.WriteLine(("Usuario: " & ConfigurationManager.AppSettings("usuario_id")).PadRight(22) & (Me.BE.Fecha.Date & " " & Format(Now, "H:mm")).PadLeft(16))


            ' The seller line appears only when a seller code greater than zero is set.
            If Vend_Codigo > 0 Then Estado_Impresion.WriteLine(("Vendedor: " & Vend_Desc).PadRight(Ancho))

            Estado_Impresion.WriteLine(StrDup(Ancho, "="))
            Estado_Impresion.WriteLine(Centrar_Impresion("DOCUMENTO CONTIENE " & selItem & " ARTICULO(S)", Ancho))
            Estado_Impresion.WriteLine(StrDup(Ancho, "="))


            Estado_Impresion.WriteLine("")
            Estado_Impresion.WriteLine(StrDup(Ancho, "="))

            ' The footer text is read again from the document configuration on every print.
            BEDocumento = Documento_BL.Obtener_POS(Me.BE.Codigo_Documento)


            ' Comentario is split on "|" and at most the first three segments are printed, each
            ' centered; "Gracias|Vuelva pronto" prints two lines. A Nothing value compares equal
            ' to "" in Visual Basic, so it skips the footer as well.
            If BEDocumento.Comentario <> "" Then
                Dim Mensaje() As String = BEDocumento.Comentario.Split("|")

                If Mensaje.Length >= 3 Then
                    Estado_Impresion.WriteLine(Centrar_Impresion(Mensaje(0), Ancho))
                    Estado_Impresion.WriteLine(Centrar_Impresion(Mensaje(1), Ancho))
                    Estado_Impresion.WriteLine(Centrar_Impresion(Mensaje(2), Ancho))
                ElseIf Mensaje.Length = 2 Then
                    Estado_Impresion.WriteLine(Centrar_Impresion(Mensaje(0), Ancho))
                    Estado_Impresion.WriteLine(Centrar_Impresion(Mensaje(1), Ancho))
                ElseIf Mensaje.Length = 1 Then
                    Estado_Impresion.WriteLine(Centrar_Impresion(Mensaje(0), Ancho))
                End If
            End If


            ' ESC d 8 feeds eight lines so the text clears the cutter, and ESC i then cuts the
            ' paper.
            Estado_Impresion.WriteLine(Chr(27) & "d" & Chr(8))
            Estado_Impresion.WriteLine(Chr(27) & "i")
            ' Closing the writer flushes the file to disk, which the print command below depends
            ' on.
            Estado_Impresion.Close()


            ' When Imprimir is False, the file is still written but is not sent to the printer.
            If Imprimir = True Then
                ' Shell starts the hidden "print /d:<port>" command and returns without waiting.
                ' The three-second sleep on the form's thread gives the command time to read the
                ' file.
                Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " """ & Nombre_Archivo & """", AppWinStyle.Hide)
                Threading.Thread.Sleep(3000)
            End If

        Catch ex As Exception
            ' Any failure, including an unreadable setting or a missing column, stops the ticket
            ' where it is and is reported through the alert control with the exception message.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        Finally
            ' Dispose runs on every path, which also releases the file when an exception skipped
            ' the Close call above.
            If Estado_Impresion IsNot Nothing Then Estado_Impresion.Dispose()
        End Try


    End Sub

#End Region

End Class
