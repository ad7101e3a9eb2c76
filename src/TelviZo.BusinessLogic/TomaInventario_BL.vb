''' <summary>Physical counts of a warehouse (toma_inventario and its lines): each line keeps the quantity counted and the
''' system's stock at the count's date (cantidad_sistema).</summary>
Public Class TomaInventario_BL

    ''' <summary>Warehouse id of a warehouse code (its codigo_almacen, or the id written as text).</summary>
    Friend Const Almacen As String = "(SELECT MIN(al.idalmacen) FROM almacen al WHERE al.codigo_almacen = @almx OR CAST(al.idalmacen AS varchar(20)) = @almx)"

    Public Shared Function Obtener_Cabecera(ByVal Codigo_Inventario As Object, ByVal Codigo_Almacen As Object) As TomaInventario_BE
        ' Counts are numbered per warehouse, so the number alone is not a key and the warehouse
        ' code must match too. A null code becomes "".
        Return Datos.Obtener(Of TomaInventario_BE)("SELECT codigo_inventario, codigo_almacen, fecha, glosa, codigo_estado, idauditoria FROM toma_inventario " &
                                                   "WHERE codigo_inventario = @id AND codigo_almacen = @alm", "@id", Kardex_BL.Id(Codigo_Inventario), "@alm", CStr(If(Codigo_Almacen, "")))
    End Function

    ''' <summary>Lines of the count (secuencia, codigo_producto, producto, cantidad, cantidad_sistema, diferencia, idzona, zona).</summary>
    Public Shared Function Listar_Todos_Detalles(ByVal Codigo_Inventario As Object, ByVal Codigo_Almacen As Object) As DataTable
        ' diferencia is counted minus system stock; for example, counted 8 against a system stock
        ' of 10 gives -2, a shortage.
        Return Datos.Tabla("SELECT d.secuencia, d.codigo_producto, p.producto, d.cantidad, d.cantidad_sistema, d.cantidad - d.cantidad_sistema AS diferencia, d.idzona, " &
            "z.zona, d.codigo_estado, d.codigo_guia_almacen FROM toma_inventario_detalle d LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto " &
            "LEFT JOIN zona z ON z.idzona = d.idzona WHERE d.codigo_inventario = @id AND d.codigo_almacen = @alm ORDER BY d.secuencia",
            "@id", Kardex_BL.Id(Codigo_Inventario), "@alm", CStr(If(Codigo_Almacen, "")))
    End Function

    ''' <summary>Saves a new count (numbered per warehouse) with the system stock of each product at its date.</summary>
    Public Shared Function Nuevo(ByVal BE As TomaInventario_BE) As Boolean
        Using l As New Datos.Lote()
            ' The next number is the highest one already used in this warehouse plus one, so a
            ' warehouse's first count gets 1.
            BE.Codigo_Inventario = Kardex_BL.Id(l.Escalar("SELECT COALESCE(MAX(codigo_inventario), 0) + 1 FROM toma_inventario WHERE codigo_almacen = @alm", "@alm", BE.Codigo_Almacen))
            ' Dates before 1753, such as an unset Date, are replaced by the current time.
            If BE.Fecha.Year < 1753 Then BE.Fecha = Now
            BE.Idauditoria = l.Auditar(0, "CREACION")
            l.Ejecutar("INSERT INTO toma_inventario (codigo_inventario, codigo_almacen, fecha, glosa, codigo_estado, idauditoria) VALUES (@Codigo_Inventario, @Codigo_Almacen, " &
                       "@Fecha, @Glosa, COALESCE(@Codigo_Estado, '01'), @Idauditoria)", Datos.DeBE(BE))
            ' The lines are inserted in the same Lote after the header, and each one's system
            ' stock is taken at BE.Fecha.
            Lineas(l, BE)
            l.Confirmar()
        End Using
        ' True is returned whenever the batch completes; no row count is checked.
        Return True
    End Function

    Public Shared Function Actualiza(ByVal BE As TomaInventario_BE) As Boolean
        Using l As New Datos.Lote()
            ' The audit id to continue comes from the stored header, found by count number and
            ' warehouse, not from the BE.
            BE.Idauditoria = l.Auditar(Kardex_BL.Id(l.Escalar("SELECT idauditoria FROM toma_inventario WHERE codigo_inventario = @Codigo_Inventario AND codigo_almacen = @Codigo_Almacen",
                                                              Datos.DeBE(BE))), "MODIFICACION")
            Dim n = l.Ejecutar("UPDATE toma_inventario SET fecha = COALESCE(@Fecha, fecha), glosa = @Glosa, idauditoria = @Idauditoria WHERE codigo_inventario = @Codigo_Inventario " &
                               "AND codigo_almacen = @Codigo_Almacen", Datos.DeBE(BE))
            ' Every line is deleted and then reinserted. Reinserted lines get their system stock
            ' recomputed at BE.Fecha and start with no codigo_guia_almacen, which Generar_Ajuste
            ' reads as "not yet adjusted".
            l.Ejecutar("DELETE FROM toma_inventario_detalle WHERE codigo_inventario = @Codigo_Inventario AND codigo_almacen = @Codigo_Almacen", Datos.DeBE(BE))
            Lineas(l, BE)
            l.Confirmar()
            ' The result reflects only the header update, not the lines.
            Return n > 0
        End Using
    End Function

    ''' <summary>Adjusts the stock to the count (the Ajuste screen): the lines not yet adjusted whose count differs from the system
    ''' stock become an internal guide of entry (Mov_Ingreso, the surplus) and one of exit (Mov_Salida, the shortage) in the
    ''' count's warehouse; with Flag_Almacen_Ajustes the adjustment warehouse Almacen_Ajuste takes the opposite movements.
    ''' Each line keeps the guide that adjusted it (codigo_guia_almacen). Returns False when nothing was left to adjust.</summary>
    Public Shared Function Generar_Ajuste(ByVal Codigo_Inventario As Object, ByVal Codigo_Almacen As Object, ByVal Almacen_Ajuste As Object,
                                          ByVal Flag_Almacen_Ajustes As Boolean, ByVal Mov_Ingreso As Object, ByVal Mov_Salida As Object) As Boolean
        Using l As New Datos.Lote()
            ' The code is resolved to an idalmacen through Almacen, which matches either
            ' codigo_almacen or the id written as text.
            Dim idalmacen = Kardex_BL.Id(l.Escalar("SELECT " & Almacen, "@almx", CStr(If(Codigo_Almacen, ""))))
            ' Only lines whose count differs and that have no guide yet are read, so calling this
            ' again skips lines already adjusted.
            Dim lineas = l.Tabla("SELECT d.secuencia, d.codigo_producto, p.codigo_unimed, d.cantidad - d.cantidad_sistema AS diferencia FROM toma_inventario_detalle d " &
                "LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE d.codigo_inventario = @id AND d.codigo_almacen = @alm " &
                "AND d.cantidad <> d.cantidad_sistema AND d.codigo_guia_almacen IS NULL", "@id", Kardex_BL.Id(Codigo_Inventario), "@alm", CStr(If(Codigo_Almacen, "")))
            ' With nothing to adjust or an unknown warehouse, the method leaves before Confirmar
            ' and writes nothing.
            If lineas.Rows.Count = 0 OrElse idalmacen = 0 Then Return False
            ' The first pass handles surplus lines (diferencia > 0), and the second handles
            ' shortages.
            For Each sobra In {True, False}
                Dim filas = lineas.Select(If(sobra, "diferencia > 0", "diferencia < 0"))
                If filas.Length = 0 Then Continue For
                ' guia keeps the id of the pass's first guide, which is always the one for the
                ' count's warehouse.
                Dim guia As Integer = 0
                For Each alm In If(Flag_Almacen_Ajustes, {idalmacen, Kardex_BL.Id(Almacen_Ajuste)}, {idalmacen})
                    ' entra is True for the count's warehouse on surplus and for the adjustment
                    ' warehouse on shortage. For example, in the shortage pass the count's
                    ' warehouse gives True = False, an exit, and the adjustment warehouse gives
                    ' False = False, an entry.
                    Dim entra = (alm = idalmacen) = sobra
                    Dim BE As New Kardex_BE With {.IdAlmacen = alm, .Codigo_Documento = "033", .Fecha = Now, .Idinventario = Kardex_BL.Id(Codigo_Inventario),
                        .IdMovimiento = Kardex_BL.Id(If(entra, Mov_Ingreso, Mov_Salida)), .Tipo_movimiento = If(entra, "E", "S"),
                        .Glosa = "AJUSTE POR TOMA DE INVENTARIO " & Kardex_BL.Id(Codigo_Inventario), .Detalles = New List(Of Kardex_BE.DetalleBE)}
                    For Each r In filas
                        ' Quantities are absolute, so a diferencia of -3 moves 3. The cost is
                        ' Kardex_BL.Costo for the count's warehouse times that quantity (unit cost
                        ' 5 gives 15), and both warehouses use it.
                        BE.Detalles.Add(New Kardex_BE.DetalleBE With {.Codigo_Producto = r("codigo_producto"), .Codigo_UniMed = If(IsDBNull(r("codigo_unimed")), Nothing, r("codigo_unimed")),
                                                                       .Cantidad = Math.Abs(CDec(r("diferencia"))), .Costo_Movimiento = Kardex_BL.Costo(r("codigo_producto"), idalmacen) * Math.Abs(CDec(r("diferencia")))})
                    Next
                    ' Each guide is saved through Kardex_BL.Grabar inside the same Lote, so guides
                    ' and line stamps commit together.
                    Dim idkardex = Kardex_BL.Grabar(l, BE)
                    If guia = 0 Then guia = idkardex
                Next
                ' Stamping the lines with the guide excludes them from later adjustment runs.
                For Each r In filas
                    l.Ejecutar("UPDATE toma_inventario_detalle SET codigo_guia_almacen = @g WHERE codigo_inventario = @id AND codigo_almacen = @alm AND secuencia = @s",
                               "@g", guia, "@id", Kardex_BL.Id(Codigo_Inventario), "@alm", CStr(If(Codigo_Almacen, "")), "@s", r("secuencia"))
                Next
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    Private Shared Sub Lineas(l As Datos.Lote, BE As TomaInventario_BE)
        ' A count with Detalles set to Nothing saves no lines.
        For Each d In If(BE.Detalles, New List(Of TomaInventario_BE.DetalleBE))
            ' cantidad_sistema is the kardex stock of the product in the warehouse resolved from
            ' @almx, before @h, the day after the count. For example, a count dated the 10th at
            ' 15:00 includes every movement of the 10th; with no movements the value is 0.
            l.Ejecutar("INSERT INTO toma_inventario_detalle (codigo_inventario, codigo_almacen, secuencia, codigo_producto, cantidad, cantidad_sistema, codigo_estado, idzona) " &
                "VALUES (@inv, @alm, @Secuencia, @Codigo_Producto, @Cantidad, COALESCE((SELECT " & Kardex_BL.Stock & " " & Kardex_BL.Movs & " AND d.codigo_producto = @prod " &
                "AND k.idalmacen = " & Almacen & " AND k.fecha < @h), 0), COALESCE(@Codigo_Estado, '01'), @IdZona)",
                Datos.DeBE(d, "@inv", BE.Codigo_Inventario, "@alm", BE.Codigo_Almacen, "@almx", BE.Codigo_Almacen, "@prod", d.Codigo_Producto, "@h", BE.Fecha.Date.AddDays(1)))
        Next
    End Sub

End Class
