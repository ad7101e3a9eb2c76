' Checks the ticket builder's layout and its printing path. Text calls append ASCII lines to the
' Contenido buffer. Detail lines fit 40 columns, with the description wrapping and amounts
' right-aligned. PrintCodigoBarra writes the whole buffer, barcode included, to a file, returns
' the file's path and leaves the buffer empty.
Imports System.IO
Imports System.Text

Public Class ImprimirTicketTests

    Private Shared Function Lineas(ByVal t As SPM.ImprimirTicket) As String()
        ' The buffer ends each line with LF. Trimming the final LF keeps Split from yielding an
        ' empty last element.
        Return Encoding.ASCII.GetString(t.Contenido).TrimEnd(ChrW(10)).Split(ChrW(10))
    End Function

    <Fact>
    Public Sub Detalle_y_totales_en_40_columnas()
        Dim t As New SPM.ImprimirTicket
        t.EncabezadoVenta()
        ' The 28-character description is cut at 16 characters and the rest goes on the next line.
        ' Quantity and unit price print with two decimals.
        t.AgregaArticulo("P001 CAMISA MANGA LARGA AZUL", 2D, 15.5D, "31.00")
        t.AgregaTotales("TOTAL S/".PadLeft(30), 1234.5D)
        t.TextoExtremos("Boleta de Venta Electronica : ", "B001-0000045")
        Assert.Equal({"Descripcion      Cant.  P.Unit.    Total",
                      "P001 CAMISA MANG  2.00    15.50    31.00",
                      "A LARGA AZUL",
                      "                      TOTAL S/  1,234.50",
                      "Boleta de Venta Electronica B001-0000045"}, Lineas(t))
    End Sub

    <Fact>
    Public Sub Sin_impresora_el_ticket_va_a_un_archivo()
        Dim t As New SPM.ImprimirTicket
        t.AbreCajon()
        t.TextoCentro("TIENDA")
        Dim ruta As String = t.PrintCodigoBarra("F001-45")
        Dim b As Byte() = File.ReadAllBytes(ruta)
        File.Delete(ruta)
        Assert.Equal({27, 112, 0, 25, 250}, b.Take(5).ToArray())
        Dim texto As String = Encoding.ASCII.GetString(b)
        ' TIENDA is centred by 17 leading spaces: (40 - 6) / 2 = 17.
        Assert.Contains(Space(17) & "TIENDA" & vbLf, texto)
        Assert.Contains(ChrW(29) & "kI" & ChrW(9) & "{BF001-45", texto)
        ' Printing has emptied the buffer.
        Assert.Empty(t.Contenido)
    End Sub

End Class
