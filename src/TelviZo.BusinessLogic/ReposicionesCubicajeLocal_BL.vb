''' <summary>Capacity of each store by brand and line (reposicion_cubicaje_local): how many units fit.</summary>
Public Class ReposicionesCubicajeLocal_BL

    ''' <summary>
    ''' DISTINCT ON keeps one familia_linea row per idlinea, because an idlinea can repeat under
    ''' several categories, and this stops the join from duplicating capacity rows. The derived
    ''' table lets Filtro and ORDER BY use joined names such as a.local and a.marca.
    ''' </summary>
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT * FROM (SELECT a.idlocal_cubicaje, a.idlocal, l.local, a.idmarca, m.marca, a.idlinea, li.linea, a.cantidad FROM reposicion_cubicaje_local a " &
                           "LEFT JOIN reposicion_local l ON l.idlocal = a.idlocal LEFT JOIN marca m ON m.codigo_marca = a.idmarca " &
                           "LEFT JOIN (SELECT DISTINCT ON (idlinea) idlinea, linea FROM familia_linea ORDER BY idlinea) li ON li.idlinea = a.idlinea) a WHERE 1 = 1" &
                           Datos.Filtro(Filtro) & " ORDER BY a.local, a.marca, a.linea")
    End Function

    ''' <summary>
    ''' Returns Datos.Obtener's result directly, without an empty-entity fallback.
    ''' </summary>
    Public Shared Function Obtener(ByVal IdLocal_Cubicaje As Integer) As ReposicionesCubicajeLocal_BE
        Return Datos.Obtener(Of ReposicionesCubicajeLocal_BE)("SELECT * FROM reposicion_cubicaje_local WHERE idlocal_cubicaje = @id", "@id", IdLocal_Cubicaje)
    End Function

    ''' <summary>
    ''' The generated id is stored in BE.IdLocal_Cubicaje, and success means it came back positive.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As ReposicionesCubicajeLocal_BE) As Boolean
        BE.IdLocal_Cubicaje = Datos.Insertar("INSERT INTO reposicion_cubicaje_local (idlocal, idmarca, idlinea, cantidad) VALUES (@IdLocal, @IdMarca, @IdLinea, @Cantidad)", Datos.DeBE(BE))
        Return BE.IdLocal_Cubicaje > 0
    End Function

    ''' <summary>
    ''' Returns True only when a row with BE.IdLocal_Cubicaje was updated.
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As ReposicionesCubicajeLocal_BE) As Boolean
        Return Datos.Ejecutar("UPDATE reposicion_cubicaje_local SET idlocal = @IdLocal, idmarca = @IdMarca, idlinea = @IdLinea, cantidad = @Cantidad WHERE idlocal_cubicaje = @IdLocal_Cubicaje",
                              Datos.DeBE(BE)) > 0
    End Function

End Class
