' Writes 40-column text receipts for a sale into a temporary .txt file and sends that file to a
' printer. There are three kinds: one slip per pending gift-card balance, one per pending
' credit-note balance, and one gift ticket per gifted unit of each product. All three methods
' follow the same order: build a random file name under the configured print folder, write a store
' header and body for each qualifying row of a form-level table, close the file, then dispatch it.
' The IsFacElectronica setting decides the dispatch. "1" hands the file to
' ImpresionTicket_BL.ImprimirTicket and writes blank lines where the other mode writes
' escape-prefixed control lines, while any other value runs the shell print command to the
' configured port. Exceptions are caught, the writer closed and the message shown in an alert,
' never rethrown.
Imports DevExpress.XtraReports.UI
Imports System.Configuration
Imports System.IO
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class VentaRapidaRetailEdit
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Prints one slip for each Tabla_FPV row whose payment code equals the configured gift-card
    ''' code and whose gift_diferencia is positive. Imprimir only matters outside electronic mode.
    ''' If no row qualifies, an empty file is still created and dispatched.
    ''' </summary>
    Public Sub Imprimir_Ticket_Gift_Card_Aplicar(ByVal Imprimir As Boolean)

        Dim sw As System.IO.StreamWriter = Nothing
        Try
            Dim ItemXPagina As Integer

            ' Every centred, padded and ruled line in the slip uses this 40-column width.
            ItemXPagina = 40

            ' Randomize seeds Rnd from the timer, and Rnd gives a Single in [0, 1), so the path
            ' ends like "0.7055475.txt". The number is appended straight to the configured folder
            ' string, so that setting needs its own trailing separator.
            Randomize()
            Dim pr_ruta_impresion_pos As String = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            ' File.CreateText overwrites a file of the same name; the writer stays open until the
            ' Close after the loop or the one in the Catch.
            sw = File.CreateText(pr_ruta_impresion_pos)

            For Each row As DataRow In Tabla_FPV.Rows

                ' VB And does not short-circuit, so gift_diferencia is read even when the code
                ' differs, and both comparisons are late-bound on Object values. Only a strictly
                ' positive remainder prints, e.g. 0.00 produces nothing.
                If row("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") And row("gift_diferencia") > 0.0 Then

                    ' Outside electronic mode each slip opens with an escape-prefixed control
                    ' line; electronic mode writes nothing here, keeping the file plain text.
                    If Not ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then sw.WriteLine(Chr(27) & "!" & Chr(17))
                    sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), ItemXPagina))
                    sw.WriteLine(Centrar_Impresion("ANEXO : " & ConfigurationManager.AppSettings("codigo_anexo"), ItemXPagina))
                    ' The same setting chooses between a 40-space blank line and a control line
                    ' after the ANEXO line.
                    If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then sw.WriteLine(StrDup(ItemXPagina, " ")) Else sw.WriteLine(Chr(27) & "@")
                    sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), ItemXPagina))
                    sw.WriteLine(Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), ItemXPagina))
                    sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), ItemXPagina))
                    sw.WriteLine(Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), ItemXPagina))
                    sw.WriteLine(StrDup(ItemXPagina, "="))
                    sw.WriteLine(Centrar_Impresion("GIFT CARD POR APLICAR", ItemXPagina))
                    sw.WriteLine(StrDup(ItemXPagina, "="))
                    sw.WriteLine(StrDup(ItemXPagina, " "))
                    ' PadRight fills short lines to 40 columns; a longer value is kept whole, not
                    ' cut.
                    sw.WriteLine(("GIFT CARD : " & row("gift_card")).PadRight(ItemXPagina))
                    sw.WriteLine(("FECHA     : " & row("gift_fecha")).PadRight(ItemXPagina))
                    ' Format "n" adds group separators and two decimals in the current culture,
                    ' e.g. 1234.5 becomes "1,234.50" under en-US, giving "IMPORTE   : " plus
                    ' currency plus " 1,234.50".
                    sw.WriteLine(("IMPORTE   : " & ConfigurationManager.AppSettings("moneda_mn") & " " & Format(row("gift_diferencia"), "n")).PadRight(ItemXPagina))
                    sw.WriteLine(StrDup(ItemXPagina, " "))
                    sw.WriteLine(Centrar_Impresion("GUARDE ESTE DOCUMENTO Y PRESENTELO", ItemXPagina))
                    sw.WriteLine(Centrar_Impresion("EN SU PROXIMA COMPRA", ItemXPagina))
                    ' Each slip ends with two blank lines in electronic mode or two control lines
                    ' otherwise, so consecutive slips in one file are each closed off the same
                    ' way.
                    If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                        sw.WriteLine(StrDup(ItemXPagina, " "))
                        sw.WriteLine(StrDup(ItemXPagina, " "))
                    Else
                        sw.WriteLine(Chr(27) & "d" & Chr(8))
                        sw.WriteLine(Chr(27) & "i")
                    End If
                End If

            Next

            ' Closing flushes all text to disk before ImprimirTicket or the print command reads
            ' the file.
            sw.Close()

            ' In electronic mode the Imprimir flag is ignored and the file is always passed to
            ' ImprimirTicket with an empty second argument and 1 as the third.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

                Dim objBL As New ImpresionTicket_BL
                objBL.ImprimirTicket(pr_ruta_impresion_pos, "", 1)

            Else

                If Imprimir Then
                    ' Chr(34) quotes the path so spaces in the folder survive the command line;
                    ' Shell returns without waiting, and the three-second Sleep then blocks the
                    ' calling thread.
                    Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " " & Chr(34) & pr_ruta_impresion_pos & Chr(34), AppWinStyle.Hide, False)
                    System.Threading.Thread.Sleep(3000)
                End If

            End If


        Catch ex As Exception
            ' sw is Nothing only if the failure came before CreateText; otherwise this releases
            ' the file after a mid-loop error. Nothing is rethrown, so callers cannot tell that
            ' printing failed.
            If sw IsNot Nothing Then sw.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub


    ''' <summary>
    ''' Same flow as the gift-card slip, but it selects Tabla_FPV rows with payment code "004" and a
    ''' positive nc_diferencia, printing nc_documento, nc_fecha and the remaining amount under
    ''' DOCUMENTO POR APLICAR.
    ''' </summary>
    Public Sub Imprimir_Ticket_Nota_Credito_Aplicar(ByVal Imprimir As Boolean)

        Dim sw As System.IO.StreamWriter = Nothing
        Try
            Dim ItemXPagina As Integer

            ItemXPagina = 40

            Randomize()
            Dim pr_ruta_impresion_pos As String = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            sw = File.CreateText(pr_ruta_impresion_pos)

            For Each row As DataRow In Tabla_FPV.Rows

                ' Here the payment code is a literal in code rather than a configuration value.
                If row("codigo_forma_pagoventa") = "004" And row("nc_diferencia") > 0.0 Then

                    If Not ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then sw.WriteLine(Chr(27) & "!" & Chr(17))
                    sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), ItemXPagina))
                    sw.WriteLine(Centrar_Impresion("ANEXO : " & ConfigurationManager.AppSettings("codigo_anexo"), ItemXPagina))
                    If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then sw.WriteLine(StrDup(ItemXPagina, " ")) Else sw.WriteLine(Chr(27) & "@")
                    sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), ItemXPagina))
                    sw.WriteLine(Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), ItemXPagina))
                    sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), ItemXPagina))
                    sw.WriteLine(Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), ItemXPagina))
                    sw.WriteLine(StrDup(ItemXPagina, "="))
                    sw.WriteLine(Centrar_Impresion("DOCUMENTO POR APLICAR", ItemXPagina))
                    sw.WriteLine(StrDup(ItemXPagina, "="))
                    sw.WriteLine(StrDup(ItemXPagina, " "))
                    sw.WriteLine(("DOC : NC " & row("nc_documento")).PadRight(ItemXPagina))
                    sw.WriteLine(("FECHA   : " & row("nc_fecha")).PadRight(ItemXPagina))
                    sw.WriteLine(("IMPORTE : " & ConfigurationManager.AppSettings("moneda_mn") & " " & Format(row("nc_diferencia"), "n")).PadRight(ItemXPagina))
                    sw.WriteLine(StrDup(ItemXPagina, " "))
                    sw.WriteLine(Centrar_Impresion("GUARDE ESTE DOCUMENTO Y PRESENTELO", ItemXPagina))
                    sw.WriteLine(Centrar_Impresion("EN SU PROXIMA COMPRA", ItemXPagina))
                    If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                        sw.WriteLine(StrDup(ItemXPagina, " "))
                        sw.WriteLine(StrDup(ItemXPagina, " "))
                    Else
                        sw.WriteLine(Chr(27) & "d" & Chr(8))
                        sw.WriteLine(Chr(27) & "i")
                    End If
                End If

            Next

            sw.Close()

            ' Dispatch follows the same electronic-versus-shell rule as the gift-card slip.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

                Dim objBL As New ImpresionTicket_BL
                objBL.ImprimirTicket(pr_ruta_impresion_pos, "", 1)

            Else

                If Imprimir Then
                    Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " " & Chr(34) & pr_ruta_impresion_pos & Chr(34), AppWinStyle.Hide, False)
                    System.Threading.Thread.Sleep(3000)
                End If

            End If


        Catch ex As Exception
            If sw IsNot Nothing Then sw.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Prints gift tickets for document NroDoc from Tabla rather than Tabla_FPV. A row with
    ''' cantidad_regalo 3 yields three identical tickets, each with the header, document reference,
    ''' date, product code and name, and the footer text of the sale document type. BE's
    ''' Codigo_Documento and Fecha are read for every ticket.
    ''' </summary>
    Public Sub Imprimir_Ticket_Regalo(ByVal NroDoc As String, ByVal Imprimir As Boolean)

        Dim ItemXPagina As Integer


        Dim sw As System.IO.StreamWriter = Nothing
        Try
            ItemXPagina = 40

            Randomize()
            Dim pr_ruta_impresion_pos As String = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            sw = File.CreateText(pr_ruta_impresion_pos)

            For Each row As DataRow In Tabla.Rows

                If row("cantidad_regalo") > 0 Then
                    ' fc only counts copies: with cantidad_regalo 3 it runs for 0, 1 and 2. Rows
                    ' with zero or less were already skipped.
                    For fc As Short = 0 To CShort(row("cantidad_regalo") - 1)

                        If Not ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then sw.WriteLine(Chr(27) & "!" & Chr(17))
                        sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), ItemXPagina))
                        sw.WriteLine(Centrar_Impresion("ANEXO : " & ConfigurationManager.AppSettings("codigo_anexo"), ItemXPagina))
                        If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then sw.WriteLine(StrDup(ItemXPagina, " ")) Else sw.WriteLine(Chr(27) & "@")
                        sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), ItemXPagina))
                        sw.WriteLine(Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), ItemXPagina))
                        sw.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), ItemXPagina))
                        sw.WriteLine(Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), ItemXPagina))
                        sw.WriteLine(StrDup(ItemXPagina, "="))
                        sw.WriteLine(Centrar_Impresion("TICKET DE REGALO", ItemXPagina))
                        sw.WriteLine(StrDup(ItemXPagina, "="))
                        sw.WriteLine(StrDup(ItemXPagina, " "))
                        ' The document type code picks the two-letter prefix; any code other than
                        ' these four writes no DOC line.
                        If BE.Codigo_Documento = "001" Then
                            ' PadLeft(30) right-aligns within 30 columns, so a 16-character "DOC :
                            ' FT 001-123" gets 14 leading spaces. The body is therefore narrower
                            ' than the 40-column header.
                            sw.WriteLine(("DOC : FT " & NroDoc).PadLeft(30))
                        ElseIf BE.Codigo_Documento = "002" Then
                            sw.WriteLine(("DOC : BV " & NroDoc).PadLeft(30))
                        ElseIf BE.Codigo_Documento = "067" Then
                            sw.WriteLine(("DOC : FE " & NroDoc).PadLeft(30))
                        ElseIf BE.Codigo_Documento = "068" Then
                            sw.WriteLine(("DOC : BE " & NroDoc).PadLeft(30))
                        End If
                        ' .Date drops the time, and VB's string conversion of a midnight date
                        ' shows only the date part.
                        sw.WriteLine(("FECHA  : " & BE.Fecha.Date).PadLeft(30))
                        sw.WriteLine(("CODIGO : " & row("codigo_producto")).ToString.PadLeft(30))

                        ' Names over 30 characters are cut to their first 30 so the fixed "
                        ' 1.00" quantity lands in one column; a 35-character name becomes a
                        ' 37-character line.
                        If row("producto").ToString.Length > 30 Then
                            sw.WriteLine(row("producto").Substring(0, 30).ToString.PadLeft(30) & "   1.00")
                        Else
                            sw.WriteLine(row("producto").ToString.PadLeft(30) & "   1.00")
                        End If

                        ' The list of documents flagged for sale is read inside the copy loop, so
                        ' each ticket queries it, and its comentario column supplies the footer.
                        Dim dtDocumento As DataTable = Documento_BL.Listar_Todos("flag_venta='S'")
                        Dim comentario_detalle As String = ""

                        ' If several rows share the code, the last one's comentario wins; with
                        ' none, comentario_detalle stays empty and no footer block is written.
                        For Each row_doc As DataRow In dtDocumento.Select("codigo_documento='" & BE.Codigo_Documento & "'")
                            comentario_detalle = row_doc("comentario")
                        Next

                        If comentario_detalle <> "" Then
                            sw.WriteLine(StrDup(ItemXPagina, "="))
                            ' A non-empty observacion_documentos setting replaces the document's
                            ' comment, but only when that comment was itself non-empty, because
                            ' this line sits inside that check.
                            If ConfigurationManager.AppSettings("observacion_documentos") <> "" Then comentario_detalle = ConfigurationManager.AppSettings("observacion_documentos")
                            ' The text is split on "|" and each piece becomes its own centred
                            ' line, e.g. "GRACIAS|VUELVA PRONTO" prints two lines between the "="
                            ' rules.
                            Dim pr_obePos As String() = comentario_detalle.Split("|")
                            If pr_obePos.Length > 2 Then
                                For f = 0 To pr_obePos.Length - 1
                                    sw.WriteLine(Centrar_Impresion(pr_obePos(f), ItemXPagina))
                                Next
                            ElseIf pr_obePos.Length = 2 Then
                                sw.WriteLine(Centrar_Impresion(pr_obePos(0), ItemXPagina))
                                sw.WriteLine(Centrar_Impresion(pr_obePos(1), ItemXPagina))
                            ElseIf pr_obePos.Length = 1 Then
                                sw.WriteLine(Centrar_Impresion(pr_obePos(0), ItemXPagina))
                            ElseIf pr_obePos.Length = 0 Then
                                sw.WriteLine(Centrar_Impresion(pr_obePos(0), ItemXPagina))
                            End If
                            sw.WriteLine(StrDup(ItemXPagina, "="))
                        End If

                        ' Same end-of-ticket choice as the other slips, applied to every copy.
                        If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                            sw.WriteLine(StrDup(ItemXPagina, " "))
                            sw.WriteLine(StrDup(ItemXPagina, " "))
                        Else
                            sw.WriteLine(Chr(27) & "d" & Chr(8))
                            sw.WriteLine(Chr(27) & "i")
                        End If

                    Next
                End If

            Next

            sw.Close()

            ' Dispatch again depends only on IsFacElectronica, with Imprimir consulted only for
            ' the shell print.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

                Dim objBL As New ImpresionTicket_BL
                objBL.ImprimirTicket(pr_ruta_impresion_pos, "", 1)

            Else

                If Imprimir Then
                    Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " " & Chr(34) & pr_ruta_impresion_pos & Chr(34), AppWinStyle.Hide, False)
                    System.Threading.Thread.Sleep(3000)
                End If

            End If


        Catch ex As Exception
            If sw IsNot Nothing Then sw.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

End Class
