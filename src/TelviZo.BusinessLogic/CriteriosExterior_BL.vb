''' <summary>Criteria printed on orders of the exterior (table criterios_exterior): text, default note, printed or not.</summary>
Public Class CriteriosExterior_BL

    ''' <summary>The criteria registered between the dates (none: all) that meet the given filter over the list's columns.</summary>
    Public Function traerTodos(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        ' WHERE 1 = 1 lets each appended piece begin with AND. Datos.Filtro adds " AND (...)" or
        ' nothing. The filter runs over subquery x, so it names the list's columns unqualified.
        ' @ini and @fin are sent only if the date clause names them.
        Return Datos.Tabla("SELECT * FROM (SELECT idcriterio, criterio, observacion_default, flag_impresion, fecha_creacion, codigo_estado, idauditoria " &
                           "FROM criterios_exterior) x WHERE 1 = 1" & Compra_Orden_BL.Fechas("x.fecha_creacion", FechaIni, FechaFin) & Datos.Filtro(Filtro) & " ORDER BY x.criterio",
                           "@ini", Compra_Orden_BL.Fecha(FechaIni), "@fin", Compra_Orden_BL.Fecha(FechaFin))
    End Function

    Public Function traerPorID(ByVal Id As Object) As CriteriosExterior_BE
        ' When no row matches, a new empty entity comes back, so callers never get Nothing.
        Return If(Datos.Obtener(Of CriteriosExterior_BE)("SELECT * FROM criterios_exterior WHERE idcriterio = @id", "@id", FilasCompras.Id(Id)), New CriteriosExterior_BE)
    End Function

    Public Function nuevo(ByVal BE As CriteriosExterior_BE) As Boolean
        ' The audit runs first so the trail id is stored in the new row; an idauditoria of 0
        ' starts a new trail.
        BE.idauditoria = Datos.Auditar(BE.idauditoria, "CREACION")
        ' Properties left as Nothing arrive as NULL, so COALESCE defaults them to 'S' and '01'.
        BE.idcriterio = Datos.Insertar("INSERT INTO criterios_exterior (criterio, observacion_default, flag_impresion, codigo_estado, idauditoria) VALUES (@criterio, @observacion_default, " &
                                       "COALESCE(@flag_impresion, 'S'), COALESCE(@codigo_estado, '01'), @idauditoria)", Datos.DeBE(BE))
        ' The id comes from SCOPE_IDENTITY; if there is none, Val yields 0 and the result is
        ' False.
        Return BE.idcriterio > 0
    End Function

    Public Function actualizar(ByVal BE As CriteriosExterior_BE) As Boolean
        BE.idauditoria = Datos.Auditar(BE.idauditoria, "MODIFICACION")
        ' A NULL flag or state keeps its stored value, but criterio and observacion_default are
        ' overwritten even when Nothing.
        Return Datos.Ejecutar("UPDATE criterios_exterior SET criterio = @criterio, observacion_default = @observacion_default, flag_impresion = COALESCE(@flag_impresion, flag_impresion), " &
                              "codigo_estado = COALESCE(@codigo_estado, codigo_estado), idauditoria = @idauditoria WHERE idcriterio = @idcriterio", Datos.DeBE(BE)) > 0
    End Function

    Public Function anula(ByVal Id As Object, ByVal IdAuditoria As Object) As Boolean
        ' Annulment keeps the row with state '05' and adds an "ANULADO" movement to its trail.
        Return Datos.Ejecutar("UPDATE criterios_exterior SET codigo_estado = '05', idauditoria = @a WHERE idcriterio = @id",
                              "@a", Datos.Auditar(FilasCompras.Id(IdAuditoria), "ANULADO"), "@id", FilasCompras.Id(Id)) > 0
    End Function

    ''' <summary>Deleted, unless an order uses it.</summary>
    Public Function eliminar(ByVal Id As Object) As Boolean
        ' The result is False both when the criterion is missing and when compras_orden_criterio
        ' still references it.
        Return Datos.Ejecutar("DELETE FROM criterios_exterior WHERE idcriterio = @id AND NOT EXISTS (SELECT 1 FROM compras_orden_criterio c WHERE c.idcriterio = @id)", "@id", FilasCompras.Id(Id)) > 0
    End Function

End Class
