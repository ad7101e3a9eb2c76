' Builds plain-text point-of-sale tickets from the form's in-memory tables and the appSettings,
' then prints them. Each of the three methods follows the same path: create a randomly named text
' file in the configured print folder, write one 40-column ticket per qualifying row (pending gift
' card balances, pending credit-note balances, or one gift ticket per unit), close the file, and
' send it to printing. The IsFacElectronica setting chooses the layout (blank padding lines or
' escape control codes) and the output route (ImpresionTicket_BL or the Windows print command).
' Errors are caught in each method and shown in an alert rather than passed to the caller.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Alerter


Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraReports.UI

Imports System.Configuration
Imports Configuration = System.Configuration


Imports System.Threading
Imports System.IO

Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes one "GIFT CARD POR APLICAR" ticket for each payment row in Tabla_FPV whose
    ''' form-of-payment code matches codigo_gift_card_pos and whose gift_diferencia is positive.
    ''' Every qualifying row goes into the same file, so several tickets print in one job.
    ''' </summary>
    Public Sub Imprimir_Ticket_Gift_Card_Aplicar(ByVal Imprimir As Boolean)
        Dim objwriter As System.IO.StreamWriter = Nothing
        Try

            ' Fixed ticket width in columns, used for centring, padding and separator rules.
            Dim Ancho_Ticket As Integer = 40
            Randomize()
            ' The folder setting is joined directly to the Rnd() value, so it must end with its
            ' own separator; a result looks like the folder followed by "0.7055475.txt". Randomize
            ' seeds Rnd from the timer, so repeated calls get different names.
            Dim nombre_archivo As String = Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            objwriter = System.IO.File.CreateText(nombre_archivo)


                ' Rows are read as late-bound Objects, so the comparisons below are resolved at
                ' run time.
                For Each dr As DataRow In Tabla_FPV.Rows
                ' VB's And does not short-circuit, so gift_diferencia is read and compared even
                ' when the code does not match.
                If dr("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") And dr("gift_diferencia") > 0.0 Then


                    ' In non-electronic mode each ticket starts with an escape control sequence;
                    ' in electronic mode nothing is written here.
                    If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                    Else
                        objwriter.WriteLine(Chr(27) + Chr(33) + Chr(17))
                    End If


                    objwriter.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), Ancho_Ticket))
                    ' The second header line differs by mode: a blank 40-space line in electronic
                    ' mode, a control sequence otherwise.
                    If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                        objwriter.WriteLine(StrDup(Ancho_Ticket, " "))
                    Else
                    objwriter.WriteLine(Chr(27) + Chr(64))
                    End If


                    objwriter.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), Ancho_Ticket))
                    objwriter.WriteLine(Definiciones.Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), Ancho_Ticket))
                    objwriter.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), Ancho_Ticket))
                    objwriter.WriteLine(Definiciones.Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), Ancho_Ticket))

                    objwriter.WriteLine(StrDup(Ancho_Ticket, "="))

                    objwriter.WriteLine(Definiciones.Centrar_Impresion("GIFT CARD POR APLICAR", Ancho_Ticket))

                    objwriter.WriteLine(StrDup(Ancho_Ticket, "="))
                    objwriter.WriteLine(StrDup(Ancho_Ticket, " "))

                    objwriter.WriteLine(("GIFT CARD : " & dr("gift_card")).PadRight(Ancho_Ticket))

                    ' IIf evaluates both branches; when gift_fecha is DBNull, today's date is
                    ' printed as dd/MM/yyyy, otherwise the stored value is converted to text as
                    ' is.
                    objwriter.WriteLine(("FECHA     : " & IIf(IsDBNull(dr("gift_fecha")), Format(Now, "dd/MM/yyyy"), dr("gift_fecha"))).PadRight(Ancho_Ticket))

                    ' Format "n" adds group separators and the current culture's default decimals,
                    ' so 1234.5 may print as 1,234.50 after the currency setting.
                    objwriter.WriteLine(("IMPORTE   : " & ConfigurationManager.AppSettings("moneda_mn") & " " & Format(dr("gift_diferencia"), "n")).PadRight(Ancho_Ticket))

                    objwriter.WriteLine(StrDup(Ancho_Ticket, " "))
                    objwriter.WriteLine(Definiciones.Centrar_Impresion("GUARDE ESTE DOCUMENTO Y PRESENTELO", Ancho_Ticket))
                    objwriter.WriteLine(Definiciones.Centrar_Impresion("EN SU PROXIMA COMPRA", Ancho_Ticket))

                    ' Ticket trailer: two blank lines in electronic mode, or two control sequences
                    ' otherwise, so each ticket in the file ends separately.
                    If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

                        objwriter.WriteLine(StrDup(Ancho_Ticket, " "))
                        objwriter.WriteLine(StrDup(Ancho_Ticket, " "))
                    Else
                        objwriter.WriteLine(Chr(27) + Chr(100) + Chr(8))
                        objwriter.WriteLine(Chr(27) + Chr(105))
                    End If

                    End If
                Next

                ' The writer must be closed before printing so the buffered text is flushed and
                ' the file handle is released for the printing code. If no row qualified, the file
                ' is still created and closed empty.
                objwriter.Close()


                ' In electronic mode the file goes to ImpresionTicket_BL regardless of the
                ' Imprimir flag; Imprimir only matters on the print-command route.
                If Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Dim Impresion As New TelviZo.BusinessLogic.ImpresionTicket_BL
                Impresion.ImprimirTicket(nombre_archivo, "", 1, 0)
            Else
                If Imprimir = True Then
                    ' The port setting and the quoted file path are passed to the Windows print
                    ' command in a hidden window. Shell returns without waiting, so the thread
                    ' then sleeps 3000 ms before the method returns.
                    Shell("print /d:" & Configuration.ConfigurationManager.AppSettings("puerto_impresion_pos") & " """ & nombre_archivo & """", AppWinStyle.Hide)
                    Threading.Thread.Sleep(3000)
                End If
            End If

        Catch ex As Exception
            ' Closing here releases the file if writing failed partway; the alert shows the
            ' exception message and nothing is rethrown.
            If objwriter IsNot Nothing Then objwriter.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the gift card method, but selects payment rows with the fixed code "004" and a
    ''' positive nc_diferencia, and prints the credit-note number and date.
    ''' </summary>
    Public Sub Imprimir_Ticket_Nota_Credito_Aplicar(ByVal Imprimir As Boolean)
        Dim objwriter As System.IO.StreamWriter = Nothing
        Try

            Dim Ancho_Ticket As Integer = 40
            Randomize()
            Dim nombre_archivo As String = Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            objwriter = System.IO.File.CreateText(nombre_archivo)


            For Each dr As DataRow In Tabla_FPV.Rows
                       If dr("codigo_forma_pagoventa") = "004" And dr("nc_diferencia") > 0.0 Then


                If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Else
                    objwriter.WriteLine(Chr(27) + Chr(33) + Chr(17))
                End If


                objwriter.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), Ancho_Ticket))
                If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

                    objwriter.WriteLine(StrDup(Ancho_Ticket, " "))
                Else
                    objwriter.WriteLine(Chr(27) + Chr(64))
                End If

                objwriter.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), Ancho_Ticket))
                objwriter.WriteLine(Definiciones.Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), Ancho_Ticket))
                objwriter.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), Ancho_Ticket))
                objwriter.WriteLine(Definiciones.Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), Ancho_Ticket))

                objwriter.WriteLine(StrDup(Ancho_Ticket, "="))

                objwriter.WriteLine(Definiciones.Centrar_Impresion("DOCUMENTO POR APLICAR", Ancho_Ticket))

                objwriter.WriteLine(StrDup(Ancho_Ticket, "="))
                objwriter.WriteLine(StrDup(Ancho_Ticket, " "))

                ' The NC prefix is literal text; nc_documento is appended as stored.
                objwriter.WriteLine(("DOC : NC " & dr("nc_documento")).PadRight(Ancho_Ticket))

                ' Unlike the gift card ticket, there is no fallback for a null nc_fecha.
                objwriter.WriteLine(("FECHA   : " & dr("nc_fecha")).PadRight(Ancho_Ticket))
                objwriter.WriteLine(("IMPORTE : " & ConfigurationManager.AppSettings("moneda_mn") & " " & Format(dr("nc_diferencia"), "n")).PadRight(Ancho_Ticket))

                objwriter.WriteLine(StrDup(Ancho_Ticket, " "))
                objwriter.WriteLine(Definiciones.Centrar_Impresion("GUARDE ESTE DOCUMENTO Y PRESENTELO", Ancho_Ticket))
                objwriter.WriteLine(Definiciones.Centrar_Impresion("EN SU PROXIMA COMPRA", Ancho_Ticket))

                If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

                    objwriter.WriteLine(StrDup(Ancho_Ticket, " "))
                    objwriter.WriteLine(StrDup(Ancho_Ticket, " "))
                Else
                    objwriter.WriteLine(Chr(27) + Chr(100) + Chr(8))
                    objwriter.WriteLine(Chr(27) + Chr(105))
                End If

                End If
            Next

                ' Closed before printing for the same flush and handle reasons as in the gift card
                ' method.
                objwriter.Close()


                ' Same routing as the other methods: electronic mode always prints, otherwise only
                ' when Imprimir is True.
                If Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Dim Impresion As New TelviZo.BusinessLogic.ImpresionTicket_BL
                Impresion.ImprimirTicket(nombre_archivo, "", 1, 0)
            Else
                If Imprimir = True Then
                    Shell("print /d:" & Configuration.ConfigurationManager.AppSettings("puerto_impresion_pos") & " """ & nombre_archivo & """", AppWinStyle.Hide)
                    Threading.Thread.Sleep(3000)
                End If
            End If

        Catch ex As Exception
            If objwriter IsNot Nothing Then objwriter.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Prints gift tickets from the Tabla rows: a row with cantidad_regalo of 3 yields three
    ''' identical tickets, since the inner loop runs i = 0, 1, 2. Rows with zero or negative
    ''' quantity are skipped. NroDoc is used only for codes 001 and 002.
    ''' </summary>
    Public Sub Imprimir_Ticket_Regalo(ByVal NroDoc As Integer, ByVal Imprimir As Boolean)
        Dim objwriter As System.IO.StreamWriter = Nothing
        Try

            Dim Ancho_Ticket As Integer = 40
            Randomize()
            Dim nombre_archivo As String = Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            objwriter = System.IO.File.CreateText(nombre_archivo)

            For Each dr As DataRow In Tabla.Rows

                If dr("cantidad_regalo") > 0 Then
                    For i As Int16 = 0 To dr("cantidad_regalo") - 1

                        If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                        Else
                            objwriter.WriteLine(Chr(27) + Chr(33) + Chr(17))
                        End If


                        objwriter.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), Ancho_Ticket))
                        If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                            objwriter.WriteLine(StrDup(Ancho_Ticket, " "))
                        Else
                            objwriter.WriteLine(Chr(27) + Chr(64))
                        End If


                        objwriter.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), Ancho_Ticket))
                        objwriter.WriteLine(Definiciones.Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), Ancho_Ticket))
                        objwriter.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), Ancho_Ticket))
                        objwriter.WriteLine(Definiciones.Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), Ancho_Ticket))

                        objwriter.WriteLine(StrDup(Ancho_Ticket, "="))


                        objwriter.WriteLine(Definiciones.Centrar_Impresion("TICKET DE REGALO", Ancho_Ticket))

                        objwriter.WriteLine(StrDup(Ancho_Ticket, "="))
                        objwriter.WriteLine(StrDup(Ancho_Ticket, " "))

                        ' ABR is declared inside the loop, so it starts empty for every ticket.
                        Dim ABR As String = ""



                        ' The fixed codes are checked before the configured ticket codes, so a
                        ' configured code equal to one of them takes the fixed branch. If no
                        ' branch matches, no DOC line is written.
                        If BE.Codigo_Documento = "001" Then
                            objwriter.WriteLine(("DOC : FT " & NroDoc).PadLeft(30))
                        ElseIf BE.Codigo_Documento = "002" Then
                            objwriter.WriteLine(("DOC : BV " & NroDoc).PadLeft(30))
                        ElseIf BE.Codigo_Documento = "067" Then
                            ' Series and number are zero-padded: series 1 and number 452 give
                            ' "001-0000452". Document lines are right-aligned to 30 columns, not
                            ' the 40-column width.
                            objwriter.WriteLine(("DOC : FE " & Format(BE.Numero_Serie, "000") & "-" & Format(BE.Numero_Documento, "0000000")).PadLeft(30))
                        ElseIf BE.Codigo_Documento = "068" Then
                            objwriter.WriteLine(("DOC : BE " & Format(BE.Numero_Serie, "000") & "-" & Format(BE.Numero_Documento, "0000000")).PadLeft(30))
                        ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                            ' Only the first matching row's abreviado is used; if TBDocumentos has
                            ' no match, ABR stays empty and the line reads "DOC :" followed by a
                            ' blank prefix.
                            Dim drT() As DataRow = TBDocumentos.Select("codigo_documento='" & ConfigurationManager.AppSettings("doc_ticket_factura") & "'")

                            For Each drTD As DataRow In drT
                                ABR = drTD("abreviado")
                                Exit For
                            Next
                            objwriter.WriteLine(("DOC : " & ABR & " " & Format(BE.Numero_Serie, "000") & "-" & Format(BE.Numero_Documento, "0000000")).PadLeft(30))
                        ElseIf BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                            Dim drT() As DataRow = TBDocumentos.Select("codigo_documento='" & ConfigurationManager.AppSettings("doc_ticket_boleta") & "'")

                            For Each drTD As DataRow In drT
                                ABR = drTD("abreviado")
                                Exit For
                            Next
                            objwriter.WriteLine(("DOC : " & ABR & " " & Format(BE.Numero_Serie, "000") & "-" & Format(BE.Numero_Documento, "0000000")).PadLeft(30))

                    End If


                        ' BE.Fecha.Date drops the time part, but converting it to text can still
                        ' include a midnight time, depending on culture.
                        objwriter.WriteLine(("FECHA  : " & BE.Fecha.Date).PadLeft(30))
                        objwriter.WriteLine(("CODIGO : " & dr("codigo_producto")).ToString.PadLeft(30))
                        ' Names longer than 30 characters are cut to the first 30; every name is
                        ' right-aligned in 30 columns and followed by a fixed quantity of "
                        ' 1.00", 37 characters in all.
                        If dr("producto").ToString.Length > 30 Then
                            objwriter.WriteLine((dr("producto").Substring(0, 30)).ToString.PadLeft(30) & "   1.00")
                        Else
                            objwriter.WriteLine((dr("producto").ToString).PadLeft(30) & "   1.00")
                        End If

                        Dim Observacion_Documento As String = ""

                        ' The loop has no early exit, so if several TBDocumentos rows match, the
                        ' last comentario wins.
                        For Each dr0 As DataRow In TBDocumentos.Select("codigo_documento='" & BE.Codigo_Documento & "'")
                            Observacion_Documento = dr0("comentario")
                        Next


                        ' The footer block appears only when the document type has a non-empty
                        ' comment; the observacion_documentos setting, when non-empty, then
                        ' replaces that comment's text.
                        If Observacion_Documento <> "" Then

                            objwriter.WriteLine(StrDup(Ancho_Ticket, "="))

                            If Configuration.ConfigurationManager.AppSettings("observacion_documentos") <> "" Then
                                Observacion_Documento = Configuration.ConfigurationManager.AppSettings("observacion_documentos")
                            End If
                            ' The text is split on "|" and each piece becomes its own centred
                            ' line, so "GRACIAS|VUELVA PRONTO" prints as two lines. The branches
                            ' for more than two, two and one pieces all print every piece in
                            ' order.
                            Dim ArrayDescripcionPD = Observacion_Documento.Split("|")
                            If ArrayDescripcionPD.Length > 2 Then
                                For iAP As Integer = 0 To ArrayDescripcionPD.Length - 1


                                    objwriter.WriteLine(Definiciones.Centrar_Impresion(ArrayDescripcionPD(iAP), Ancho_Ticket))

                                Next
                            ElseIf ArrayDescripcionPD.Length = 2 Then
                                objwriter.WriteLine(Definiciones.Centrar_Impresion(ArrayDescripcionPD(0), Ancho_Ticket))

                                objwriter.WriteLine(Definiciones.Centrar_Impresion(ArrayDescripcionPD(1), Ancho_Ticket))
                            ElseIf ArrayDescripcionPD.Length = 1 Then
                                objwriter.WriteLine(Definiciones.Centrar_Impresion(ArrayDescripcionPD(0), Ancho_Ticket))
                            ElseIf ArrayDescripcionPD.Length = 0 Then
                                objwriter.WriteLine(Definiciones.Centrar_Impresion(ArrayDescripcionPD(0), Ancho_Ticket))
                            End If

                            objwriter.WriteLine(StrDup(Ancho_Ticket, "="))

                        End If

                        ' Each gift ticket gets its own trailer, so a row with quantity 3 produces
                        ' three separately ended tickets in one file.
                        If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

                            objwriter.WriteLine(StrDup(Ancho_Ticket, " "))
                            objwriter.WriteLine(StrDup(Ancho_Ticket, " "))
                        Else
                            objwriter.WriteLine(Chr(27) + Chr(100) + Chr(8))
                            objwriter.WriteLine(Chr(27) + Chr(105))
                        End If


                    Next

                End If
            Next


            ' Closed after all rows and copies are written, so the whole batch goes out as one
            ' print job.
            objwriter.Close()


            ' Printing route and the 3-second pause match the other two methods.
            If Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Dim Impresion As New TelviZo.BusinessLogic.ImpresionTicket_BL
                Impresion.ImprimirTicket(nombre_archivo, "", 1, 0)
            Else
                If Imprimir = True Then
                    Shell("print /d:" & Configuration.ConfigurationManager.AppSettings("puerto_impresion_pos") & " """ & nombre_archivo & """", AppWinStyle.Hide)
                    Threading.Thread.Sleep(3000)
                End If
            End If

        Catch ex As Exception
            If objwriter IsNot Nothing Then objwriter.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
