''' <summary>Maximum and minimum stock of a product in a store (parametro_maximo): what replenishment orders up to.</summary>
Public Class ParametroMaximo_BL

    ''' <summary>Parameters with store and product data; Filtro is given SQL over alias a.</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        ' The inner join to reposicion_local leaves out parameters whose store is not there. The
        ' product, brand, category, line, season and collection joins are LEFT, so their columns
        ' are null when missing. familia_linea is matched on category and line together. Filtro
        ' goes through Datos.Filtro and is added after WHERE 1 = 1. It may refer to the aliases of
        ' this query: a, l, p and so on.
        Return Datos.Tabla("SELECT a.idlocal, l.codigo AS codtienda, l.local AS descripcionlocal, mt.marca AS marcatienda, a.codigo_producto, p.producto AS descripcionsku, " &
            "p.codigo_padre AS ""Codigo_Padre"", p.producto_padre AS ""Descripcion_Padre"", ms.marca AS marcasku, c.categoria, li.linea, t.temporada AS temporadasku, " &
            "co.coleccion AS coleccionsku, a.parametro_maximo, a.parametro_minimo, a.usuario_creacion, a.fecha_creacion FROM parametro_maximo a " &
            "JOIN reposicion_local l ON l.idlocal = a.idlocal LEFT JOIN marca mt ON mt.codigo_marca = l.codigo_marca LEFT JOIN producto p ON p.codigo_producto = a.codigo_producto " &
            "LEFT JOIN marca ms ON ms.codigo_marca = p.codigo_marca LEFT JOIN familia_categoria c ON c.idcategoria = p.codigo_categoria " &
            "LEFT JOIN familia_linea li ON li.idcategoria = p.codigo_categoria AND li.idlinea = p.codigo_linea LEFT JOIN temporada t ON t.codigotemporada = p.codigotemporada " &
            "LEFT JOIN coleccion co ON co.idcoleccion = p.idcoleccion WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY l.local, a.codigo_producto")
    End Function

    Public Shared Function Obtener(ByVal IdLocal As Integer, ByVal Codigo_Producto As String) As ParametroMaximo_BE
        ' The quoted aliases keep the mixed-case names ParametroMaximo and ParametroMinimo. Unlike
        ' other Obtener methods here, no empty entity is substituted, so the caller gets
        ' Datos.Obtener's result as it is.
        Return Datos.Obtener(Of ParametroMaximo_BE)("SELECT idlocal, codigo_producto, parametro_maximo AS ""ParametroMaximo"", parametro_minimo AS ""ParametroMinimo"" FROM parametro_maximo " &
                                                    "WHERE idlocal = @l AND codigo_producto = @p", "@l", IdLocal, "@p", Codigo_Producto)
    End Function

    Public Shared Function Nuevo(ByVal BE As ParametroMaximo_BE) As Boolean
        ' activo is always written as 'S', and usuario_creacion comes from Datos.Usuario through
        ' the extra @u. Returns True when a row was inserted.
        Return Datos.Ejecutar("INSERT INTO parametro_maximo (idlocal, codigo_producto, parametro_maximo, parametro_minimo, activo, usuario_creacion) " &
                              "VALUES (@IdLocal, @Codigo_Producto, @ParametroMaximo, @ParametroMinimo, 'S', @u)", Datos.DeBE(BE, "@u", Datos.Usuario())) > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As ParametroMaximo_BE) As Boolean
        ' The row is found by store and product, and only the maximum and minimum change. Returns
        ' False when that pair has no row.
        Return Datos.Ejecutar("UPDATE parametro_maximo SET parametro_maximo = @ParametroMaximo, parametro_minimo = @ParametroMinimo WHERE idlocal = @IdLocal AND codigo_producto = @Codigo_Producto",
                              Datos.DeBE(BE)) > 0
    End Function

    Public Shared Sub Eliminar(ByVal IdLocal As Object, ByVal Codigo_Producto As Object)
        ' CInt of Nothing gives 0, while text that is not a number throws. The count of deleted
        ' rows is ignored.
        Datos.Ejecutar("DELETE FROM parametro_maximo WHERE idlocal = @l AND codigo_producto = @p", "@l", CInt(IdLocal), "@p", CStr(Codigo_Producto))
    End Sub

End Class
