Imports System.Text.RegularExpressions

''' <summary>The generic finder (UC_Buscador_Nuevo): each kind of search (General.eBusqueda_Nuevo) is a row of table
''' busqueda_nuevo with its query (a SELECT; Filtro is given SQL over its columns as alias a, or b, p ...), value and display columns.</summary>
Public Class Busqueda_Nuevo_BL

    Public Shared Function Obtener(ByVal TipoBusqueda As Integer) As Busqueda_Nuevo_BE
        Return If(Datos.Obtener(Of Busqueda_Nuevo_BE)("SELECT valuemember, displaymember, nombreformulario FROM busqueda_nuevo WHERE idbusqueda = @id", "@id", TipoBusqueda),
                  New Busqueda_Nuevo_BE)
    End Function

    ''' <summary>The rows of the search's query whose value or display column contains Cadena (all when empty) and that meet
    ''' Filtro (given SQL over a); Flag_Masivo brings every row, otherwise the first 500. A finder with no kind set (0) finds nothing.</summary>
    Public Shared Function Listar(ByVal Cadena As String, ByVal Filtro As String, ByVal TipoBusqueda As Integer, ByVal Flag_Sede_Central As Boolean, ByVal Flag_Masivo As Boolean) As DataTable
        If TipoBusqueda = 0 Then Return New DataTable
        Dim r = Datos.Tabla("SELECT consulta, valuemember, displaymember FROM busqueda_nuevo WHERE idbusqueda = @id", "@id", TipoBusqueda)
        If r.Rows.Count = 0 Then Throw New ArgumentException("Búsqueda no definida: " & TipoBusqueda)
        ' Given filters also name the query's columns under other aliases (b., p., D.): they are the columns of a.
        Filtro = Regex.Replace(If(Filtro, ""), "'[^']*'|(?<![\w.])([A-Za-z_]\w*)\.(?=[A-Za-z_])",
                               Function(m) If(m.Groups(1).Success AndAlso m.Groups(1).Value.ToLower() <> "dbo", "a.", m.Value))
        Dim sql = "SELECT * FROM (" & CStr(r.Rows(0)("consulta")) & ") a WHERE 1 = 1" & Datos.Filtro(Filtro)
        Dim texto = If(Cadena, "").Trim()
        If texto <> "" Then
            ' A person is found by the document number too (busqueda_persona.numero_identidad: DNI, RUC).
            sql &= " AND (UPPER(CAST(a." & CStr(r.Rows(0)("displaymember")) & " AS varchar(250))) LIKE @t OR CAST(a." & CStr(r.Rows(0)("valuemember")) & " AS varchar(250)) LIKE @t" &
                If(CStr(r.Rows(0)("consulta")).Contains("busqueda_persona"), " OR a.numero_identidad LIKE @t)", ")")
        End If
        sql &= " ORDER BY 2"
        If Not Flag_Masivo Then sql &= " LIMIT 500"
        Return Datos.Tabla(sql, "@t", "%" & texto.ToUpper() & "%")
    End Function

End Class
