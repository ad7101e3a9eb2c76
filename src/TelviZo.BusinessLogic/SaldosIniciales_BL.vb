''' <summary>Opening balances of each product per warehouse and year (saldos_iniciales): quantity and unit/total cost in soles and dollars.</summary>
Public Class SaldosIniciales_BL

    ''' <summary>
    ''' The key is warehouse, year and product. Nothing codes become "", and the year goes through
    ''' Kardex_BL.Id.
    ''' </summary>
    Public Shared Function Obetener(ByVal Codigo_Almacen As Object, ByVal Anio As Object, ByVal Codigo_Producto As Object) As SaldosIniciales_BE
        Return Datos.Obtener(Of SaldosIniciales_BE)("SELECT codigo_almacen, anio, codigo_producto, fecha_inicial, cantidad, costo_mn, precio_mn, costo_me, precio_me, codigo_estado, " &
            "flag_automatico FROM saldos_iniciales WHERE codigo_almacen = @alm AND anio = @a AND codigo_producto = @p", "@alm", CStr(If(Codigo_Almacen, "")),
            "@a", Kardex_BL.Id(Anio), "@p", CStr(If(Codigo_Producto, "")))
    End Function

    ''' <summary>
    ''' Counts rows with the same key as Obetener; the scalar is turned into an Integer by
    ''' Kardex_BL.Id.
    ''' </summary>
    Public Shared Function ContarRegistro(ByVal Codigo_Almacen As Object, ByVal Anio As Object, ByVal Codigo_Producto As Object) As Integer
        Return Kardex_BL.Id(Datos.Escalar("SELECT COUNT(*) FROM saldos_iniciales WHERE codigo_almacen = @alm AND anio = @a AND codigo_producto = @p",
                                          "@alm", CStr(If(Codigo_Almacen, "")), "@a", Kardex_BL.Id(Anio), "@p", CStr(If(Codigo_Producto, ""))))
    End Function

    ''' <summary>
    ''' A null state is stored as '01' and a null flag as 'N'. Rows saved here are therefore manual
    ''' unless BE says otherwise, and Calcular leaves manual rows alone.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As SaldosIniciales_BE) As Boolean
        Return Datos.Ejecutar("INSERT INTO saldos_iniciales (codigo_almacen, anio, codigo_producto, fecha_inicial, cantidad, costo_mn, precio_mn, costo_me, precio_me, codigo_estado, " &
            "flag_automatico) VALUES (@Codigo_Almacen, @Anio, @Codigo_Producto, @Fecha_Inicial, @Cantidad, @Costo_MN, @Precio_MN, @Costo_ME, @Precio_ME, COALESCE(@Codigo_Estado, '01'), " &
            "COALESCE(@Flag_Automatico, 'N'))", Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>
    ''' The key columns are only matched, never changed; state and flag keep their stored values.
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As SaldosIniciales_BE) As Boolean
        Return Datos.Ejecutar("UPDATE saldos_iniciales SET fecha_inicial = @Fecha_Inicial, cantidad = @Cantidad, costo_mn = @Costo_MN, precio_mn = @Precio_MN, costo_me = @Costo_ME, " &
            "precio_me = @Precio_ME WHERE codigo_almacen = @Codigo_Almacen AND anio = @Anio AND codigo_producto = @Codigo_Producto", Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>Opens the year: the automatic opening balances of the warehouse become its stock (and value) before the date; returns True when it ran.</summary>
    Public Shared Function Calcular(ByVal Anio As Object, ByVal Codigo_Almacen As Object, ByVal Fecha As Object) As Boolean
        ' The cut-off defaults to 1 January of Anio when Fecha is missing, and its time part is
        ' dropped.
        Dim f = Kardex_BL.Fecha(Fecha, New Date(Kardex_BL.Id(Anio), 1, 1)).Date
        ' The delete, the insert and the price update share one Datos.Lote and are confirmed
        ' together at the end.
        Using l As New Datos.Lote()
            ' Only automatic ('S') rows are removed, so manual rows survive, and the NOT EXISTS
            ' below then skips their products: manual balances win over computed ones.
            l.Ejecutar("DELETE FROM saldos_iniciales WHERE codigo_almacen = @alm AND anio = @a AND flag_automatico = 'S'", "@alm", CStr(Codigo_Almacen), "@a", Kardex_BL.Id(Anio))
            ' Exit ('S') movements count negative. Entries of 10 and 4 and an exit of 3 give 11,
            ' and costs are signed the same way. Only movements strictly before the cut-off count,
            ' and products whose stock is zero are left out. Prices go in as 0 and are filled by
            ' the next step. @almx is passed next to @alm for the spliced fragments.
            l.Ejecutar("INSERT INTO saldos_iniciales (codigo_almacen, anio, codigo_producto, fecha_inicial, cantidad, costo_mn, precio_mn, costo_me, precio_me, codigo_estado, flag_automatico) " &
                "SELECT CAST(@alm AS varchar(20)), @a, d.codigo_producto, @f, SUM(" & "CASE WHEN k.tipo_movimiento = 'S' THEN -d.cantidad ELSE d.cantidad END), " &
                "SUM(CASE WHEN k.tipo_movimiento = 'S' THEN -1 ELSE 1 END * d.costo_movimiento), 0, " &
                "SUM(CASE WHEN k.tipo_movimiento = 'S' THEN -1 ELSE 1 END * d.costo_movimientod), 0, '01', 'S' " & Kardex_BL.Movs &
                " AND k.idalmacen = " & TomaInventario_BL.Almacen & " AND k.fecha < @f AND NOT EXISTS (SELECT 1 FROM saldos_iniciales s WHERE s.codigo_almacen = @alm AND s.anio = @a " &
                "AND s.codigo_producto = d.codigo_producto) GROUP BY d.codigo_producto HAVING " & Kardex_BL.Stock & " <> 0", "@alm", CStr(Codigo_Almacen), "@almx", CStr(Codigo_Almacen), "@a", Kardex_BL.Id(Anio), "@f", f)
            ' The unit price is total cost over quantity: 55 over 11 gives 5. Rows with zero
            ' quantity are skipped to avoid dividing by zero.
            l.Ejecutar("UPDATE saldos_iniciales SET precio_mn = costo_mn / cantidad, precio_me = costo_me / cantidad WHERE codigo_almacen = @alm AND anio = @a AND flag_automatico = 'S' " &
                       "AND cantidad <> 0", "@alm", CStr(Codigo_Almacen), "@a", Kardex_BL.Id(Anio))
            l.Confirmar()
        End Using
        ' Reaching this line means every step ran, so the result is always True.
        Return True
    End Function

End Class
