''' <summary>Accounting lines (linea_contable, one per product type tipo_producto) with their sales, purchase, cost ... accounts in
''' each year's plan (linea_contable_cuenta). Used as an instance: traerLineaContablePoriD remembers the line that actualizar rewrites.</summary>
Public Class LineaContable_BL

    Private _TipoProducto As Integer

    ''' <summary>The lines with their accounts in the year's plans (anio, idplancontable, cuenta_*); Anio Nothing: each line once, without
    ''' accounts (its list shows a year's accounts apart); Filtro is given SQL over a.</summary>
    Public Function traerLineasContables(ByVal Anio As Object, ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.tipo_producto, a.descripcion, a.abreviado, a.codigo_tributario, a.codigo_tributario AS codigo_tributo, a.flag_contable, a.flag_predeterminado, " &
            "a.codigo_estado, a.idauditoria, 0 AS tipo_auditoria, p.anio, c.idplancontable, c.cuenta_vta, c.cuenta_dvta, c.cuenta_dscto, c.cuenta_compra, c.cuenta_activo, " &
            "c.cuenta_gasto, c.cuenta_costo, c.cuenta_consumo FROM linea_contable a LEFT JOIN linea_contable_cuenta c ON c.tipo_producto = a.tipo_producto AND @a <> 0 " &
            "LEFT JOIN (SELECT DISTINCT idplancontable, anio FROM plan_contable) p ON p.idplancontable = c.idplancontable " &
            "WHERE (@a = 0 OR p.anio = @a)" & Datos.Filtro(Filtro) & " ORDER BY a.tipo_producto, p.anio", "@a", CInt(Val(If(Anio, 0))))
    End Function

    ''' <summary>The line's accounts for each plan of the year (one row per plan, empty accounts when not set; all empty for 0).</summary>
    Public Function traerDetalleCuentasPorID(ByVal TipoProducto As Object, ByVal Anio As Object) As DataTable
        Return Datos.Tabla("SELECT CAST(@t AS int) AS tipo_producto, p.anio, p.idplancontable, c.cuenta_vta, c.cuenta_dvta, c.cuenta_dscto, c.cuenta_compra, c.cuenta_activo, " &
            "c.cuenta_gasto, c.cuenta_costo, c.cuenta_consumo FROM (SELECT DISTINCT idplancontable, anio FROM plan_contable WHERE anio = @a) p " &
            "LEFT JOIN linea_contable_cuenta c ON c.idplancontable = p.idplancontable AND c.tipo_producto = @t ORDER BY p.idplancontable",
            "@t", CInt(Val(If(TipoProducto, 0))), "@a", CInt(Val(If(Anio, 0))))
    End Function

    Public Function traerLineaContablePoriD(ByVal TipoProducto As Object) As LineaContable_BE
        _TipoProducto = CInt(Val(If(TipoProducto, 0)))
        Return If(Datos.Obtener(Of LineaContable_BE)("SELECT * FROM linea_contable WHERE tipo_producto = @t", "@t", _TipoProducto), New LineaContable_BE)
    End Function

    Public Function nuevo(ByVal BE As LineaContable_BE) As Boolean
        Using l As New Datos.Lote()
            _TipoProducto = l.Insertar("INSERT INTO linea_contable (descripcion, abreviado, codigo_tributario, flag_contable, flag_predeterminado, codigo_estado, idauditoria) VALUES " &
                "(@descripcion, @abreviado, @codigo_tributario, @flag_contable, @flag_predeterminado, COALESCE(@codigo_estado, '01'), @aud)", Datos.DeBE(BE, "@aud", l.Auditar(0, "CREACION")))
            GrabarCuentas(l, BE)
            l.Confirmar()
        End Using
        Return _TipoProducto > 0
    End Function

    ''' <summary>Rewrites the line last read with traerLineaContablePoriD.</summary>
    Public Function actualizar(ByVal BE As LineaContable_BE) As Boolean
        Using l As New Datos.Lote()
            Dim n = l.Ejecutar("UPDATE linea_contable SET descripcion = @descripcion, abreviado = @abreviado, codigo_tributario = @codigo_tributario, flag_contable = @flag_contable, " &
                               "flag_predeterminado = @flag_predeterminado, codigo_estado = COALESCE(@codigo_estado, codigo_estado) WHERE tipo_producto = @t", Datos.DeBE(BE, "@t", _TipoProducto))
            GrabarCuentas(l, BE)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    Private Sub GrabarCuentas(ByVal l As Datos.Lote, ByVal BE As LineaContable_BE)
        If BE.detalles Is Nothing Then Return
        For Each d In BE.detalles
            l.Ejecutar("DELETE FROM linea_contable_cuenta WHERE tipo_producto = @t AND idplancontable = @idplancontable", Datos.DeBE(d, "@t", _TipoProducto))
            l.Ejecutar("INSERT INTO linea_contable_cuenta (tipo_producto, idplancontable, cuenta_vta, cuenta_dvta, cuenta_dscto, cuenta_compra, cuenta_activo, cuenta_gasto, cuenta_costo, " &
                       "cuenta_consumo) VALUES (@t, @idplancontable, @cuenta_vta, @cuenta_dvta, @cuenta_dscto, @cuenta_compra, @cuenta_activo, @cuenta_gasto, @cuenta_costo, @cuenta_consumo)",
                       Datos.DeBE(d, "@t", _TipoProducto))
        Next
    End Sub

    ''' <summary>Annuls (estado 05) the line whose audit trail is IdAuditoria, noting it in the trail.</summary>
    Public Function anular(ByVal TipoAuditoria As Object, ByVal IdAuditoria As Object) As Boolean
        Dim id = CInt(Val(If(IdAuditoria, 0)))
        If id <= 0 Then Return False
        Datos.Auditar(id, "ANULACION")
        Return Datos.Ejecutar("UPDATE linea_contable SET codigo_estado = '05' WHERE idauditoria = @id", "@id", id) > 0
    End Function

    ''' <summary>Deletes the line and its accounts, unless products of that type exist.</summary>
    Public Function eliminar(ByVal TipoProducto As Object) As Boolean
        Dim t = CInt(Val(If(TipoProducto, 0)))
        If CInt(Datos.Escalar("SELECT COUNT(*) FROM producto WHERE tipo_producto = @t", "@t", t)) > 0 Then Return False
        Using l As New Datos.Lote()
            l.Ejecutar("DELETE FROM linea_contable_cuenta WHERE tipo_producto = @t", "@t", t)
            Dim n = l.Ejecutar("DELETE FROM linea_contable WHERE tipo_producto = @t", "@t", t)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

End Class
