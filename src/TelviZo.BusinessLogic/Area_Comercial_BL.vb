''' <summary>Commercial areas within a zone (area_comercial, alias a; b is its zone).</summary>
Public Class Area_Comercial_BL

    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        ' Rows with codigo_estado 05 are left out; id and name are returned twice, in lower and
        ' upper case, sorted by zone then area.
        Return Datos.Tabla("SELECT a.idarea, a.area, a.idarea AS ""IDAREA"", a.area AS ""AREA"", b.idzona, b.zona, b.zona AS ""ZONA"" FROM area_comercial a " &
                           "JOIN zona_comercial b ON b.idzona = a.idzona WHERE a.codigo_estado <> '05'" & Datos.Filtro(Filtro) & " ORDER BY b.zona, a.area")
    End Function

    ''' <summary>Adds an area to the zone; returns its id.</summary>
    Public Shared Function Nuevo(ByVal IdZona As Object, ByVal Area As String) As Integer
        ' New areas start with codigo_estado 01; a Nothing zone becomes 0 and text goes through
        ' Val, so "7abc" binds 7.
        Return Datos.Insertar("INSERT INTO area_comercial (idzona, area, codigo_estado) VALUES (@z, @a, '01')", "@z", CInt(Val(If(IdZona, 0))), "@a", Area)
    End Function

    Public Shared Function Actualiza(ByVal IdArea As Object, ByVal IdZona As Object, ByVal Area As String) As Boolean
        ' Nothing ids become 0 here too, exactly as in Nuevo.
        Return Datos.Ejecutar("UPDATE area_comercial SET idzona = @z, area = @a WHERE idarea = @id", "@id", CInt(Val(If(IdArea, 0))), "@z", CInt(Val(If(IdZona, 0))), "@a", Area) > 0
    End Function

End Class
