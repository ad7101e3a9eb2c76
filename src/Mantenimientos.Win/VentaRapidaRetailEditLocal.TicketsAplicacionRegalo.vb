' Builds fixed-width text tickets in a temporary file under the configured print folder and then
' prints that file. One routine writes a "document to apply" slip for each credit-note payment row
' that still has a balance, and the other writes one gift ticket for each gift unit of each sale
' line. Both read store data from application settings and branch on IsFacElectronica. When it is
' "1", blank lines take the place of printer escape sequences and the file goes to
' ImpresionTicket_BL. Otherwise the escape sequences are embedded and the file is sent with the
' print command to the configured port. Any exception closes the writer and shows an alert.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports System.Data
Imports System.IO
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class VentaRapidaRetailEditLocal
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' All qualifying rows of Tabla_FPV go into one file, one slip per row. If no row qualifies,
    ''' the empty file is still printed. Imprimir only matters on the non-electronic path; the
    ''' electronic path always prints.
    ''' </summary>
    Public Sub Imprimir_Ticket_Nota_Credito_Aplicar(ByVal Imprimir As Boolean)
        Dim wt As StreamWriter = Nothing
        Try
            ' This 40-column width drives both the centering and the separator lines, so the
            ' ticket is 40 characters wide.
            Dim CANTIDAD_ESPACIOS As Integer = 40
            Randomize()

            ' Randomize seeds Rnd so each call gets a different file name. The folder setting is
            ' prefixed directly with no separator added, so it must end with one to name a file
            ' inside that folder.
            Dim strNombreArchivo As String = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            wt = File.CreateText(strNombreArchivo)

            For Each dRow As DataRow In Tabla_FPV.Rows
                ' The condition uses And, not AndAlso, so nc_diferencia is read and compared on
                ' every row, including rows that are not code "004".
                If dRow.Item("codigo_forma_pagoventa") = "004" And dRow.Item("nc_diferencia") > 0.0 Then 'NOTA DE CREDITO

                    ' The empty branch is intentional: the electronic path writes nothing before
                    ' the store name.
                    If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                    Else
                        wt.WriteLine(Chr(27) & "!" & "" & Chr(17))
                    End If
                    wt.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), CANTIDAD_ESPACIOS))

                    If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                        wt.WriteLine(StrDup(CANTIDAD_ESPACIOS, " "))
                    Else
                        wt.WriteLine(Chr(27) & "@")
                    End If
                    wt.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), CANTIDAD_ESPACIOS))
                    wt.WriteLine(Definiciones.Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), CANTIDAD_ESPACIOS))
                    wt.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), CANTIDAD_ESPACIOS))
                    wt.WriteLine(Definiciones.Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), CANTIDAD_ESPACIOS))
                    wt.WriteLine(StrDup(CANTIDAD_ESPACIOS, "="))

                    wt.WriteLine(Definiciones.Centrar_Impresion("DOCUMENTO POR APLICAR", CANTIDAD_ESPACIOS))

                    wt.WriteLine(StrDup(CANTIDAD_ESPACIOS, "="))
                    wt.WriteLine(StrDup(CANTIDAD_ESPACIOS, " "))


                    ' PadRight only pads to 40 columns; longer values are not cut and run past the
                    ' ticket width.
                    wt.WriteLine(("DOC : NC " & dRow.Item("nc_documento")).PadRight(CANTIDAD_ESPACIOS))
                    wt.WriteLine(("FECHA   : " & dRow.Item("nc_fecha")).PadRight(CANTIDAD_ESPACIOS))
                    ' Format "n" follows the current culture. Under an en-US style culture, 1234.5
                    ' prints as "1,234.50".
                    wt.WriteLine(("IMPORTE : " & ConfigurationManager.AppSettings("moneda_mn") & " " & Format(dRow.Item("nc_diferencia"), "n")).PadRight(CANTIDAD_ESPACIOS))
                    wt.WriteLine(StrDup(CANTIDAD_ESPACIOS, " "))
                    wt.WriteLine(Definiciones.Centrar_Impresion("GUARDE ESTE DOCUMENTO Y PRESENTELO", CANTIDAD_ESPACIOS))
                    wt.WriteLine(Definiciones.Centrar_Impresion("EN SU PROXIMA COMPRA", CANTIDAD_ESPACIOS))


                    ' These lines end each slip: blank lines on the electronic path, escape
                    ' sequences on the printer path.
                    If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                        wt.WriteLine(StrDup(CANTIDAD_ESPACIOS, " "))
                        wt.WriteLine(StrDup(CANTIDAD_ESPACIOS, " "))
                    Else
                        wt.WriteLine(Chr(27) & "d" & Chr(8))
                        wt.WriteLine(Chr(27) & "i")
                    End If


                End If

            Next
            ' The writer is closed before printing so the text is flushed and the file is no
            ' longer held open.
            wt.Close()
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Dim oImpresion As New ImpresionTicket_BL

                oImpresion.ImprimirTicket(strNombreArchivo, "", 1, 0)
            Else
                If Imprimir = True Then
                    ' The file name is quoted so paths with spaces still work. Shell returns
                    ' without waiting, so the 3-second pause lets the print command read the file.
                    ' The file is not deleted afterwards.
                    Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " """ & strNombreArchivo & """", AppWinStyle.Hide)
                    System.Threading.Thread.Sleep(3000)
                End If
            End If

        Catch ex As Exception
            ' Closing here releases the handle, but the partly written file stays in the folder
            ' and is not printed.
            If wt IsNot Nothing Then wt.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the printed document number from NroDoc and the document type and date from BE. The
    ''' rows come from Tabla, and each row prints cantidad_regalo identical tickets into one file.
    ''' </summary>
    Public Sub Imprimir_Ticket_Regalo(ByVal NroDoc As String, ByVal Imprimir As Boolean)
        Dim wt As StreamWriter = Nothing
        Try
            Dim CANTIDAD_ESPACIOS As Integer = 40
            Randomize()

            Dim strNombreArchivo As String = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            wt = File.CreateText(strNombreArchivo)

            For Each dRow As DataRow In Tabla.Rows
                If dRow.Item("cantidad_regalo") > 0 Then
                    ' Writes one copy per unit: a cantidad_regalo of 3 gives i = 0, 1, 2, so three
                    ' tickets.
                    For i As Int16 = 0 To dRow.Item("cantidad_regalo") - 1

                        If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                        Else
                            wt.WriteLine(Chr(27) & "!" & "" & Chr(17))
                        End If
                        wt.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), CANTIDAD_ESPACIOS))

                        If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                            wt.WriteLine(StrDup(CANTIDAD_ESPACIOS, " "))
                        Else
                            wt.WriteLine(Chr(27) & "@")
                        End If
                        wt.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), CANTIDAD_ESPACIOS))
                        wt.WriteLine(Definiciones.Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), CANTIDAD_ESPACIOS))
                        wt.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), CANTIDAD_ESPACIOS))
                        wt.WriteLine(Definiciones.Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), CANTIDAD_ESPACIOS))
                        wt.WriteLine(StrDup(CANTIDAD_ESPACIOS, "="))

                        wt.WriteLine(Definiciones.Centrar_Impresion("TICKET DE REGALO", CANTIDAD_ESPACIOS))

                        wt.WriteLine(StrDup(CANTIDAD_ESPACIOS, "="))
                        wt.WriteLine(StrDup(CANTIDAD_ESPACIOS, " "))

                        ' Only codes "001", "002", "067" and "068" get a DOC line; any other
                        ' document type prints no document number.
                        If BE.Codigo_Documento = "001" Then
                            ' PadLeft(30) right-aligns the text in 30 columns. For example, "DOC :
                            ' FT 001-123" is 16 characters, so it gets 14 leading spaces.
                            wt.WriteLine(("DOC : FT " & NroDoc).PadLeft(30))
                        ElseIf BE.Codigo_Documento = "002" Then
                            wt.WriteLine(("DOC : BV " & NroDoc).PadLeft(30))
                        ElseIf BE.Codigo_Documento = "067" Then
                            wt.WriteLine(("DOC : FE " & NroDoc).PadLeft(30))
                        ElseIf BE.Codigo_Documento = "068" Then
                            wt.WriteLine(("DOC : BE " & NroDoc).PadLeft(30))
                        End If


                        wt.WriteLine(("FECHA  : " & BE.Fecha.Date).PadLeft(30))
                        wt.WriteLine(("CODIGO : " & dRow.Item("codigo_producto")).ToString.PadLeft(30))
                        ' Product names longer than 30 characters keep only their first 30. The
                        ' fixed quantity "   1.00" is added after them, making a 37-character
                        ' line.
                        If dRow.Item("producto").ToString.Length > 30 Then
                            wt.WriteLine((dRow.Item("producto").Substring(0, 30)).ToString.PadLeft(30) & "   1.00")
                        Else
                            wt.WriteLine((dRow.Item("producto").ToString).PadLeft(30) & "   1.00")
                        End If

                        ' The document list is queried again for every ticket copy, inside both
                        ' loops.
                        Dim dTablaDocumento As DataTable = TelviZo.BusinessLogic.Documento_BL.Listar_Todos("flag_venta='S'")
                        Dim sComentario As String = ""
                        ' If several rows match, the last one's comentario is used. If none match,
                        ' sComentario stays empty and the whole comment block is skipped.
                        Dim rowD As DataRow() = dTablaDocumento.Select("codigo_documento='" & BE.Codigo_Documento & "'")

                        For Each dR As DataRow In rowD
                            sComentario = dR.Item("comentario")
                        Next

                        If sComentario <> "" Then

                            wt.WriteLine(StrDup(CANTIDAD_ESPACIOS, "="))

                            ' The observacion_documentos setting replaces the document's comment,
                            ' but only when the document already has a non-empty comment.
                            If ConfigurationManager.AppSettings("observacion_documentos") <> "" Then
                                sComentario = ConfigurationManager.AppSettings("observacion_documentos")
                            End If
                            ' Each "|"-separated piece becomes its own centered line. For example,
                            ' "GRACIAS|VUELVA PRONTO" prints two lines.
                            Dim listaComentarios() As String = sComentario.Split(New Char() {"|"c})

                            If listaComentarios.Length > 2 Then
                                For ic As Int32 = 0 To listaComentarios.Length - 1
                                    wt.WriteLine(Definiciones.Centrar_Impresion(listaComentarios(ic), CANTIDAD_ESPACIOS))
                                Next
                            Else
                                If listaComentarios.Length = 2 Then
                                    wt.WriteLine(Definiciones.Centrar_Impresion(listaComentarios(0), CANTIDAD_ESPACIOS))
                                    wt.WriteLine(Definiciones.Centrar_Impresion(listaComentarios(1), CANTIDAD_ESPACIOS))
                                Else
                                    If listaComentarios.Length = 1 Then
                                        wt.WriteLine(Definiciones.Centrar_Impresion(listaComentarios(0), CANTIDAD_ESPACIOS))
                                    Else
                                        If listaComentarios.Length = 0 Then
                                            wt.WriteLine(Definiciones.Centrar_Impresion(listaComentarios(0), CANTIDAD_ESPACIOS))
                                        End If
                                    End If
                                End If
                            End If

                            wt.WriteLine(StrDup(CANTIDAD_ESPACIOS, "="))
                        End If

                        ' These lines end each gift ticket, in the same way as the credit-note
                        ' slips.
                        If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                            wt.WriteLine(StrDup(CANTIDAD_ESPACIOS, " "))
                            wt.WriteLine(StrDup(CANTIDAD_ESPACIOS, " "))
                        Else
                            wt.WriteLine(Chr(27) & "d" & Chr(8))
                            wt.WriteLine(Chr(27) & "i")
                        End If

                    Next
                End If
            Next
            ' The writer is closed before printing, for the same reason as in the credit-note
            ' routine.
            wt.Close()
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Dim oImpresion As New ImpresionTicket_BL

                oImpresion.ImprimirTicket(strNombreArchivo, "", 1, 0)
            Else
                If Imprimir = True Then
                    ' As in the credit-note routine, the print command is launched hidden and the
                    ' thread then pauses for 3 seconds.
                    Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " """ & strNombreArchivo & """", AppWinStyle.Hide)
                    System.Threading.Thread.Sleep(3000)
                End If
            End If

        Catch ex As Exception
            ' On failure, the partial file is closed and the error text is shown in the alert.
            If wt IsNot Nothing Then wt.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
