''' <summary>Replenishment parameters: the colour and size characteristics replenishment works with (reposicion_parametros),
''' the automatic min/max parameters per store and product (reposicion_parametro_auto) and the weekly order cycle (reposicion_rol_pedido).</summary>
Public Class ReposicionesParametros_BL

    Public Shared Function Obtener(ByVal IdParametro As Integer) As ReposicionesParametros_BE
        Return If(Datos.Obtener(Of ReposicionesParametros_BE)("SELECT * FROM reposicion_parametros WHERE idparametro = @id", "@id", IdParametro), New ReposicionesParametros_BE)
    End Function

    Public Shared Function Nuevo(ByVal BE As ReposicionesParametros_BE) As Boolean
        BE.IdParametro = Datos.Insertar("INSERT INTO reposicion_parametros (idcaracteristica_color, idcaracteristica_talla) VALUES (@IdCaracteristica_Color, @IdCaracteristica_Talla)", Datos.DeBE(BE))
        Return BE.IdParametro > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As ReposicionesParametros_BE) As Boolean
        Return Datos.Ejecutar("UPDATE reposicion_parametros SET idcaracteristica_color = @IdCaracteristica_Color, idcaracteristica_talla = @IdCaracteristica_Talla WHERE idparametro = @IdParametro",
                              Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>Automatic parameters with store and product (idparametro_auto, codigo, local, codigo_producto, producto, metodo, curva_min, curva_max, observaciones).</summary>
    Public Shared Function Listar_Todos_Auto(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT * FROM (SELECT a.idparametro_auto, a.idlocal, a.codigo, l.local, a.codigo_producto, p.producto, a.metodo, a.min AS curva_min, a.max AS curva_max, " &
                           "a.observaciones FROM reposicion_parametro_auto a LEFT JOIN reposicion_local l ON l.idlocal = a.idlocal LEFT JOIN producto p ON p.codigo_producto = a.codigo_producto) a " &
                           "WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.codigo, a.codigo_producto")
    End Function

    ''' <summary>The weeks of the order cycle in order (row n is week n); Filtro is given SQL (e.g. periodo = 2026).</summary>
    Public Shared Function Listar_Parametro_Rol_Pedido(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT idrol_pedido, periodo, semana, fecha, glosa, idlista_blanca, dia_lunes, dia_martes, dia_miercoles, dia_jueves, dia_viernes, dia_sabado, dia_domingo " &
                           "FROM reposicion_rol_pedido WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY periodo, semana")
    End Function

End Class
