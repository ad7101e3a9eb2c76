''' <summary>Size curves (reposicion_plantilla_curvas): units of each size a brand's line is replenished with.</summary>
Public Class ReposicionesPlantillaCurvas_BL

    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        ' The line name comes from a DISTINCT ON (idlinea) subquery that keeps one familia_linea
        ' row per idlinea, so a line id listed under several categories does not repeat a curve.
        ' Filtro works on alias a's output names, such as marca or talla.
        Return Datos.Tabla("SELECT * FROM (SELECT a.idcurva, a.idmarca, m.marca, a.idlinea, li.linea, a.idtalla, t.item AS talla, a.cantidad FROM reposicion_plantilla_curvas a " &
                           "LEFT JOIN marca m ON m.codigo_marca = a.idmarca LEFT JOIN (SELECT DISTINCT ON (idlinea) idlinea, linea FROM familia_linea ORDER BY idlinea) li ON li.idlinea = a.idlinea " &
                           "LEFT JOIN caracteristica_item t ON t.iditem = a.idtalla) a WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.marca, a.linea, a.talla")
    End Function

    Public Shared Function Obtener(ByVal IdCurva As Integer) As ReposicionesPlantillaCurvas_BE
        ' An id with no row yields an empty ReposicionesPlantillaCurvas_BE rather than Nothing.
        Return If(Datos.Obtener(Of ReposicionesPlantillaCurvas_BE)("SELECT * FROM reposicion_plantilla_curvas WHERE idcurva = @id", "@id", IdCurva), New ReposicionesPlantillaCurvas_BE)
    End Function

    Public Shared Function Nuevo(ByVal BE As ReposicionesPlantillaCurvas_BE) As Boolean
        ' The new id is written back to BE.IdCurva, and success means it is above zero.
        BE.IdCurva = Datos.Insertar("INSERT INTO reposicion_plantilla_curvas (idmarca, idlinea, idtalla, cantidad) VALUES (@IdMarca, @IdLinea, @IdTalla, @Cantidad)", Datos.DeBE(BE))
        Return BE.IdCurva > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As ReposicionesPlantillaCurvas_BE) As Boolean
        Return Datos.Ejecutar("UPDATE reposicion_plantilla_curvas SET idmarca = @IdMarca, idlinea = @IdLinea, idtalla = @IdTalla, cantidad = @Cantidad WHERE idcurva = @IdCurva", Datos.DeBE(BE)) > 0
    End Function

End Class
