''' <summary>Stock separations (separacion_stock and its lines): quantities reserved (state 01) that the available stock
''' leaves out until they are delivered (15) or annulled (05).</summary>
Public Class SeparacionStock_BL

    ''' <summary>A property of the entity by name (Nothing when the entity has none).</summary>
    Private Shared Function Campo(BE As Object, Nombre As String) As Object
        ' Reads a property by name, ignoring case, through reflection; when the entity lacks it
        ' the result is Nothing. This lets Nuevo and Actualizar read fields such as IDALMACEN or
        ' FECHA_EMISION without needing them on the type.
        Dim p = BE.GetType().GetProperty(Nombre, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Return If(p Is Nothing, Nothing, p.GetValue(BE, Nothing))
    End Function

    ''' <summary>Quantity of the product in active separations (of the warehouse, or of none in particular).</summary>
    Friend Shared Function Separado(Codigo_Producto As Object, IdAlmacen As Object) As Decimal
        ' Only active ('01') separations count. With @a 0 every warehouse counts, and separations
        ' with no warehouse count for any warehouse: 5 held in warehouse 2 and 3 with none give 8
        ' for warehouse 2 and 3 for warehouse 7. A null SUM becomes 0.
        Return CDec(Val(If(Datos.Escalar("SELECT SUM(b.cantidad) FROM separacion_stock a JOIN separacion_stock_detalle b ON b.idseparacion = a.idseparacion " &
            "WHERE a.codigo_estado = '01' AND b.codigo_producto = @p AND (@a = 0 OR a.idalmacen IS NULL OR a.idalmacen = @a)",
            "@p", CStr(If(Codigo_Producto, "")), "@a", Kardex_BL.Id(IdAlmacen)), 0)))
    End Function

    ''' <summary>
    ''' Only active types are listed; Filtro is appended as SQL.
    ''' </summary>
    Public Shared Function Listar_Tipos(ByVal Filtro As Object) As DataTable
        Return Datos.Tabla("SELECT idseparacion_tipo AS IDSEPARACION_TIPO, separacion_tipo AS SEPARACION FROM separacion_tipo a WHERE a.codigo_estado = '01'" & Datos.Filtro(Filtro) &
                           " ORDER BY separacion_tipo")
    End Function

    ''' <summary>Separations of the dates (of BE's type when it has one).</summary>
    Public Shared Function Buscar_Cabecera(ByVal BE As SeparacionStock_BE, ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        ' Hasta moves one day forward as an exclusive bound, so separations at any time on Hasta
        ' are included. Missing dates leave the range open, and a type of 0 (or BE Nothing) means
        ' all types.
        Return Datos.Tabla("SELECT a.codigo_estado AS CODIGO_ESTADO, a.idseparacion AS IDSEPARACION, a.fecha AS FECHA_EMISION, a.idseparacion_tipo AS IDSEPARACION_TIPO, " &
            "t.separacion_tipo AS SEPARACION, a.glosa AS GLOSA, e.estado AS ESTADO, COALESCE(a.idorden, 0) AS IDORDEN, a.numero_orden AS NUMERO_ORDEN, a.idauditoria AS IDAUDITORIA " &
            "FROM separacion_stock a LEFT JOIN separacion_tipo t ON t.idseparacion_tipo = a.idseparacion_tipo LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado " &
            "WHERE a.fecha >= @d AND a.fecha < @h AND (@t = 0 OR a.idseparacion_tipo = @t) ORDER BY a.fecha DESC, a.idseparacion DESC",
            "@d", Kardex_BL.Fecha(Desde, New Date(1900, 1, 1)).Date, "@h", Kardex_BL.Fecha(Hasta, New Date(2999, 1, 1)).Date.AddDays(1),
            "@t", If(BE Is Nothing, 0, BE.IDSEPARACION_TIPO))
    End Function

    ''' <summary>Lines of the separations; Filtro is given SQL over the lines (alias b).</summary>
    Public Shared Function Buscar_Detalle(ByVal Filtro As Object) As DataTable
        ' CANTIDADTMP repeats the quantity as a second column and OBSERVACION is always empty; the
        ' filter can refer to both b and a.
        Return Datos.Tabla("SELECT b.idseparacion AS IDSEPARACION, b.idsecuencia AS IDSECUENCIA, b.codigo_producto AS CODIGO_PRODUCTO, p.producto AS PRODUCTO, " &
            "b.cantidad AS CANTIDAD, '' AS OBSERVACION, b.cantidad AS CANTIDADTMP, a.idauditoria AS idauditoria FROM separacion_stock_detalle b " &
            "JOIN separacion_stock a ON a.idseparacion = b.idseparacion LEFT JOIN producto p ON p.codigo_producto = b.codigo_producto WHERE 1 = 1" & Datos.Filtro(Filtro) &
            " ORDER BY b.idseparacion, b.idsecuencia")
    End Function

    ''' <summary>Whether the product is in an active separation made on or before the date.</summary>
    Public Shared Function BuscarEnSeparacion(ByVal Codigo_Producto As Object, ByVal Fecha As Object) As Boolean
        ' The date moves one day forward as an exclusive bound, so a separation made at any hour
        ' of that date counts; without a date, today is used.
        Return Kardex_BL.Id(Datos.Escalar("SELECT COUNT(*) FROM separacion_stock a JOIN separacion_stock_detalle b ON b.idseparacion = a.idseparacion " &
            "WHERE a.codigo_estado = '01' AND b.codigo_producto = @p AND a.fecha < @f", "@p", CStr(If(Codigo_Producto, "")),
            "@f", Kardex_BL.Fecha(Fecha, Today).Date.AddDays(1))) > 0
    End Function

    ''' <summary>Available stock of the product (all warehouses, less active separations), as a whole number.</summary>
    Public Shared Function BuscarEnAlmacen(ByVal Codigo_Producto As Object) As Integer
        ' Stock in all warehouses minus every active separation, clamped at 0 and rounded down:
        ' 7.6 less 2 gives 5, and 1 less 3 gives 0.
        Return CInt(Math.Floor(Math.Max(Kardex_BL.StockA(Codigo_Producto, 0) - Separado(Codigo_Producto, 0), 0)))
    End Function

    Public Shared Function Nuevo(ByVal BE As SeparacionStock_BE, ByVal Detalle As DataTable) As Boolean
        ' Header, lines and audit go through one Lote and are confirmed together.
        Using l As New Datos.Lote()
            ' Audit id 0 makes Auditar start a new record for the creation.
            Dim aud = l.Auditar(0, "CREACION")
            ' A warehouse or order of 0 is stored as NULL. The state defaults to '01', so a new
            ' separation counts in Separado at once, and the date defaults to now.
            BE.IDSEPARACION = l.Insertar("INSERT INTO separacion_stock (idseparacion_tipo, idalmacen, fecha, glosa, idorden, numero_orden, codigo_estado, usuario, idauditoria) " &
                "VALUES (@t, NULLIF(@a, 0), @f, @g, NULLIF(@o, 0), @no, COALESCE(@e, '01'), @u, @aud)", "@t", BE.IDSEPARACION_TIPO, "@a", Kardex_BL.Id(Campo(BE, "IDALMACEN")),
                "@f", Kardex_BL.Fecha(Campo(BE, "FECHA_EMISION"), Now), "@g", BE.GLOSA, "@o", Kardex_BL.Id(Campo(BE, "IDORDEN")), "@no", CStr(If(Campo(BE, "NUMERO_ORDEN"), "")),
                "@e", Campo(BE, "CODIGO_ESTADO"), "@u", Datos.Usuario(), "@aud", aud)
            ' The lines need the id returned by the header insert, so they must come after it.
            Lineas(l, BE.IDSEPARACION, Detalle)
            l.Confirmar()
        End Using
        Return BE.IDSEPARACION > 0
    End Function

    Public Shared Function Actualizar(ByVal BE As SeparacionStock_BE, ByVal Detalle As DataTable) As Boolean
        Using l As New Datos.Lote()
            Dim aud = l.Auditar(Kardex_BL.Id(Campo(BE, "IDAUDITORIA")), "MODIFICACION")
            ' The warehouse and order are not updated; a missing date or state keeps the stored
            ' value.
            Dim n = l.Ejecutar("UPDATE separacion_stock SET idseparacion_tipo = @t, glosa = @g, fecha = COALESCE(@f, fecha), codigo_estado = COALESCE(@e, codigo_estado), " &
                "idauditoria = @aud WHERE idseparacion = @id", "@id", BE.IDSEPARACION, "@t", BE.IDSEPARACION_TIPO, "@g", BE.GLOSA, "@f", Campo(BE, "FECHA_EMISION"),
                "@e", Campo(BE, "CODIGO_ESTADO"), "@aud", aud)
            ' The lines are replaced wholesale: all are deleted, then Detalle is inserted again
            ' with sequences renumbered from 1.
            l.Ejecutar("DELETE FROM separacion_stock_detalle WHERE idseparacion = @id", "@id", BE.IDSEPARACION)
            Lineas(l, BE.IDSEPARACION, Detalle)
            l.Confirmar()
            ' The result reflects only the header update; the lines are rewritten even when no
            ' header row matched.
            Return n > 0
        End Using
    End Function

    Private Shared Sub Lineas(l As Datos.Lote, Id As Integer, Detalle As DataTable)
        Dim n = 0
        For Each r As DataRow In Detalle.Rows
            ' RowState is checked first because reading a field of a deleted row throws.
            ' Quantities that are zero, negative or non-numeric (Val gives 0) are skipped.
            If r.RowState = DataRowState.Deleted OrElse CDec(Val(r("cantidad").ToString())) <= 0 Then Continue For
            ' Sequences count only the lines inserted: quantities 2, 0 and 5 give sequences 1 and
            ' 2.
            n += 1
            l.Ejecutar("INSERT INTO separacion_stock_detalle (idseparacion, idsecuencia, codigo_producto, cantidad) VALUES (@id, @n, @p, @c)",
                       "@id", Id, "@n", n, "@p", CStr(r("codigo_producto")), "@c", CDec(Val(r("cantidad").ToString())))
        Next
    End Sub

    ''' <summary>
    ''' The change applies only to an active ('01') separation, so annulling a delivered one, or
    ''' delivering an annulled one, changes nothing and returns False. The audit is written before
    ''' the update either way.
    ''' </summary>
    Private Shared Function Estado(Id As Object, IdAuditoria As Object, Codigo As String, Accion As String) As Boolean
        Dim aud = Datos.Auditar(Kardex_BL.Id(IdAuditoria), Accion)
        Return Datos.Ejecutar("UPDATE separacion_stock SET codigo_estado = @e, idauditoria = @aud WHERE idseparacion = @id AND codigo_estado = '01'",
                              "@id", Kardex_BL.Id(Id), "@e", Codigo, "@aud", aud) > 0
    End Function

    ''' <summary>Annuls the separation: its quantities are free again.</summary>
    Public Shared Function Anular(ByVal IdSeparacion As Object, ByVal IdAuditoria As Object) As Boolean
        ' State 05; Separado stops counting its quantities.
        Return Estado(IdSeparacion, IdAuditoria, "05", "ANULACION")
    End Function

    ''' <summary>The separated goods were delivered: the separation is complete and no longer holds stock.</summary>
    Public Shared Function Entregado(ByVal IdSeparacion As Object, ByVal IdAuditoria As Object) As Boolean
        ' State 15; like annulment, it stops holding stock.
        Return Estado(IdSeparacion, IdAuditoria, "15", "ENTREGADO")
    End Function

End Class
