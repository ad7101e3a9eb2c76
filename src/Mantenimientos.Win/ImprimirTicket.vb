' SPM.ImprimirTicket: the POS ticket printer the quick-sale screens write to line by line. The
' class is missing from the project; it is written here from its callers. Lines are laid out for a
' 40-column thermal printer (the columns of the sale detail match the text copy the screens write);
' PrintCodigoBarra closes the ticket and sends it, as ESC/POS bytes, to the printer device named by
' the setting puerto_impresion_pos, or, where no such device exists, to a .prn file in the folder
' of the setting ruta_impresion_pos.
Imports System.Configuration
Imports System.IO
Imports System.Text

Namespace Global.SPM

    Partial Public Class ImprimirTicket

        Public MaxCaracteres As Integer = 40

        Private ReadOnly salida As New MemoryStream()
        Private Shared ReadOnly Codificacion As Encoding = CrearCodificacion()

        ' Detail columns: description, quantity, unit price, amount (16 + 5 + 8 + 8 and three spaces).
        Private Const ColArticulo As Integer = 16
        Private Const ColCantidad As Integer = 5
        Private Const ColPrecio As Integer = 8
        Private Const ColImporte As Integer = 8

        Private Shared Function CrearCodificacion() As Encoding
            Try
                Return Encoding.GetEncoding(850)
            Catch ex As Exception
                Return Encoding.ASCII
            End Try
        End Function

        ''' <summary>The ticket as built so far (text lines and printer commands).</summary>
        Public ReadOnly Property Contenido As Byte()
            Get
                Return salida.ToArray()
            End Get
        End Property

        Private Sub Linea(ByVal texto As String)
            Dim b As Byte() = Codificacion.GetBytes(texto & vbLf)
            salida.Write(b, 0, b.Length)
        End Sub

        Private Sub Comando(ByVal ParamArray bytes As Byte())
            salida.Write(bytes, 0, bytes.Length)
        End Sub

        Private Function Trozos(ByVal texto As String) As List(Of String)
            Dim lista As New List(Of String)
            texto = If(texto, "")
            Do
                lista.Add(texto.Substring(0, Math.Min(MaxCaracteres, texto.Length)))
                texto = texto.Substring(Math.Min(MaxCaracteres, texto.Length))
            Loop While texto.Length > 0
            Return lista
        End Function

        ''' <summary>Left-aligned text; longer text continues on the next lines.</summary>
        Public Sub TextoIzquierda(ByVal texto As String)
            If texto IsNot Nothing AndAlso texto.Length > MaxCaracteres Then texto = texto.TrimEnd()
            For Each t As String In Trozos(texto)
                Linea(t)
            Next
        End Sub

        ''' <summary>Centred text; longer text is cut into centred lines.</summary>
        Public Sub TextoCentro(ByVal texto As String)
            For Each t As String In Trozos(If(texto, "").Trim())
                Linea(Space((MaxCaracteres - t.Length) \ 2) & t)
            Next
        End Sub

        ''' <summary>Izquierda at the left edge and Derecha at the right edge of one line.</summary>
        Public Sub TextoExtremos(ByVal Izquierda As String, ByVal Derecha As String)
            Izquierda = If(Izquierda, "")
            Derecha = If(Derecha, "")
            If Derecha.Length > MaxCaracteres Then Derecha = Derecha.Substring(0, MaxCaracteres)
            Dim libre As Integer = MaxCaracteres - Derecha.Length
            If Izquierda.Length >= libre Then Izquierda = Izquierda.Substring(0, Math.Max(0, libre - 1))
            Linea(Izquierda & Space(libre - Izquierda.Length) & Derecha)
        End Sub

        Public Sub LineasIgual()
            Linea(New String("="c, MaxCaracteres))
        End Sub

        Public Sub LineasGuion()
            Linea(New String("-"c, MaxCaracteres))
        End Sub

        ''' <summary>A rule over the amount column, under the detail and above the totals.</summary>
        Public Sub LineasTotales()
            Linea(Space(MaxCaracteres - ColImporte) & New String("-"c, ColImporte))
        End Sub

        Public Sub AgregarEspacioEnBlanco()
            Linea("")
        End Sub

        ''' <summary>Heading of the sale detail columns.</summary>
        Public Sub EncabezadoVenta()
            Linea("Descripcion".PadRight(ColArticulo) & " " & "Cant.".PadLeft(ColCantidad) & " " & "P.Unit.".PadLeft(ColPrecio) & " " & "Total".PadLeft(ColImporte))
        End Sub

        ''' <summary>
        ''' One detail item: the description's first 16 characters with quantity, unit price and
        ''' amount; the rest of a longer description follows on the next lines.
        ''' </summary>
        Public Sub AgregaArticulo(ByVal Articulo As String, ByVal Cantidad As Object, ByVal Precio As Object, ByVal Importe As Object)
            Articulo = If(Articulo, "")
            Dim primera As String = Articulo.Substring(0, Math.Min(ColArticulo, Articulo.Length))
            Linea(primera.PadRight(ColArticulo) & " " & Numero(Cantidad).PadLeft(ColCantidad) & " " & Numero(Precio).PadLeft(ColPrecio) & " " & Numero(Importe).PadLeft(ColImporte))
            If Articulo.Length > ColArticulo Then TextoIzquierda(Articulo.Substring(ColArticulo).Trim())
        End Sub

        ''' <summary>A total line: the label as given and the amount right-aligned.</summary>
        Public Sub AgregaTotales(ByVal Texto As String, ByVal Total As Object)
            TextoExtremos(Texto, Numero(Total))
        End Sub

        ''' <summary>Numbers as #,##0.00; text (already formatted by the caller) as it is.</summary>
        Private Shared Function Numero(ByVal valor As Object) As String
            If valor Is Nothing OrElse IsDBNull(valor) Then Return ""
            If TypeOf valor Is String Then Return CStr(valor)
            Return Format(CDec(valor), "#,##0.00")
        End Function

        ''' <summary>Pulse to open the cash drawer (ESC p 0).</summary>
        Public Sub AbreCajon()
            Comando(27, 112, 0, 25, 250)
        End Sub

        ''' <summary>
        ''' Ends the ticket with Codigo as a CODE128 barcode (its text printed under it), feeds and
        ''' cuts the paper, and sends the ticket to the printer. The second argument (a connection
        ''' or text the caller passes along) is not needed to print. Returns where it was sent.
        ''' </summary>
        Public Function PrintCodigoBarra(ByVal Codigo As String, Optional ByVal Conexion As String = "") As String
            Dim datos As Byte() = Codificacion.GetBytes("{B" & If(Codigo, ""))
            Comando(27, 97, 1)                               ' centre
            Comando(29, 104, 80, 29, 119, 2, 29, 72, 2)      ' height 80, width 2, text below
            Comando(29, 107, 73, CByte(datos.Length))        ' CODE128
            Comando(datos)
            Comando(27, 97, 0)
            Comando(27, 100, 8)                              ' feed 8 lines
            Comando(29, 86, 1)                               ' cut
            Return Enviar()
        End Function

        ''' <summary>
        ''' Writes the ticket to the device of setting puerto_impresion_pos when it exists, else to a
        ''' new file ticket_*.prn in the folder of setting ruta_impresion_pos.
        ''' </summary>
        Public Function Enviar() As String
            Dim destino As String = ConfigurationManager.AppSettings("puerto_impresion_pos")
            If String.IsNullOrEmpty(destino) OrElse Not File.Exists(destino) Then
                Dim carpeta As String = ConfigurationManager.AppSettings("ruta_impresion_pos")
                If String.IsNullOrEmpty(carpeta) Then carpeta = Path.GetTempPath()
                Directory.CreateDirectory(carpeta)
                destino = Path.Combine(carpeta, "ticket_" & Now.ToString("yyyyMMddHHmmssfff") & "_" & Guid.NewGuid().ToString("N").Substring(0, 6) & ".prn")
            End If
            Using f As New FileStream(destino, FileMode.Append, FileAccess.Write)
                salida.WriteTo(f)
            End Using
            salida.SetLength(0)
            Return destino
        End Function

    End Class

End Namespace
