Imports System.IO
Imports System.IO.Compression
Imports System.Xml.Linq

''' <summary>Reads the spreadsheets that the import screens load (Excel 2007+ .xlsx: a zip of XML parts) into a DataTable:
''' the first sheet, the first row as column names, every cell as text; the old binary .xls format (the import dialogs' type) through ExcelDataReader.</summary>
Public Class Excel_BL

    Public Shared Function ConsignacionTortevex(ByVal Archivo As Object) As DataTable
        Return Leer(Archivo)
    End Function

    Public Shared Function DetalleProductos(ByVal Archivo As Object) As DataTable
        Return Leer(Archivo)
    End Function

    ' The promotions' import wizard (MotorPromocionesImportar) asks for sheets without titles, columns in its order.
    Public Shared Function MotorPromocionesDNI(ByVal Archivo As Object) As DataTable
        Return Leer(Archivo, "DNI")
    End Function

    Public Shared Function MotorPromocionesProducto(ByVal Archivo As Object) As DataTable
        Return Leer(Archivo, "CODIGO_PRODUCTO", "DESCUENTO", "PRECIO_OFERTA")
    End Function

    Public Shared Function MotorPromocionesProductoCombos(ByVal Archivo As Object) As DataTable
        Return Leer(Archivo, "CODIGO_PRODUCTO1", "CODIGO_PRODUCTO2", "CODIGO_PRODUCTO3", "CODIGO_PRODUCTO4", "PRECIO_OFERTA")
    End Function

    Public Shared Function pedidosTortevex(ByVal Archivo As Object) As DataTable
        Return Leer(Archivo)
    End Function

    Public Shared Function skuClientes(ByVal Archivo As Object) As DataTable
        Return Leer(Archivo)
    End Function

    Private Shared ReadOnly Ns As XNamespace = "http://schemas.openxmlformats.org/spreadsheetml/2006/main"
    Private Shared ReadOnly NsRel As XNamespace = "http://schemas.openxmlformats.org/officeDocument/2006/relationships"

    ''' <summary>Nombres, when given, name the columns of a sheet without titles: its first row is data.</summary>
    Private Shared Function Leer(ByVal Archivo As Object, ByVal ParamArray Nombres As String()) As DataTable
        Dim ruta = CStr(Archivo)
        Dim dt As New DataTable
        For Each n In Nombres
            dt.Columns.Add(n, GetType(String))
        Next
        If Path.GetExtension(ruta).ToLower() = ".xls" Then
            Using s = File.OpenRead(ruta), rd = ExcelDataReader.ExcelReaderFactory.CreateBinaryReader(s)
                While rd.Read()
                    If dt.Columns.Count = 0 Then
                        For i = 0 To rd.FieldCount - 1
                            Titulo(dt, If(rd.GetValue(i), "").ToString(), i)
                        Next
                    Else
                        Dim r = dt.NewRow()
                        For i = 0 To Math.Min(rd.FieldCount, dt.Columns.Count) - 1
                            If rd.GetValue(i) IsNot Nothing Then r(i) = rd.GetValue(i).ToString()
                        Next
                        dt.Rows.Add(r)
                    End If
                End While
            End Using
            Return dt
        End If
        Using zip = ZipFile.OpenRead(ruta)
            Dim compartidas As New List(Of String)
            Dim ss = zip.GetEntry("xl/sharedStrings.xml")
            If ss IsNot Nothing Then
                For Each si In Cargar(ss).Root.Elements(Ns + "si")
                    compartidas.Add(String.Concat(si.Descendants(Ns + "t").Select(Function(t) t.Value)))
                Next
            End If
            ' The first sheet of the workbook, through its relationship.
            Dim hoja = Cargar(zip.GetEntry("xl/workbook.xml")).Root.Element(Ns + "sheets").Elements(Ns + "sheet").First()
            Dim id = hoja.Attribute(NsRel + "id").Value
            Dim destino = Cargar(zip.GetEntry("xl/_rels/workbook.xml.rels")).Root.Elements().First(Function(r) r.Attribute("Id").Value = id).Attribute("Target").Value
            Dim parte = If(destino.StartsWith("/"), destino.Substring(1), "xl/" & destino)
            Dim primera = Nombres.Length = 0
            For Each fila In Cargar(zip.GetEntry(parte)).Descendants(Ns + "row")
                Dim valores As New Dictionary(Of Integer, String)
                Dim n = -1
                For Each c In fila.Elements(Ns + "c")
                    Dim v = c.Element(Ns + "v")
                    Dim texto As String
                    Select Case CStr(c.Attribute("t"))
                        Case "s" : texto = compartidas(CInt(v.Value))
                        Case "inlineStr" : texto = String.Concat(c.Descendants(Ns + "t").Select(Function(t) t.Value))
                        Case Else : texto = If(v Is Nothing, Nothing, v.Value)
                    End Select
                    ' A cell may leave out its reference (r): it then follows the one before it.
                    n = If(c.Attribute("r") Is Nothing, n + 1, Columna(CStr(c.Attribute("r"))))
                    valores(n) = texto
                Next
                If valores.Count = 0 Then Continue For
                If primera Then
                    For i = 0 To valores.Keys.Max()
                        Titulo(dt, If(valores.ContainsKey(i), valores(i), ""), i)
                    Next
                    primera = False
                Else
                    Dim r = dt.NewRow()
                    For Each kv In valores
                        If kv.Key < dt.Columns.Count Then r(kv.Key) = If(kv.Value, CObj(DBNull.Value))
                    Next
                    dt.Rows.Add(r)
                End If
            Next
        End Using
        Return dt
    End Function

    ''' <summary>The column of the first row's cell i: its text, or F and its number when blank; a repeated name gets _ and its number.</summary>
    Private Shared Sub Titulo(ByVal dt As DataTable, ByVal Texto As String, ByVal i As Integer)
        Dim nombre = If(String.IsNullOrEmpty(Texto), "F" & (i + 1), Texto)
        dt.Columns.Add(If(dt.Columns.Contains(nombre), nombre & "_" & (i + 1), nombre), GetType(String))
    End Sub

    Private Shared Function Cargar(ByVal e As ZipArchiveEntry) As XDocument
        Using s = e.Open()
            Return XDocument.Load(s)
        End Using
    End Function

    ''' <summary>Zero-based column of a cell reference (A1 -> 0, AB7 -> 27).</summary>
    Private Shared Function Columna(ByVal Referencia As String) As Integer
        Dim n = 0
        For Each ch In Referencia
            If Not Char.IsLetter(ch) Then Exit For
            n = n * 26 + (AscW(Char.ToUpper(ch)) - 64)
        Next
        Return n - 1
    End Function

End Class
