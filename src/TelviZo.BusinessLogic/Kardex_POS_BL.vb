''' <summary>Warehouse guides of a point of sale (guia_almacen and its lines): entries (tipo_mov_i_s I) and exits (S) of a store's
''' warehouse, numbered per warehouse and kind; annulled ones have state 05.</summary>
Public Class Kardex_POS_BL

    ''' <summary>The guides that meet the conditions given (new SQL with its parameters, alias g).</summary>
    Friend Shared Function Guias(Condicion As String, ParamArray p() As Object) As DataTable
        ' Condicion is appended right after "WHERE 1 = 1", so it must begin with " AND" and refer
        ' to alias g, and p supplies its parameters in order. nro joins series and number, so
        ' series 1 and number 25 give "1-25". cantidad is the sum of the guide's lines and is NULL
        ' when the guide has no lines.
        Return Datos.Tabla("SELECT g.codigo_guia_almacen, g.codigo_almacen, g.codigo_documento, g.numero_serie, g.numero_documento, " &
            "CAST(g.numero_serie AS varchar(10)) || '-' || CAST(g.numero_documento AS varchar(20)) AS nro, g.fecha, g.tipo_auxiliar, g.codigo_auxiliar, g.nombre, g.glosa, " &
            "g.codigo_movimiento, g.tipo_mov_i_s, g.codigo_almacen_transferencia, g.codigo_inventario, g.codigo_estado, e.estado, " &
            "(SELECT SUM(x.cantidad) FROM guia_almacen_detalle x WHERE x.codigo_guia_almacen = g.codigo_guia_almacen) AS cantidad FROM guia_almacen g " &
            "LEFT JOIN estado e ON e.codigo_estado = g.codigo_estado WHERE 1 = 1" & Condicion & " ORDER BY g.fecha DESC, g.codigo_guia_almacen DESC", p)
    End Function

    ''' <summary>Saves the guide and its lines; returns its number (0 when nothing was saved).</summary>
    Public Shared Function Nuevo(ByVal BE As Kardex_POS_BE) As Integer
        Using l As New Datos.Lote()
            ' An unset number becomes the highest one for this warehouse and kind plus one, so
            ' entries and exits are numbered apart. For example, entries 1 to 7 give 8 for the
            ' next entry, and a warehouse with no exits yet gets 1 for its first exit.
            If BE.Numero_Documento = 0 Then BE.Numero_Documento = Kardex_BL.Id(l.Escalar("SELECT COALESCE(MAX(numero_documento), 0) + 1 FROM guia_almacen " &
                                                                                      "WHERE codigo_almacen = @Codigo_Almacen AND tipo_mov_i_s = @Tipo_Mov_I_S", Datos.DeBE(BE)))
            If BE.Numero_Serie = 0 Then BE.Numero_Serie = 1
            ' An unset Date (year 1) becomes the current time.
            If BE.Fecha.Year < 1753 Then BE.Fecha = Now
            ' Insertar's result is kept on BE because every line insert below uses it as @g. A
            ' null state is saved as '01'.
            BE.Codigo_Guia_Almacen = l.Insertar("INSERT INTO guia_almacen (codigo_almacen, codigo_documento, codigo_documento_tranferencia, numero_serie, numero_documento, fecha, " &
                "tipo_auxiliar, codigo_auxiliar, nombre, glosa, codigo_movimiento, tipo_mov_i_s, codigo_almacen_transferencia, codigo_inventario, codigo_movimiento_caja, codigo_estado) " &
                "VALUES (@Codigo_Almacen, @Codigo_Documento, @Codigo_Documento_Tranferencia, @Numero_Serie, @Numero_Documento, @Fecha, @Tipo_Auxiliar, @Codigo_Auxiliar, @Nombre, " &
                "@Glosa, @Codigo_Movimiento, @Tipo_Mov_I_S, @Codigo_Almacen_Transferencia, @Codigo_Inventario, @Codigo_Movimiento_Caja, COALESCE(@Codigo_Estado, '01'))", Datos.DeBE(BE))
            ' n counts the lines as they are written. A line whose Secuencia is 0 or less takes n,
            ' so a third line without one gets 3. Lines that carry their own Secuencia still
            ' advance n.
            Dim n = 0
            For Each d In If(BE.Detalles, New List(Of Kardex_POS_BE.DetalleBE))
                n += 1
                l.Ejecutar("INSERT INTO guia_almacen_detalle (codigo_guia_almacen, secuencia, codigo_producto, codigo_unimed, cantidad, precio_unitario, costo_movimiento, stock_anterior, " &
                    "codigo_estado) VALUES (@g, @n, @Codigo_Producto, @Codigo_UniMed, @Cantidad, @Precio_Unitario, @Costo_Movimiento, @Stock_Anterior, COALESCE(@Codigo_Estado, '01'))",
                    Datos.DeBE(d, "@g", BE.Codigo_Guia_Almacen, "@n", If(d.Secuencia > 0, d.Secuencia, n)))
            Next
            ' This runs after the lines are inserted so that Saldos can read them. Direction 1
            ' applies the signed sums, so an exit line of 4 units moves that product by -4 in this
            ' warehouse.
            AlmacenSaldos_Asincrono_BL.MoverDocumento(l, 1, Saldos, "@g", BE.Codigo_Guia_Almacen, "@alm", BE.Codigo_Almacen)
            ' Confirmar comes last, after the guide, its lines and the balance move have all been
            ' issued through the same batch.
            l.Confirmar()
        End Using
        Return BE.Numero_Documento
    End Function

    ''' <summary>The lines of a guide not annulled (@g) as almacen_saldo moves: its warehouse, product and quantity, in for an entry (I), out for an exit (S).</summary>
    Private Const Saldos As String = "SELECT g.codigo_almacen, d.codigo_producto, SUM(CASE WHEN g.tipo_mov_i_s = 'S' THEN -d.cantidad ELSE d.cantidad END) " &
        "FROM guia_almacen g JOIN guia_almacen_detalle d ON d.codigo_guia_almacen = g.codigo_guia_almacen WHERE g.codigo_guia_almacen = @g AND g.codigo_almacen = @alm AND g.codigo_estado <> '05' " &
        "AND d.cantidad IS NOT NULL GROUP BY g.codigo_almacen, d.codigo_producto"

    Public Shared Function Anula(ByVal Codigo_Almacen As Object, ByVal Codigo_Guia_Almacen As Object) As Boolean
        Using l As New Datos.Lote()
            ' The balances are reversed before the state changes because Saldos skips state '05'.
            ' Once the guide is annulled it yields no rows, and an already annulled guide is never
            ' reversed twice.
            AlmacenSaldos_Asincrono_BL.MoverDocumento(l, -1, Saldos, "@g", Kardex_BL.Id(Codigo_Guia_Almacen), "@alm", CStr(If(Codigo_Almacen, "")))
            ' The guard on '05' and on the warehouse gives 0 rows for a guide that is already
            ' annulled or belongs to another warehouse, so Anula returns False.
            Dim n = l.Ejecutar("UPDATE guia_almacen SET codigo_estado = '05' WHERE codigo_guia_almacen = @g AND codigo_almacen = @alm AND codigo_estado <> '05'",
                               "@g", Kardex_BL.Id(Codigo_Guia_Almacen), "@alm", CStr(If(Codigo_Almacen, "")))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    ''' <summary>Lines of the guide (with the product's name); SoloActivas leaves out annulled lines.</summary>
    Public Shared Function Listar_Todos_Detalles(ByVal Codigo_Guia_Almacen As Object, ByVal Codigo_Almacen As Object, ByVal SoloActivas As Object) As DataTable
        ' With SoloActivas Nothing or False, @s is 0 and every line is listed. The join to the
        ' guide limits the lines to the given warehouse, and the LEFT JOIN keeps lines whose
        ' product is missing, with a null name.
        Return Datos.Tabla("SELECT d.codigo_guia_almacen, d.secuencia, d.codigo_producto, p.producto, d.codigo_unimed, d.cantidad, d.precio_unitario, d.costo_movimiento, " &
            "d.stock_anterior, d.codigo_estado FROM guia_almacen_detalle d JOIN guia_almacen g ON g.codigo_guia_almacen = d.codigo_guia_almacen " &
            "LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE d.codigo_guia_almacen = @g AND g.codigo_almacen = @alm AND (@s = 0 OR d.codigo_estado <> '05') " &
            "ORDER BY d.secuencia", "@g", Kardex_BL.Id(Codigo_Guia_Almacen), "@alm", CStr(If(Codigo_Almacen, "")), "@s", If(CBool(If(SoloActivas, False)), 1, 0))
    End Function

End Class
