''' <summary>Zones of the warehouses and malls (zona: by ubicación of warehouse or by mall).</summary>
Public Class Zonas_BL

    ''' <summary>
    ''' Rows in state 05 are left out. The subquery puts the computed centro_comercial column under
    ''' alias a, so Filtro and the ORDER BY can refer to it like a stored column.
    ''' </summary>
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT * FROM (SELECT a.idzona, a.zona, a.idubicacion_almacen, a.idcentro_comercial, (SELECT c.centro_comercial FROM centro_comercial c " &
                           "WHERE c.idcentro_comercial = a.idcentro_comercial) AS centro_comercial, a.codigo_estado, a.idauditoria FROM zona a) a WHERE a.codigo_estado <> '05'" & Datos.Filtro(Filtro) & " ORDER BY a.zona")
    End Function

    ''' <summary>
    ''' A null or non-numeric id becomes 0 through Val. When Datos.Obtener gives Nothing, an empty
    ''' Zonas_BE is returned instead.
    ''' </summary>
    Public Shared Function Obtener(ByVal IdZona As Object) As Zonas_BE
        Return If(Datos.Obtener(Of Zonas_BE)("SELECT * FROM zona WHERE idzona = @id", "@id", CInt(Val(If(IdZona, 0)))), New Zonas_BE)
    End Function

    ''' <summary>
    ''' Only the name and a new CREACION audit id are stored. The new id is not read back, and the
    ''' result is whether a row was written.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Zonas_BE) As Boolean
        Return Datos.Ejecutar("INSERT INTO zona (zona, idauditoria) VALUES (@Zona, @aud)", Datos.DeBE(BE, "@aud", Datos.Auditar(0, "CREACION"))) > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Zonas_BE) As Boolean
        Return Datos.Ejecutar("UPDATE zona SET zona = @Zona WHERE idzona = @IdZona", Datos.DeBE(BE)) > 0
    End Function

End Class
