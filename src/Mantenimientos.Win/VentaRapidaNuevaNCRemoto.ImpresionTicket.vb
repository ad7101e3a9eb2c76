' Writes a credit-note ticket as a 40-column text file and, on request, sends it to a printer
' port, and routes the form's print action to a manual or a regular save. Imprimirticket builds
' each line from form state: the header entity BE, the item rows in Tabla, the point-of-sale store
' fields and the customer fields. It also reads the configured output folder, printer port and
' user id. The file is closed before the print command runs. Imprimir shows a confirmation dialog
' and picks GrabarDocManual or GrabarDocumento from the answer.
Imports System.IO
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class VentaRapidaNuevaNCRemoto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes the ticket top to bottom in one pass. Any exception is caught at the end and shown in
    ''' an alert instead of being rethrown. The text file is left on disk whether or not Imprimir is
    ''' True.
    ''' </summary>
    Public Sub Imprimirticket(ByVal NroDoc As String, ByVal Imprimir As Boolean)
        Dim Total_Sum As Integer
        Dim Archivohomologacion As StreamWriter = Nothing
        Try
            ' The ticket line width, used for centering, right padding and the full-width rulers.
            Dim Caracteres As Integer = 40
            Randomize()
            ' The file name is the configured path followed by the text of a random Single and
            ' ".txt", so each call normally writes a new file.
            Dim Direccion As String = ConfigurationManager.AppSettings("ruta_impresion_pos") & CStr(Rnd()) & ".txt"
            Archivohomologacion = File.CreateText(Direccion)
            'Definiendo el Font 
            'Para caracteres Grandes
            Archivohomologacion.WriteLine(Chr(27) & ChrW(33) & Chr(17))
            ' The store name is the only line written between the opening escape sequence and the
            ' next one, so it is the only line printed with the large characters.
            Archivohomologacion.WriteLine(Definiciones.Centrar_Impresion(Nombre_Tienda_PtoVta, Caracteres))
            Archivohomologacion.WriteLine(Chr(27) & ChrW(64))

            Archivohomologacion.WriteLine(Definiciones.Centrar_Impresion(Razon_Social_PtoVta, Caracteres))
            Archivohomologacion.WriteLine(Definiciones.Centrar_Impresion("RUC : " & RUC_PtoVta, Caracteres))
            Archivohomologacion.WriteLine(Definiciones.Centrar_Impresion(Direccion_PtoVta, Caracteres))
            Archivohomologacion.WriteLine(Definiciones.Centrar_Impresion("TELF. : " & Telefono_PtoVta, Caracteres))
            Archivohomologacion.WriteLine(StrDup(Caracteres, "="))

            Archivohomologacion.WriteLine(("Ticket : " & "NC " & NroDoc).PadRight(Caracteres))
            Archivohomologacion.WriteLine("Fecha  : " & CStr(BE.Fecha.Date))

            Archivohomologacion.WriteLine(StrDup(Caracteres, "="))
            ' The header widths (16, 5, 7, 5 plus separators) are meant to sit above the item
            ' columns written in the loop below.
            Archivohomologacion.WriteLine("  Descripcion   ".PadLeft(16) & "  " & "Cant.".PadLeft(5) & "  " & "P.Unit.".PadLeft(7) & " " & "Total".PadLeft(5))
            Archivohomologacion.WriteLine(StrDup(Caracteres, "="))

            For Each Row As DataRow In Tabla.Rows
                ' Rows with a quantity of zero or less print nothing.
                If Row("cantidad") > 0 Then
                    ' This is the unit price less the row's discount percentage. For example, a
                    ' price of 50 with a 10 percent discount gives 50 - 10/100 * 50 = 45.
                    Dim Precio_Sin_IGV As Decimal = CDec(Row("precio_unitario") - (Row("porcentaje_descuento") / 100 * Row("precio_unitario")))
                    Archivohomologacion.WriteLine(Row("codigo_producto").ToString.PadRight(Caracteres))
                    ' Names longer than 16 characters are cut to their first 16 characters, so the
                    ' quantity and amount columns stay aligned. The two branches differ only in
                    ' this cut.
                    If Row("producto").ToString.Length > 16 Then
                        Archivohomologacion.WriteLine(Row("producto").Substring(0, 16).ToString.PadRight(16) & "  " & Format(Row("cantidad"), "n").PadLeft(5) & "  " & Format(Precio_Sin_IGV, "n").PadLeft(5) & "  " & Format(Row("importe_subtotal"), "n").PadLeft(7))
                        Total_Sum += Row("cantidad")
                    Else
                        Archivohomologacion.WriteLine(Row("producto").ToString.PadRight(16) & "  " & Format(Row("cantidad"), "n").PadLeft(5) & "  " & Format(Precio_Sin_IGV, "n").PadLeft(5) & "  " & Format(Row("importe_subtotal"), "n").PadLeft(7))
                        Total_Sum += Row("cantidad")
                    End If
                End If
            Next

            ' This is a 10-character ruler right-aligned to column 40, placed under the amount
            ' column.
            Archivohomologacion.WriteLine(StrDup(10, "=").PadLeft(Caracteres))
            ' Each label is padded on the left to 30 characters and each amount to 9, so every
            ' totals line is 39 characters wide.
            Archivohomologacion.WriteLine(("Sub Total S/. ").PadLeft(30) & Format(BE.Importe_SubTotal, "n").PadLeft(9))
            ' The discount line appears only when the discount is greater than zero.
            If Convert.ToDouble(BE.Importe_Descuento) > 0 Then Archivohomologacion.WriteLine(("Descuento S/. ").PadLeft(30) & Format(BE.Importe_Descuento, "n").PadLeft(9))
            ' The "n0" format drops decimals from the rate, so an IGV of 18 prints "IGV (18%) S/.
            ' ".
            Archivohomologacion.WriteLine(("IGV (" & Format(IGV, "n0") & "%) S/. ").PadLeft(30) & Format(BE.Importe_Impuesto, "n").PadLeft(9))
            Archivohomologacion.WriteLine(("Total S/. ").PadLeft(30) & Format(BE.Importe_Total, "n").PadLeft(9))
            Archivohomologacion.WriteLine(StrDup(10, "=").PadLeft(Caracteres))
            Archivohomologacion.WriteLine(StrDup(Caracteres, " "))
            Archivohomologacion.WriteLine(("Cliente: " & Desc_Aux).PadRight(Caracteres))
            ' The identity number is printed only when S_Total is above
            ' Importe_Doc_Obligatorio_PtoVta.
            If S_Total > Importe_Doc_Obligatorio_PtoVta Then Archivohomologacion.WriteLine(("    DNI: " & Identidad_Aux).PadRight(Caracteres))
            Archivohomologacion.WriteLine(StrDup(Caracteres, " "))
            ' For document code "003", a referenced code "001" prints as FT and "002" prints as
            ' BV. Any other referenced code prints no reference line, but the name, signature and
            ' DNI blanks are still written.
            If BE.Codigo_Documento = "003" Then
                If Codigo_Documento_Ref = "001" Then
                    Archivohomologacion.WriteLine(("Ref. : FT / " & Documento_Ref).PadRight(Caracteres))
                ElseIf Codigo_Documento_Ref = "002" Then
                    Archivohomologacion.WriteLine(("Ref. : BV / " & Documento_Ref).PadRight(Caracteres))
                End If
                Archivohomologacion.WriteLine("Nombre : ")
                Archivohomologacion.WriteLine(StrDup(Caracteres, "_"))
                Archivohomologacion.WriteLine(StrDup(Caracteres, " "))
                Archivohomologacion.WriteLine(StrDup(Caracteres, "_"))
                Archivohomologacion.WriteLine(StrDup(Caracteres, " "))
                Archivohomologacion.WriteLine("Firma : ")
                Archivohomologacion.WriteLine(StrDup(Caracteres, "_"))
                Archivohomologacion.WriteLine("D.N.I. : ")
                Archivohomologacion.WriteLine(StrDup(Caracteres, "_"))
                Archivohomologacion.WriteLine(StrDup(Caracteres, " "))
            End If


            Archivohomologacion.WriteLine(StrDup(Caracteres, " "))
            ' 22 + 16 = 38 characters, which fits the 40-character line. "H:mm" prints 09:05 as
            ' 9:05.
            Archivohomologacion.WriteLine(("Usuario: " & ConfigurationManager.AppSettings("usuario_id")).PadRight(22) & (CStr(BE.Fecha.Date) & " " & Format(BE.Fecha, "H:mm")).PadLeft(16))

            Archivohomologacion.WriteLine(StrDup(Caracteres, "="))
            ' The footer text comes from the document's Comentario and is split on "|". Only the
            ' first three parts are printed, one centered line each. For example, "A|B|C|D" prints
            ' A, B and C. An empty comment prints nothing.
            BEDocumento = Documento_BL.Obtener_POS(BE.Codigo_Documento)
            If BEDocumento.Comentario <> "" Then
                Dim Mensaje() As String = BEDocumento.Comentario.Split("|"c)
                If Mensaje.Length >= 3 Then
                    Archivohomologacion.WriteLine(Definiciones.Centrar_Impresion(Mensaje(0), Caracteres))
                    Archivohomologacion.WriteLine(Definiciones.Centrar_Impresion(Mensaje(1), Caracteres))
                    Archivohomologacion.WriteLine(Definiciones.Centrar_Impresion(Mensaje(2), Caracteres))
                ElseIf Mensaje.Length = 2 Then
                    Archivohomologacion.WriteLine(Definiciones.Centrar_Impresion(Mensaje(0), Caracteres))
                    Archivohomologacion.WriteLine(Definiciones.Centrar_Impresion(Mensaje(1), Caracteres))
                ElseIf Mensaje.Length = 1 Then
                    Archivohomologacion.WriteLine(Definiciones.Centrar_Impresion(Mensaje(0), Caracteres))
                End If
            End If
            Archivohomologacion.WriteLine(Chr(27) + ChrW(100) + Chr(8))
            Archivohomologacion.WriteLine(Chr(27) + "i")
            ' The file must be closed before printing so the print command reads the complete
            ' content.
            Archivohomologacion.Close()

            If Imprimir Then
                'Imprimiendo
                Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " " & Chr(34) & Direccion & Chr(34), AppWinStyle.Hide)
                Threading.Thread.Sleep(3000)
            End If
        Catch ex As Exception
            ' The writer may still be Nothing if the error happened before or during file
            ' creation.
            If Archivohomologacion IsNot Nothing Then Archivohomologacion.Close()
            AlertControl1.Show(Me, "Error", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing happens if Validar fails. A dialog Tag other than "1" also saves nothing. When the
    ''' answer is Yes, GrabarDocManual runs only after Validar_Documento passes. When the answer is
    ''' No, GrabarDocumento runs directly.
    ''' </summary>
    Public Sub Imprimir()
        If Validar() = True Then
            Dim frm As New Mensaje_Confirmacion
            frm.Titulo = "Doc. Manual"
            frm.Mensaje = "¿Desea realizar una Nota de Credito Manual?"
            frm.ShowDialog()

            If frm.Tag = "1" Then
                If frm.Respuesta = True Then
                    If Validar_Documento() Then GrabarDocManual()
                Else
                    GrabarDocumento()
                End If
            End If
            ' The dialog is shown modally, so it is disposed only after its Tag and Respuesta have
            ' been read.
            frm.Dispose()
        End If

    End Sub

End Class
