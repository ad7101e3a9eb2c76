''' <summary>Commercial modules (routes) within an area of a zone (modulo_comercial, alias a).</summary>
Public Class Modulo_Comercial_BL

    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.idmodulo, a.modulo, a.idzona, a.idarea, z.zona, r.area FROM modulo_comercial a LEFT JOIN zona_comercial z ON z.idzona = a.idzona " &
                           "LEFT JOIN area_comercial r ON r.idarea = a.idarea WHERE a.codigo_estado <> '05'" & Datos.Filtro(Filtro) & " ORDER BY a.modulo")
    End Function

End Class
