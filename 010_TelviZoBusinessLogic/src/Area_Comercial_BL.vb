''' <summary>Commercial areas within a zone (area_comercial, alias a; b is its zone).</summary>
Public Class Area_Comercial_BL

    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.idarea, a.area, a.idarea AS ""IDAREA"", a.area AS ""AREA"", b.idzona, b.zona, b.zona AS ""ZONA"" FROM area_comercial a " &
                           "JOIN zona_comercial b ON b.idzona = a.idzona WHERE a.codigo_estado <> '05'" & Datos.Filtro(Filtro) & " ORDER BY b.zona, a.area")
    End Function

End Class
