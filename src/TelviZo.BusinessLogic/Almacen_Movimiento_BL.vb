''' <summary>Warehouse movement types (almacen_movimiento): entry (E) or exit (S), their flags, the opposite movement of a transfer,
''' the accounts of their accounting entry (almacen_movimiento_cuenta) and the warehouses that use them (almacen_movimiento_almacen).</summary>
Public Class Almacen_Movimiento_BL

    ''' <summary>
    ''' Columnas uses the alias m. It also carries read-only columns such as flag_compra, which
    ''' buscarMovimentoCompra filters on.
    ''' </summary>
    Friend Const Columnas As String = "m.idmovimiento, m.movimiento_almacen, m.abreviado, m.entrada_salida, m.idmovimiento_inverso, m.flag_auxiliar, m.tipo_persona, " &
        "m.flag_valorizar, m.flag_docref, m.flag_transferencia, m.flag_conversion, m.flag_cero, m.flag_sucursal, m.flag_automatico, m.flag_inverso_sucursal, " &
        "m.flag_empresa_referencia, m.flag_ajuste, m.flag_transformaciones, m.flag_consignacion, m.flag_compra, m.flag_permitir_compra_exterior, m.flag_asiento_consumo, " &
        "m.codigo_libro_consumo, m.flag_partida_consumo, m.flag_requiere_lote, m.flag_genera_voucher_contable, m.flag_establecimiento, m.flag_usuario_referencia, " &
        "m.flag_usuario_referencia2, m.flag_requiere_aprobacion, m.idalmacen_transferencia_transito, m.flag_cambio_codigo, m.flag_proyecto, m.flag_requiere_costo, " &
        "m.flag_venta, m.flag_itinerante, m.flag_permitir_compra, m.idalmacen_transito, m.tipo_transferencia, m.codigo_estado, m.idauditoria"

    ''' <summary>
    ''' Campos is the column list for both the insert and the update, and Valores builds the
    ''' matching parameters from it. Each name added here needs a BE field that Datos.DeBE can bind,
    ''' and idmovimiento and flag_compra are never written.
    ''' </summary>
    Private Const Campos As String = "movimiento_almacen, abreviado, entrada_salida, idmovimiento_inverso, flag_auxiliar, tipo_persona, flag_valorizar, flag_docref, " &
        "flag_transferencia, flag_conversion, flag_cero, flag_sucursal, flag_automatico, flag_inverso_sucursal, flag_empresa_referencia, flag_ajuste, flag_transformaciones, " &
        "flag_consignacion, flag_permitir_compra_exterior, flag_asiento_consumo, codigo_libro_consumo, flag_partida_consumo, flag_requiere_lote, flag_genera_voucher_contable, " &
        "flag_establecimiento, flag_usuario_referencia, flag_usuario_referencia2, flag_requiere_aprobacion, idalmacen_transferencia_transito, flag_cambio_codigo, flag_proyecto, " &
        "flag_requiere_costo, flag_venta, flag_itinerante, flag_permitir_compra, idalmacen_transito, tipo_transferencia, codigo_estado, idauditoria"

    ''' <summary>Active movements of a kind: E entries, S exits, any other value all.</summary>
    Public Shared Function Lista_CB(ByVal Entrada_Salida As Object) As DataTable
        ' An @es outside E and S, including the empty string a Nothing becomes, switches the kind
        ' filter off.
        Return Datos.Tabla("SELECT " & Columnas & " FROM almacen_movimiento m WHERE m.codigo_estado = '01' AND (@es NOT IN ('E', 'S') OR m.entrada_salida = @es) " &
                           "ORDER BY m.movimiento_almacen", "@es", CStr(If(Entrada_Salida, "")))
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return Datos.Tabla("SELECT " & Columnas & " FROM almacen_movimiento m ORDER BY m.movimiento_almacen")
    End Function

    Public Shared Function Lista_TipoCola() As DataTable
        Return Datos.Tabla("SELECT idtipocola, descripcion FROM tipo_cola ORDER BY idtipocola")
    End Function

    ''' <summary>Movements of a kind enabled for the warehouse (0: any warehouse), with the flags the document screens read.</summary>
    Public Shared Function traerMovimientosPorAlmacen(ByVal IdAlmacen As Object, ByVal Entrada_Salida As Object) As DataTable
        ' Here entrada_salida must match, so an empty or other value returns no rows; only the
        ' warehouse test has a 0 for any.
        Return Datos.Tabla("SELECT " & Columnas & " FROM almacen_movimiento m WHERE m.codigo_estado = '01' AND m.entrada_salida = @es AND (@a = 0 OR m.idmovimiento IN " &
                           "(SELECT x.idmovimiento FROM almacen_movimiento_almacen x WHERE x.idalmacen = @a)) ORDER BY m.movimiento_almacen",
                           "@a", Kardex_BL.Id(IdAlmacen), "@es", CStr(If(Entrada_Salida, "")))
    End Function

    ''' <summary>Movements enabled for the warehouse (idmovimiento, entrada_salida).</summary>
    Public Shared Function traerMovimientosPorAlmacenPorEmpresa(ByVal IdAlmacen As Object) As DataTable
        Return Datos.Tabla("SELECT x.idalmacen, x.idmovimiento, x.idempresa, m.movimiento_almacen, m.entrada_salida FROM almacen_movimiento_almacen x " &
                           "JOIN almacen_movimiento m ON m.idmovimiento = x.idmovimiento WHERE x.idalmacen = @a", "@a", Kardex_BL.Id(IdAlmacen))
    End Function

    ''' <summary>The first active movement of the kind whose flag column (a column name the caller gives) has the value.</summary>
    Public Shared Function buscaMovimento(ByVal Columna As String, ByVal Valor As Object, ByVal Entrada_Salida As Object) As Integer
        ' Columna is spliced into the SQL text, so only a single word of letters, digits or
        ' underscores is accepted; anything else returns 0 without a query.
        If Not Text.RegularExpressions.Regex.IsMatch(Columna, "^\w+$") Then Return 0
        ' MIN picks the lowest matching id when several movements have the flag.
        Return Kardex_BL.Id(Datos.Escalar("SELECT MIN(idmovimiento) FROM almacen_movimiento WHERE codigo_estado = '01' AND " & Columna & " = @v AND entrada_salida = @es",
                                          "@v", CStr(If(Valor, "")), "@es", CStr(If(Entrada_Salida, ""))))
    End Function

    ''' <summary>The entry movement of purchases (flag_compra).</summary>
    Public Shared Function buscarMovimentoCompra() As Integer
        ' Asks for the active entry movement whose flag_compra is 'S'.
        Return buscaMovimento("flag_compra", "S", "E")
    End Function

    Public Shared Function Obtener(ByVal IdMovimiento As Object) As Almacen_Movimiento_BE
        Dim BE = Datos.Obtener(Of Almacen_Movimiento_BE)("SELECT " & Columnas & " FROM almacen_movimiento m WHERE m.idmovimiento = @id", "@id", Kardex_BL.Id(IdMovimiento))
        ' The accounts are loaded only when the movement exists, keyed by the id that was read
        ' back.
        If BE IsNot Nothing Then BE.AlmacenMovimientoCuenta = Datos.Lista(Of Almacen_Movimiento_BE.Almacen_Movimiento_Cuenta_BE)("SELECT idmovimiento, idplancontable, codigo_libro, " &
            "cuenta_debe, cuenta_haber, flag_debe_cuenta, flag_haber_cuenta FROM almacen_movimiento_cuenta WHERE idmovimiento = @id", "@id", BE.IdMovimiento)
        Return BE
    End Function

    Public Shared Function traerAlmacenMovimientosCuenta(ByVal IdMovimiento As Object) As DataTable
        Return Datos.Tabla("SELECT idmovimiento, idplancontable, codigo_libro, cuenta_debe, cuenta_haber, flag_debe_cuenta, flag_haber_cuenta FROM almacen_movimiento_cuenta " &
                           "WHERE idmovimiento = @id", "@id", Kardex_BL.Id(IdMovimiento))
    End Function

    Public Shared Function Nuevo(ByVal BE As Almacen_Movimiento_BE) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(0, "CREACION")
            ' The state defaults to '01' on BE before DeBE reads it, so the insert and the
            ' caller's object both carry it.
            If String.IsNullOrEmpty(BE.Codigo_Estado) Then BE.Codigo_Estado = "01"
            ' The audit id set just above goes in through @IdAuditoria.
            BE.IdMovimiento = l.Insertar("INSERT INTO almacen_movimiento (" & Campos & ") VALUES (" & Valores() & ")", Datos.DeBE(BE))
            Cuentas(l, BE)
            l.Confirmar()
        End Using
        Return BE.IdMovimiento > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Almacen_Movimiento_BE) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            If String.IsNullOrEmpty(BE.Codigo_Estado) Then BE.Codigo_Estado = "01"
            ' The row form SET (...) = (...) reuses the same Campos and Valores pair as the
            ' insert, so both stay in step.
            Dim n = l.Ejecutar("UPDATE almacen_movimiento SET (" & Campos & ") = (" & Valores() & ") WHERE idmovimiento = @IdMovimiento", Datos.DeBE(BE))
            ' The accounts are replaced as a whole: all are deleted and BE's list is inserted
            ' again.
            l.Ejecutar("DELETE FROM almacen_movimiento_cuenta WHERE idmovimiento = @id", "@id", BE.IdMovimiento)
            Cuentas(l, BE)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    ''' <summary>Deletes the movement (the screen checks first that no document uses it).</summary>
    Public Shared Function Elimina(ByVal IdMovimiento As Object) As Boolean
        Using l As New Datos.Lote()
            ' Accounts and warehouse links are deleted first, so no rows are left pointing to the
            ' deleted movement.
            l.Ejecutar("DELETE FROM almacen_movimiento_cuenta WHERE idmovimiento = @id", "@id", Kardex_BL.Id(IdMovimiento))
            l.Ejecutar("DELETE FROM almacen_movimiento_almacen WHERE idmovimiento = @id", "@id", Kardex_BL.Id(IdMovimiento))
            Dim n = l.Ejecutar("DELETE FROM almacen_movimiento WHERE idmovimiento = @id", "@id", Kardex_BL.Id(IdMovimiento))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    Private Shared Function Valores() As String
        ' Each name is trimmed of the space after its comma and prefixed, so "a, b" becomes "@a,
        ' @b" in the same order as Campos.
        Return String.Join(", ", Array.ConvertAll(Campos.Split(","c), Function(c) "@" & c.Trim()))
    End Function

    Private Shared Sub Cuentas(l As Datos.Lote, BE As Almacen_Movimiento_BE)
        For Each c In If(BE.AlmacenMovimientoCuenta, New List(Of Almacen_Movimiento_BE.Almacen_Movimiento_Cuenta_BE))
            ' DeBE binds the account's own fields and adds @id for the parent movement, which the
            ' account object does not supply.
            l.Ejecutar("INSERT INTO almacen_movimiento_cuenta (idmovimiento, idplancontable, codigo_libro, cuenta_debe, cuenta_haber, flag_debe_cuenta, flag_haber_cuenta) " &
                       "VALUES (@id, @Idplancontable, @Codigo_libro, @Cuenta_debe, @Cuenta_haber, @Flag_debe_cuenta, @Flag_haber_cuenta)", Datos.DeBE(c, "@id", BE.IdMovimiento))
        Next
    End Sub

End Class
