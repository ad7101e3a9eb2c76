''' <summary>Monthly tax parameters (table sys_parametros: IGV rate, UIT, withholding and perception rates by year and month).
''' Parametro_BL and Varios_BL read their rates from the same table.</summary>
Public Class SysParametros_BL

    ''' <summary>
    ''' A null or 0 Anio lists every year.
    ''' </summary>
    Public Function traerTodos(ByVal Anio As Object) As DataTable
        Return Datos.Tabla("SELECT anio, mes, tasa_igv, uit, tasa_renta_4ta, tasa_retencion_igv, base_retencion_igv, tasa_itf, base_percepcion, " &
                           "porc_percepcion_normal, porc_percepcion_agente, codigo_estado, idauditoria FROM sys_parametros " &
                           "WHERE (@anio = 0 OR anio = @anio) ORDER BY anio, mes", "@anio", CInt(Val(If(Anio, 0))))
    End Function

    ''' <summary>
    ''' Year and month together key a row.
    ''' </summary>
    Public Function traerPorID(ByVal Anio As Integer, ByVal Mes As Integer) As SysParametros_BE
        Return Datos.Obtener(Of SysParametros_BE)("SELECT * FROM sys_parametros WHERE anio = @anio AND mes = @mes", "@anio", Anio, "@mes", Mes)
    End Function

    Public Function nuevo(ByVal BE As SysParametros_BE) As Boolean
        ' Every new row is stored with state '01', whatever the BE holds.
        Return Datos.Ejecutar("INSERT INTO sys_parametros (anio, mes, tasa_igv, uit, tasa_renta_4ta, tasa_retencion_igv, base_retencion_igv, tasa_itf, base_percepcion, " &
                              "porc_percepcion_normal, porc_percepcion_agente, codigo_estado, idauditoria) VALUES (@anio, @mes, @tasa_igv, @uit, @tasa_renta_4ta, " &
                              "@tasa_retencion_igv, @base_retencion_igv, @tasa_itf, @base_percepcion, @porc_percepcion_normal, @porc_percepcion_agente, '01', @idauditoria)", Datos.DeBE(BE)) > 0
    End Function

    Public Function actualizar(ByVal BE As SysParametros_BE) As Boolean
        ' Only the rates and bases change; the anio/mes key, the state and idauditoria stay as
        ' they are.
        Return Datos.Ejecutar("UPDATE sys_parametros SET tasa_igv = @tasa_igv, uit = @uit, tasa_renta_4ta = @tasa_renta_4ta, tasa_retencion_igv = @tasa_retencion_igv, " &
                              "base_retencion_igv = @base_retencion_igv, tasa_itf = @tasa_itf, base_percepcion = @base_percepcion, porc_percepcion_normal = @porc_percepcion_normal, " &
                              "porc_percepcion_agente = @porc_percepcion_agente WHERE anio = @anio AND mes = @mes", Datos.DeBE(BE)) > 0
    End Function

    Public Function anula(ByVal Id As Object, ByVal IdAuditoria As Object) As Boolean
        ' Rows are matched by idauditoria, not by Id, so every row sharing that audit id is
        ' annulled.
        Return Datos.Ejecutar("UPDATE sys_parametros SET codigo_estado = '02' WHERE idauditoria = @a", "@a", Val(IdAuditoria)) > 0
    End Function

    Public Function eliminar(ByVal Anio As Object, ByVal Mes As Object) As Boolean
        ' True when the given year and month matched a row.
        Return Datos.Ejecutar("DELETE FROM sys_parametros WHERE anio = @anio AND mes = @mes", "@anio", Val(Anio), "@mes", Val(Mes)) > 0
    End Function

End Class
