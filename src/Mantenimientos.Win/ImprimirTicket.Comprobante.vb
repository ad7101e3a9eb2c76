' SPM.ImprimirTicket, electronic receipt part: the summary value (the DigestValue of the signed XML)
' and the QR image printed on an electronic ticket. Both read the signed XML that SPM.GenerarXML left
' in the folder of the setting XML (named <RUC>-<type>-<series>-<number>.XML). A sale that has none yet
' gets it as SPM makes it: the sale is written as SPM's invoice text (folder of the setting TXT), read by
' SPM's loader (Helper) and turned into the signed UBL XML by GenerarXML.fnXmL (FirmarXML signs it with
' the company's certificate, settings Certificados and ClaveCertificado).
Imports System.Configuration
Imports System.IO
Imports System.Text.RegularExpressions

Namespace Global.SPM

    Partial Public Class ImprimirTicket

        ''' <summary>The DigestValue of the signed XML of the sale document Idtransaccion ("" if there is none).</summary>
        Public Function getValorResumen(ByVal Idtransaccion As Object, Optional ByVal Conexion As String = "") As String
            Dim cab = TelviZo.BusinessLogic.Documento_Transaccion_BL.Obtener_Cabecera(Idtransaccion)
            Dim xml As String = XmlFirmado(Idtransaccion, LetrasSerie(cab), CInt(cab.Numero_Serie), CLng(cab.Numero_Documento))
            If xml Is Nothing Then Return ""
            Dim doc As New System.Xml.XmlDocument()
            doc.Load(xml)
            Dim nodos = doc.GetElementsByTagName("DigestValue", "http://www.w3.org/2000/09/xmldsig#")
            Return If(nodos.Count > 0, nodos(0).InnerText, "")
        End Function

        ''' <summary>
        ''' Writes to Ruta the QR image of the document whose number names the file (e.g.
        ''' ...\F001-0000045.bmp or, with the document's abbreviation, FVE001-0000045.bmp), built by SPM.GenerarXML.fnHash
        ''' from its signed XML, whose number takes the letters of the document's series.
        ''' </summary>
        Public Sub getSetImage(ByVal Idtransaccion As Object, ByVal Ruta As String, Optional ByVal Conexion As String = "")
            Dim m As Match = Regex.Match(Path.GetFileNameWithoutExtension(Ruta.Replace("\", "/")), "^([A-Za-z]*)(\d+)-(\d+)$")
            If Not m.Success Then Throw New ArgumentException("La ruta no nombra un comprobante: " & Ruta)
            Dim xml As String = XmlFirmado(Idtransaccion, LetrasSerie(TelviZo.BusinessLogic.Documento_Transaccion_BL.Obtener_Cabecera_Light(Idtransaccion)), CInt(m.Groups(2).Value), CLng(m.Groups(3).Value))
            If xml Is Nothing Then Throw New FileNotFoundException("No existe el XML firmado del comprobante " & m.Value)
            Using imagen As System.Drawing.Image = New GenerarXML().fnHash(xml, Path.GetFileName(xml))
                ' Saved through a stream, so the path's backslashes are read as the program's other file calls read them.
                If Not File.Exists(Ruta) Then
                    Using archivo As FileStream = File.Create(Ruta)
                        imagen.Save(archivo, System.Drawing.Imaging.ImageFormat.Bmp)
                    End Using
                End If
            End Using
        End Sub

        ''' <summary>The letters of the document's series (documento_serie.serie: F001 gives "F", FC01 "FC"; "" when it has none).</summary>
        Private Shared Function LetrasSerie(ByVal cab As TelviZo.BusinessEntities.Documento_Transaccion_BE) As String
            Dim series As DataTable = TelviZo.BusinessLogic.Documento_Serie_BL.Lista_CB(cab.Codigo_Documento, "a.numero_serie = " & CInt(cab.Numero_Serie), 0)
            Return If(series.Rows.Count = 0, "", Regex.Match(If(series.Rows(0)("serie").ToString(), ""), "^[A-Za-z]*").Value)
        End Function

        ''' <summary>The series as SUNAT writes it: four characters, the letters and the number (F001, FC01).</summary>
        Private Shared Function SerieSunat(ByVal Prefijo As String, ByVal Serie As Integer) As String
            Return Prefijo & Right(Format(Serie, "000"), Math.Max(4 - Prefijo.Length, 1))
        End Function

        ''' <summary>The sale's signed XML: the one in the XML folder, else the one SPM makes now from the sale (Nothing when it can't).</summary>
        Private Shared Function XmlFirmado(ByVal Idtransaccion As Object, ByVal Prefijo As String, ByVal Serie As Integer, ByVal Numero As Long) As String
            Dim xml As String = BuscarXml(Prefijo, Serie, Numero)
            If xml IsNot Nothing Then Return xml
            Dim ds As DataSet = CargarComprobante(Idtransaccion, Prefijo, Serie, Numero)
            If ds Is Nothing OrElse Not New GenerarXML().fnXmL(CStr(ds.Tables(0).Rows(0)("vcNomArchivo")), ds) Then Return Nothing
            Return BuscarXml(Prefijo, Serie, Numero)
        End Function

        ''' <summary>
        ''' Writes the sale as SPM's invoice text (one line per item, fields split by |: the header in the
        ''' first 28 positions and from 45 on, the item from 28 to 44 and 47 to 54) and loads it with SPM's
        ''' Helper; then adds the columns the text does not carry. Nothing when the sale does not exist.
        ''' </summary>
        Private Shared Function CargarComprobante(ByVal Idtransaccion As Object, ByVal Prefijo As String, ByVal Serie As Integer, ByVal Numero As Long) As DataSet
            Dim cab = TelviZo.BusinessLogic.Documento_Transaccion_BL.Obtener_Cabecera(Idtransaccion)
            If cab.IdTransaccion = 0 Then Return Nothing
            Dim doc = TelviZo.BusinessLogic.Documento_BL.Obtener(cab.Codigo_Documento)
            Dim tipo As String = If(doc IsNot Nothing AndAlso Not String.IsNullOrEmpty(doc.Codigo_Tributario), doc.Codigo_Tributario, Right(cab.Codigo_Documento, 2))
            If Prefijo = "" Then Prefijo = If(tipo = "01", "F", "B")
            Dim ruc As String = ConfigurationManager.AppSettings("ruc_empresa")
            Dim numeroSunat As String = SerieSunat(Prefijo, Serie) & "-" & Numero
            Dim nombre As String = ruc & "-" & tipo & "-" & numeroSunat
            Dim identidad As String = If(cab.Identidad, "")
            Dim tipoIdentidad As String = If(String.IsNullOrEmpty(cab.Tipo_Identidad_Sunat), If(identidad.Length = 11, "6", If(identidad.Length = 8, "1", "0")), cab.Tipo_Identidad_Sunat)
            Dim n = Function(v As Object) Format(CDec(If(IsDBNull(v) OrElse v Is Nothing, 0, v)), "0.00")
            Dim texto As New System.Text.StringBuilder()
            Dim i As Integer = 0
            ' The header's discount (points, vouchers, the total's discount; the lines are stored before it) is carried by the lines, each its
            ' share of their total, the last one the rest, in amount and tax: the generator writes no header allowance, so the lines add up to the header.
            Dim bruto As Decimal = cab.Detalles.Sum(Function(x) x.Importe_Total)
            Dim resto As Decimal = If(cab.Importe_Descuento = 0 OrElse bruto = 0, 0, bruto - cab.Importe_Total)
            Dim restoIgv As Decimal = If(resto = 0, 0, cab.Detalles.Sum(Function(x) x.Importe_Impuesto) - cab.Importe_IGV)
            Dim descuento As Decimal = resto, descuentoIgv As Decimal = restoIgv
            For Each d In cab.Detalles
                i += 1
                Dim f(58) As String
                For k = 0 To 58 : f(k) = "" : Next
                ' Every line starts with its mark: the loader skips a later line whose first field is blank.
                f(0) = "G"
                If i = 1 Then
                    f(1) = "1" : f(4) = ConfigurationManager.AppSettings("razon_social_pos") : f(5) = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                    f(6) = ruc : f(7) = tipo : f(8) = numeroSunat : f(10) = identidad : f(11) = tipoIdentidad : f(12) = cab.Nombre
                    f(14) = "1001" : f(15) = n(cab.Importe_Total - cab.Importe_IGV - cab.Importe_Inafecto) : f(16) = "1002" : f(17) = n(cab.Importe_Inafecto)
                    f(19) = "0" : f(21) = "0" : f(22) = n(cab.Importe_Total) : f(25) = "PEN" : f(26) = "2.1" : f(27) = "2.0"
                    f(45) = If(cab.Direccion_Entrega, "") : f(56) = n(cab.Importe_Descuento) : f(58) = "0"
                    If (tipo = "07" OrElse tipo = "08") AndAlso cab.IdTransaccion_Origen > 0 Then
                        ' A note names the document it modifies (its SUNAT number and type) and, as the POS note returns lines, the kind 07.
                        Dim refe = TelviZo.BusinessLogic.Documento_Transaccion_BL.Obtener_Cabecera_Light(cab.IdTransaccion_Origen)
                        Dim refDoc = TelviZo.BusinessLogic.Documento_BL.Obtener(refe.Codigo_Documento)
                        f(24) = If(refDoc IsNot Nothing AndAlso Not String.IsNullOrEmpty(refDoc.Codigo_Tributario), refDoc.Codigo_Tributario, Right(refe.Codigo_Documento, 2))
                        Dim refPrefijo As String = LetrasSerie(refe)
                        f(23) = SerieSunat(If(refPrefijo = "", If(f(24) = "01", "F", "B"), refPrefijo), refe.Numero_Serie) & "-" & refe.Numero_Documento
                        f(9) = "07" : f(13) = "DEVOLUCION POR ITEM"
                    End If
                End If
                Dim cantidad As Decimal = If(d.Cantidad = 0, 1, d.Cantidad)
                Dim parte As Decimal = If(i = cab.Detalles.Count, resto, Math.Round(descuento * d.Importe_Total / If(bruto = 0, 1, bruto), 2))
                Dim parteIgv As Decimal = If(i = cab.Detalles.Count, restoIgv, Math.Round(descuentoIgv * d.Importe_Total / If(bruto = 0, 1, bruto), 2))
                resto -= parte : restoIgv -= parteIgv
                Dim total As Decimal = d.Importe_Total - parte, igv As Decimal = d.Importe_Impuesto - parteIgv
                f(28) = CStr(i) : f(29) = d.Codigo_Producto : f(30) = If(String.IsNullOrEmpty(d.Producto), d.Codigo_Producto, d.Producto) : f(31) = Format(d.Cantidad, "0.##")
                f(32) = If(String.IsNullOrEmpty(d.Codigo_UniMed_SUNAT), "NIU", d.Codigo_UniMed_SUNAT) : f(33) = n((total - igv) / cantidad)
                f(34) = n(total - igv) : f(35) = "01" : f(36) = n(total) : f(37) = n(igv) : f(38) = "0"
                f(39) = "10" : f(40) = "1000" : f(41) = "IGV" : f(42) = "VAT" : f(44) = n(d.Descuento + parte) : f(50) = "0" : f(54) = "0"
                texto.AppendLine(String.Join("|", f).Replace(vbCr, " ").Replace(vbLf, " "))
            Next
            If i = 0 Then Return Nothing
            Dim carpeta As String = ConfigurationManager.AppSettings("TXT")
            Directory.CreateDirectory(carpeta)
            Dim archivo As String = Path.Combine(carpeta, nombre & ".txt")
            File.WriteAllText(archivo, texto.ToString(), System.Text.Encoding.GetEncoding("iso-8859-1"))
            Dim helper As New Helper()
            Dim ds As DataSet = helper.DefineDatasetSUNAT()
            helper.CargaLaFacturaTxtAlDataSet(archivo, ds)
            If ds.Tables(0).Rows.Count = 0 Then Return Nothing
            Dim g As DataRow = ds.Tables(0).Rows(0)
            g("vcNomArchivo") = nombre
            g("Porc_Impuesto") = Format(If(cab.Porc_Impuesto = 0, Val(ConfigurationManager.AppSettings("IGV")), cab.Porc_Impuesto), "0.00")
            g("vcIGV") = n(cab.Importe_IGV) : g("IMPORTE_ICBPER") = n(cab.IMPORTE_ICBPER)
            g("FlagTransferenciaGratuita") = "N" : g("formaPagoDias") = "001"
            g("MontoLetra") = New NumLetra().Convertir(n(cab.Importe_Total), True, "SOLES")
            For Each r As DataRow In ds.Tables(1).Rows
                r("flag_inafecto") = "N" : r("FlagTransferenciaGratuitaD") = "N"
            Next
            Return ds
        End Function

        ''' <summary>The newest XML in the XML folder named ...-[Prefijo]Serie-Numero.xml (zeros ignored).</summary>
        Private Shared Function BuscarXml(ByVal Prefijo As String, ByVal Serie As Integer, ByVal Numero As Long) As String
            Dim carpeta As String = ConfigurationManager.AppSettings("XML")
            If String.IsNullOrEmpty(carpeta) OrElse Not Directory.Exists(carpeta) Then Return Nothing
            Dim patron As New Regex("-" & If(Prefijo = "", "[A-Za-z]*", Regex.Escape(Prefijo)) & "0*" & Serie & "-0*" & Numero & "\.xml$", RegexOptions.IgnoreCase)
            Return Directory.GetFiles(carpeta).Where(Function(f) patron.IsMatch(f)).OrderByDescending(Function(f) File.GetLastWriteTime(f)).FirstOrDefault()
        End Function

    End Class

End Namespace
