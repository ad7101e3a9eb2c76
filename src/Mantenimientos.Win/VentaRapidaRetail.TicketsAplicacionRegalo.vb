' Prints slips that the customer keeps for later use, writing them to a temporary text file and
' then sending that file to a printer. Gift card and credit note slips come from payment rows in
' Tabla_FPV that have a positive remaining balance. Gift tickets come from sale rows in Tabla,
' with one slip per gift unit. Each routine writes all of its matching slips into a single file
' and closes it before printing. When IsFacElectronica is "1", the file goes through
' ImpresionTicket_BL and ESC/POS control codes are swapped for blank lines. Otherwise the file
' goes to the shell print command, but only when Imprimir is true.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.Threading
Imports System.IO
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports Newtonsoft.Json
Imports SPM

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes one slip for each gift card payment row that has a leftover balance. When no row
    ''' matches, the file stays empty but is still handed to the printing step.
    ''' </summary>
    Sub Imprimir_Ticket_Gift_Card_Aplicar(Imprimir As Boolean)
        Dim Archivo As IO.StreamWriter = Nothing
        Try
            Dim TamanioPapelTermico As Integer = 40
            Randomize()
            ' Rnd() gives a Single such as 0.7055475, which becomes part of the file name.
            ' CreateText truncates any existing file, so a repeated name replaces the earlier
            ' slip.
            Dim FilenameTmp As String = ConfigurationManager.AppSettings("ruta_impresion_pos") + CStr(Rnd()) + ".txt"
            Archivo = File.CreateText(FilenameTmp)

            For Each Fila As DataRow In Tabla_FPV.Rows
                ' A row qualifies only when its payment code equals the codigo_gift_card_pos
                ' setting and gift_diferencia is above zero. And evaluates both operands for every
                ' row, unlike AndAlso.
                If Fila("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") And Fila("gift_diferencia") > 0.0 Then
                    ' Electronic mode writes nothing here. ESC ! with a mode byte is an ESC/POS
                    ' command, so it goes only to the physical printer path.
                    If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                    Else
                        Archivo.WriteLine(Chr(27) + Chr(33) + Chr(17)) 'Primer Plano
                    End If
                    Archivo.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), TamanioPapelTermico))
                    Archivo.WriteLine(Definiciones.Centrar_Impresion("ANEXO : " + ConfigurationManager.AppSettings("codigo_anexo"), TamanioPapelTermico))
                    ' Electronic mode puts a blank line where the printer path sends ESC @, so
                    ' both layouts have the same number of header lines.
                    If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                        Archivo.WriteLine(StrDup(TamanioPapelTermico, " "))
                    Else
                        Archivo.WriteLine(Chr(27) + Chr(64))
                    End If

                    Archivo.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), TamanioPapelTermico))
                    Archivo.WriteLine(Definiciones.Centrar_Impresion("RUC : " + ConfigurationManager.AppSettings("ruc_pos"), TamanioPapelTermico))
                    Archivo.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), TamanioPapelTermico))
                    Archivo.WriteLine(Definiciones.Centrar_Impresion("TELF. : " + ConfigurationManager.AppSettings("telefono_pos"), TamanioPapelTermico))

                    Archivo.WriteLine(StrDup(TamanioPapelTermico, "="))
                    Archivo.WriteLine(Definiciones.Centrar_Impresion("GIFT CARD POR APLICAR", TamanioPapelTermico))
                    Archivo.WriteLine(StrDup(TamanioPapelTermico, "="))

                    Archivo.WriteLine(StrDup(TamanioPapelTermico, " "))

                    Archivo.WriteLine(("GIFT CARD : " & Fila("gift_card")).PadRight(TamanioPapelTermico))
                    ' When gift_fecha is DBNull, today's date prints as dd/MM/yyyy. Otherwise the
                    ' stored value prints in its default text form. IIf evaluates both branches
                    ' before choosing one.
                    Archivo.WriteLine(("FECHA     : " & IIf(IsDBNull(Fila("gift_fecha")), Format(Now, "dd/MM/yyyy"), Fila("gift_fecha"))).PadRight(TamanioPapelTermico))

                    ' Format "n" uses the current culture with two decimals and group separators.
                    ' For example, 1500 prints as 1,500.00 under a culture that uses comma
                    ' grouping.
                    Archivo.WriteLine(("IMPORTE   : " + ConfigurationManager.AppSettings("moneda_mn") + " " + Format(Fila("gift_diferencia"), "n")).PadRight(TamanioPapelTermico))

                    Archivo.WriteLine(StrDup(TamanioPapelTermico, " "))
                    Archivo.WriteLine(Definiciones.Centrar_Impresion("GUARDE ESTE DOCUMENTO Y PRESENTELO", TamanioPapelTermico))
                    Archivo.WriteLine(Definiciones.Centrar_Impresion("EN SU PROXIMA COMPRA", TamanioPapelTermico))
                    ' ESC d 8 feeds eight lines and ESC i cuts the paper, which ends each slip.
                    ' Electronic mode gets two blank lines instead.
                    If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                        Archivo.WriteLine(StrDup(TamanioPapelTermico, " "))
                        Archivo.WriteLine(StrDup(TamanioPapelTermico, " "))
                    Else
                        Archivo.WriteLine(Chr(27) + Chr(100) + Chr(8))
                        Archivo.WriteLine(Chr(27) + Chr(105))
                    End If
                End If
            Next
            ' All slips must be written and flushed before either printing path reads the file.
            Archivo.Close()

            ' In electronic mode the file is printed whatever Imprimir says, with an empty second
            ' argument.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Dim impr As New ImpresionTicket_BL
                impr.ImprimirTicket(FilenameTmp, "", 1)
            Else
                If Imprimir Then
                    'enviar a imprimir
                    Shell("print /d:" + ConfigurationManager.AppSettings("puerto_impresion_pos") + " """ + FilenameTmp + """", AppWinStyle.Hide)
                    ' Shell does not wait for the print command, so this pause gives it time to
                    ' read the file. The pause blocks the form's thread for three seconds.
                    Thread.Sleep(3000)
                End If
            End If

        Catch ex As Exception
            ' Dispose releases the file handle if writing failed. It does nothing harmful if Close
            ' already ran and the failure happened during printing. The partial file stays on
            ' disk.
            If Archivo IsNot Nothing Then Archivo.Dispose()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Same slip layout as the gift card routine. It is driven by payment rows with code "004" and
    ''' a positive nc_diferencia.
    ''' </summary>
    Sub Imprimir_Ticket_Nota_Credito_Aplicar(Imprimir As Boolean)
        Dim Archivo As IO.StreamWriter = Nothing
        Try
            Dim TamanioPapelTermico As Integer = 40
            Randomize()
            Dim FilenameTmp As String = ConfigurationManager.AppSettings("ruta_impresion_pos") + CStr(Rnd()) + ".txt"
            Archivo = File.CreateText(FilenameTmp)

            For Each Fila As DataRow In Tabla_FPV.Rows
                If Fila("codigo_forma_pagoventa") = "004" And Fila("nc_diferencia") > 0.0 Then
                    If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                    Else
                        Archivo.WriteLine(Chr(27) + Chr(33) + Chr(17)) 'Primer Plano
                    End If
                    Archivo.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), TamanioPapelTermico))
                    Archivo.WriteLine(Definiciones.Centrar_Impresion("ANEXO : " + ConfigurationManager.AppSettings("codigo_anexo"), TamanioPapelTermico))
                    If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                        Archivo.WriteLine(StrDup(TamanioPapelTermico, " "))
                    Else
                        Archivo.WriteLine(Chr(27) + Chr(64))
                    End If

                    Archivo.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), TamanioPapelTermico))
                    Archivo.WriteLine(Definiciones.Centrar_Impresion("RUC : " + ConfigurationManager.AppSettings("ruc_pos"), TamanioPapelTermico))
                    Archivo.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), TamanioPapelTermico))
                    Archivo.WriteLine(Definiciones.Centrar_Impresion("TELF. : " + ConfigurationManager.AppSettings("telefono_pos"), TamanioPapelTermico))

                    Archivo.WriteLine(StrDup(TamanioPapelTermico, "="))
                    Archivo.WriteLine(Definiciones.Centrar_Impresion("DOCUMENTO POR APLICAR", TamanioPapelTermico))
                    Archivo.WriteLine(StrDup(TamanioPapelTermico, "="))

                    Archivo.WriteLine(StrDup(TamanioPapelTermico, " "))

                    ' The credit note number follows a fixed "NC " prefix. Unlike the gift card
                    ' date, nc_fecha is printed as stored, with no fallback to today.
                    Archivo.WriteLine(("DOC : NC " & Fila("nc_documento")).PadRight(TamanioPapelTermico))
                    Archivo.WriteLine(("FECHA   : " & Fila("nc_fecha")).PadRight(TamanioPapelTermico))

                    Archivo.WriteLine(("IMPORTE : " + ConfigurationManager.AppSettings("moneda_mn") + " " + Format(Fila("nc_diferencia"), "n")).PadRight(TamanioPapelTermico))

                    Archivo.WriteLine(StrDup(TamanioPapelTermico, " "))
                    Archivo.WriteLine(Definiciones.Centrar_Impresion("GUARDE ESTE DOCUMENTO Y PRESENTELO", TamanioPapelTermico))
                    Archivo.WriteLine(Definiciones.Centrar_Impresion("EN SU PROXIMA COMPRA", TamanioPapelTermico))
                    If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                        Archivo.WriteLine(StrDup(TamanioPapelTermico, " "))
                        Archivo.WriteLine(StrDup(TamanioPapelTermico, " "))
                    Else
                        Archivo.WriteLine(Chr(27) + Chr(100) + Chr(8))
                        Archivo.WriteLine(Chr(27) + Chr(105))
                    End If
                End If
            Next
            Archivo.Close()

            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Dim impr As New ImpresionTicket_BL
                impr.ImprimirTicket(FilenameTmp, "", 1)
            Else
                If Imprimir Then
                    'enviar a imprimir
                    Shell("print /d:" + ConfigurationManager.AppSettings("puerto_impresion_pos") + " """ + FilenameTmp + """", AppWinStyle.Hide)
                    Thread.Sleep(3000)
                End If
            End If

        Catch ex As Exception
            If Archivo IsNot Nothing Then Archivo.Dispose()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Prints gift tickets for the sale. Each row with cantidad_regalo above zero produces that
    ''' many identical slips, so a value of 3 gives three slips for that product.
    ''' </summary>
    Sub Imprimir_Ticket_Regalo(NroDoc As Integer, Imprimir As Boolean)
        Dim Archivo As IO.StreamWriter = Nothing
        Try
            Dim TamanioPapelTermico As Integer = 40
            Randomize()
            Dim FilenameTmp As String = ConfigurationManager.AppSettings("ruta_impresion_pos") + CStr(Rnd()) + ".txt"
            Archivo = File.CreateText(FilenameTmp)

            For Each Fila As DataRow In Tabla.Rows
                If Fila("cantidad_regalo") > 0 Then
                    ' The loop runs cantidad_regalo times because it counts from 0. Its Int16
                    ' counter limits the count to 32767.
                    For n As Int16 = 0 To Fila("cantidad_regalo") - 1
                        If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                        Else
                            Archivo.WriteLine(Chr(27) + Chr(33) + Chr(17)) 'Primer Plano
                        End If

                        Archivo.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), TamanioPapelTermico))
                        Archivo.WriteLine(Definiciones.Centrar_Impresion("ANEXO : " + ConfigurationManager.AppSettings("codigo_anexo"), TamanioPapelTermico))
                        If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                            Archivo.WriteLine(StrDup(TamanioPapelTermico, " "))
                        Else
                            Archivo.WriteLine(Chr(27) + Chr(64))
                        End If

                        Archivo.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), TamanioPapelTermico))
                        Archivo.WriteLine(Definiciones.Centrar_Impresion("RUC : " + ConfigurationManager.AppSettings("ruc_pos"), TamanioPapelTermico))
                        Archivo.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), TamanioPapelTermico))
                        Archivo.WriteLine(Definiciones.Centrar_Impresion("TELF. : " + ConfigurationManager.AppSettings("telefono_pos"), TamanioPapelTermico))

                        Archivo.WriteLine(StrDup(TamanioPapelTermico, "="))
                        Archivo.WriteLine(Definiciones.Centrar_Impresion("TICKET DE REGALO", TamanioPapelTermico))
                        Archivo.WriteLine(StrDup(TamanioPapelTermico, "="))

                        Archivo.WriteLine(StrDup(TamanioPapelTermico, " "))
                        Dim DocAbre As String = ""
                        ' The document line depends on Codigo_Documento, and the first matching
                        ' branch wins. Codes 001 and 002 print NroDoc as given. The other cases
                        ' print series and number padded to 3 and 7 digits, so series 5, number
                        ' 1234 prints as "005-0001234". If no branch matches, no DOC line is
                        ' printed.
                        If Me.BE.Codigo_Documento = "001" Then 'FACTURA
                            ' These lines are right-aligned in 30 columns, so on 40-column paper
                            ' they end ten columns short of the edge.
                            Archivo.WriteLine(("DOC : " + "FT " & NroDoc).PadLeft(30))
                        ElseIf Me.BE.Codigo_Documento = "002" Then 'BOLETA DE VENTA
                            Archivo.WriteLine(("DOC : " + "BV " & NroDoc).PadLeft(30))
                        ElseIf Me.BE.Codigo_Documento = "067" Then 'TICKET FACTURA
                            Archivo.WriteLine(("DOC : " + "FE " + Format(Me.BE.Numero_Serie, "000") + "-" + Format(Me.BE.Numero_Documento, "0000000")).PadLeft(30))
                        ElseIf Me.BE.Codigo_Documento = "068" Then 'TICKET BOLETA
                            Archivo.WriteLine(("DOC : " + "BE " + Format(Me.BE.Numero_Serie, "000") + "-" + Format(Me.BE.Numero_Documento, "0000000")).PadLeft(30))
                        ElseIf Me.BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                            ' The abbreviation comes from the first TBDocumentos row for the
                            ' configured code. With no row, DocAbre stays empty and the line shows
                            ' two spaces before the series.
                            Dim filas As DataRow() = Me.TBDocumentos.Select("codigo_documento='" & ConfigurationManager.AppSettings("doc_ticket_factura") & "'")
                            For i As Integer = 0 To filas.Length - 1
                                Dim FilaDoc As DataRow = filas(i)
                                DocAbre = FilaDoc("abreviado")
                                Exit For
                            Next
                            ' These two configured branches are reached only when the configured
                            ' codes differ from 001, 002, 067 and 068, since those are checked
                            ' first.
                            Archivo.WriteLine(("DOC : " + DocAbre + " " + Format(Me.BE.Numero_Serie, "000") + "-" + Format(Me.BE.Numero_Documento, "0000000")).PadLeft(30))
                        ElseIf Me.BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                            Dim filas As DataRow() = Me.TBDocumentos.Select("codigo_documento='" & ConfigurationManager.AppSettings("doc_ticket_boleta") & "'")
                            For i As Integer = 0 To filas.Length - 1
                                Dim FilaDoc As DataRow = filas(i)
                                DocAbre = FilaDoc("abreviado")
                                Exit For
                            Next
                            Archivo.WriteLine(("DOC : " + DocAbre + " " + Format(Me.BE.Numero_Serie, "000") + "-" + Format(Me.BE.Numero_Documento, "0000000")).PadLeft(30))
                        End If

                        Archivo.WriteLine(("FECHA  : " + Me.BE.Fecha.Date).PadLeft(30))

                        Archivo.WriteLine(("CODIGO : " & Fila("codigo_producto")).ToString.PadLeft(30))
                        If Fila("producto").ToString.Length > 30 Then
                            Archivo.WriteLine(Fila("producto").Substring(0, 30).ToString.PadLeft(30) + "   1.00")
                        Else
                            Archivo.WriteLine(Fila("producto").ToString.PadLeft(30) + "   1.00")
                        End If

                        Dim Comentario As String = ""
                        ' This loop has no Exit For, so it keeps the comentario of the last
                        ' matching row, not the first. With no matching row, Comentario stays
                        ' empty and the block below is skipped.
                        Dim Filas4 As DataRow() = TBDocumentos.Select("codigo_documento='" & Me.BE.Codigo_Documento & "'")
                        For i As Integer = 0 To Filas4.Length - 1
                            Dim Fila4 As DataRow = Filas4(i)
                            Comentario = Fila4("comentario")
                        Next

                        ' The comment block appears only when the document type has a comment.
                        ' When the observacion_documentos setting is not empty, it replaces that
                        ' text, but the block still depends on the document comment being present.
                        If Comentario <> "" Then
                            Archivo.WriteLine(StrDup(TamanioPapelTermico, "="))

                            If ConfigurationManager.AppSettings("observacion_documentos") <> "" Then
                                Comentario = ConfigurationManager.AppSettings("observacion_documentos")
                            End If
                            ' The text is split on "|" and each piece is centred on its own line.
                            ' For example, "GRACIAS|VUELVA PRONTO" prints two centred lines.
                            Dim words As String() = Comentario.Split(New Char() {"|"c})
                            If words.Length > 2 Then
                                For j As Integer = 0 To words.Length - 1 Step 1
                                    Archivo.WriteLine(Definiciones.Centrar_Impresion(words(j), TamanioPapelTermico))
                                Next
                            ElseIf words.Length = 2 Then
                                Archivo.WriteLine(Definiciones.Centrar_Impresion(words(0), TamanioPapelTermico))
                                Archivo.WriteLine(Definiciones.Centrar_Impresion(words(1), TamanioPapelTermico))
                            ElseIf words.Length = 1 Then
                                Archivo.WriteLine(Definiciones.Centrar_Impresion(words(0), TamanioPapelTermico))
                            ElseIf words.Length = 0 Then
                                Archivo.WriteLine(Definiciones.Centrar_Impresion(words(0), TamanioPapelTermico))
                            End If

                            Archivo.WriteLine(StrDup(TamanioPapelTermico, "="))
                        End If

                        ' This ends every gift slip. On the printer path each unit is fed and cut
                        ' separately, so each slip comes off the printer on its own.
                        If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                            Archivo.WriteLine(StrDup(TamanioPapelTermico, " "))
                            Archivo.WriteLine(StrDup(TamanioPapelTermico, " "))
                        Else
                            Archivo.WriteLine(Chr(27) + Chr(100) + Chr(8))
                            Archivo.WriteLine(Chr(27) + Chr(105))
                        End If

                    Next

                End If

            Next
            ' Every slip for every row is in the file before it is closed, so the whole batch
            ' prints as one job.
            Archivo.Close()

            ' As with the other slips, electronic mode prints regardless of Imprimir, and the
            ' shell path prints only when Imprimir is true.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Dim impr As New ImpresionTicket_BL
                impr.ImprimirTicket(FilenameTmp, "", 1)
            Else
                If Imprimir Then
                    'enviar a imprimir
                    Shell("print /d:" + ConfigurationManager.AppSettings("puerto_impresion_pos") + " """ + FilenameTmp + """", AppWinStyle.Hide)
                    Thread.Sleep(3000)
                End If
            End If

        Catch ex As Exception
            ' The temporary file is left on disk after a failure. The alert shows the exception
            ' message under a fixed support text.
            If Archivo IsNot Nothing Then Archivo.Dispose()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
