' SPM.ImprimirTicket, electronic receipt part: the summary value (the DigestValue of the signed XML)
' and the QR image printed on an electronic ticket. Both read the signed XML that SPM.GenerarXML left
' in the folder of the setting XML (named ...-<series>-<number>.XML).
Imports System.Configuration
Imports System.IO
Imports System.Text.RegularExpressions

Namespace Global.SPM

    Partial Public Class ImprimirTicket

        ''' <summary>The DigestValue of the signed XML of the sale document Idtransaccion ("" if there is none).</summary>
        Public Function getValorResumen(ByVal Idtransaccion As Object, Optional ByVal Conexion As String = "") As String
            Dim cab = TelviZo.BusinessLogic.Documento_Transaccion_BL.Obtener_Cabecera(Idtransaccion)
            Dim xml As String = BuscarXml("", CInt(cab.Numero_Serie), CLng(cab.Numero_Documento))
            If xml Is Nothing Then Return ""
            Dim doc As New System.Xml.XmlDocument()
            doc.Load(xml)
            Dim nodos = doc.GetElementsByTagName("DigestValue", "http://www.w3.org/2000/09/xmldsig#")
            Return If(nodos.Count > 0, nodos(0).InnerText, "")
        End Function

        ''' <summary>
        ''' Writes to Ruta the QR image of the document whose number names the file (e.g.
        ''' ...\F001-0000045.bmp), built by SPM.GenerarXML.fnHash from its signed XML.
        ''' </summary>
        Public Sub getSetImage(ByVal Idtransaccion As Object, ByVal Ruta As String, Optional ByVal Conexion As String = "")
            Dim m As Match = Regex.Match(Path.GetFileNameWithoutExtension(Ruta.Replace("\", "/")), "^([A-Za-z]*)(\d+)-(\d+)$")
            If Not m.Success Then Throw New ArgumentException("La ruta no nombra un comprobante: " & Ruta)
            Dim xml As String = BuscarXml(m.Groups(1).Value, CInt(m.Groups(2).Value), CLng(m.Groups(3).Value))
            If xml Is Nothing Then Throw New FileNotFoundException("No existe el XML firmado del comprobante " & m.Value)
            Using imagen As System.Drawing.Image = New GenerarXML().fnHash(xml, Path.GetFileName(xml))
                If Not File.Exists(Ruta) Then imagen.Save(Ruta, System.Drawing.Imaging.ImageFormat.Bmp)
            End Using
        End Sub

        ''' <summary>The newest XML in the XML folder named ...-[Prefijo]Serie-Numero.xml (zeros ignored).</summary>
        Private Shared Function BuscarXml(ByVal Prefijo As String, ByVal Serie As Integer, ByVal Numero As Long) As String
            Dim carpeta As String = ConfigurationManager.AppSettings("XML")
            If String.IsNullOrEmpty(carpeta) OrElse Not Directory.Exists(carpeta) Then Return Nothing
            Dim patron As New Regex("-" & If(Prefijo = "", "[A-Za-z]*", Regex.Escape(Prefijo)) & "0*" & Serie & "-0*" & Numero & "\.xml$", RegexOptions.IgnoreCase)
            Return Directory.GetFiles(carpeta).Where(Function(f) patron.IsMatch(f)).OrderByDescending(Function(f) File.GetLastWriteTime(f)).FirstOrDefault()
        End Function

    End Class

End Namespace
