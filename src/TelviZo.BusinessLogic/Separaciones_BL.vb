''' <summary>Separations: goods set aside in a warehouse for a responsible person (separaciones / separaciones_detalle), later dispatched
''' through a warehouse exit (kardex) or given back.</summary>
Public Class Separaciones_BL

    ''' <summary>
    ''' Shared line query. por_atender is cantidad minus cantidad_despachada minus
    ''' cantidad_devuelta, so 10 separated, 4 dispatched and 1 given back leaves 5. The LEFT JOIN
    ''' keeps lines whose product row is missing, with a null producto.
    ''' traerDetalleSeparacionesPorID splices a column in by replacing the exact text " FROM
    ''' separaciones_detalle d", so editing that part of this string breaks that query. The other
    ''' two readers wrap the string as a subquery.
    ''' </summary>
    Private Const Lineas As String = "SELECT d.idseparacion, d.codigo_producto, p.producto, p.codigo_unimed, p.codigo_unimed AS unidad_medida, d.cantidad, " &
        "d.cantidad_despachada AS cantidad_atendida, d.cantidad_devuelta, d.cantidad - d.cantidad_despachada - d.cantidad_devuelta AS por_atender, d.idkardex " &
        "FROM separaciones_detalle d LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto"

    ''' <summary>Saves the separation and its lines; returns the new idseparacion.</summary>
    Public Function nuevo(ByVal BE As Separaciones_BE) As Integer
        ' Header and lines share one Lote. Confirmar is the last step inside the Using, so an
        ' exception in the header or in any line skips it.
        Using l As New Datos.Lote()
            ' The audit trail is created first because the header insert stores its id in
            ' idauditoria; 0 asks for a new trail.
            BE.IDAUDITORIA = l.Auditar(0, "CREACION")
            ' A null fecha falls back to the database's current time, and a null state to '01',
            ' the open state the responsible-person query filters on. @emp is BE.IDEMPRESA when
            ' positive, otherwise the settings' company. Insertar's result is written into BE so
            ' that Lineas_ can key the lines to it.
            BE.IDSEPARACION = l.Insertar("INSERT INTO separaciones (fecha, idempresa, idalmacen, responsable, glosa, codigo_estado, idauditoria) VALUES (COALESCE(@FECHA, CURRENT_TIMESTAMP), " &
                                         "@emp, @IDALMACEN, @Responsable, @GLOSA, COALESCE(@CODIGO_ESTADO, '01'), @IDAUDITORIA)",
                                         Datos.DeBE(BE, "@emp", If(BE.IDEMPRESA > 0, BE.IDEMPRESA, Datos.IdEmpresa())))
            ' Must follow the insert, since Lineas_ reads BE.IDSEPARACION.
            Lineas_(l, BE)
            l.Confirmar()
        End Using
        Return BE.IDSEPARACION
    End Function

    ''' <summary>
    ''' Runs outside any Lote: the audit call happens on its own before the update. Neither state
    ''' nor lines are touched, and a null FECHA keeps the stored date. Returns True only when a row
    ''' matched IDSEPARACION.
    ''' </summary>
    Public Function actualizar(ByVal BE As Separaciones_BE) As Boolean
        BE.IDAUDITORIA = Datos.Auditar(BE.IDAUDITORIA, "MODIFICACION")
        Return Datos.Ejecutar("UPDATE separaciones SET fecha = COALESCE(@FECHA, fecha), idalmacen = @IDALMACEN, responsable = @Responsable, glosa = @GLOSA, idauditoria = @IDAUDITORIA " &
                              "WHERE idseparacion = @IDSEPARACION", Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>Replaces the lines not yet dispatched with those of BE.</summary>
    Public Function actualizaDetalles(ByVal BE As Separaciones_BE) As Boolean
        Using l As New Datos.Lote()
            ' Only untouched lines are removed. A line with any dispatched or returned quantity
            ' survives; if BE lists the same product again, the upsert in Lineas_ overwrites its
            ' cantidad.
            l.Ejecutar("DELETE FROM separaciones_detalle WHERE idseparacion = @id AND cantidad_despachada = 0 AND cantidad_devuelta = 0", "@id", BE.IDSEPARACION)
            Lineas_(l, BE)
            l.Confirmar()
        End Using
        ' Returns True whenever no exception escapes; there is no row count to check.
        Return True
    End Function

    ''' <summary>Records the warehouse exit idkardex on the separations of its lines (each line's Idseparacion and Cantidad); a separation
    ''' fully dispatched is closed (10).</summary>
    Public Function actualizaMovimiento(ByVal IdKardex As Integer, ByVal BE As Kardex_BE) As Boolean
        ' A zero exit id or a missing list returns False before any database work.
        If IdKardex = 0 OrElse BE Is Nothing OrElse BE.Detalles Is Nothing Then Return False
        Using l As New Datos.Lote()
            For Each d In BE.Detalles
                ' Exit lines that do not come from a separation are skipped, not failed.
                If d.Idseparacion = 0 Then Continue For
                ' The WHERE bound stops over-dispatch. With cantidad 10, despachada 4 and devuelta
                ' 1, 5 is pending, so @c = 6 matches no row. That returns False before Confirmar,
                ' taking the earlier lines of the batch with it. idkardex is overwritten, so a
                ' line keeps only its latest exit.
                If l.Ejecutar("UPDATE separaciones_detalle SET cantidad_despachada = cantidad_despachada + @c, idkardex = @k WHERE idseparacion = @s AND codigo_producto = @p " &
                              "AND cantidad - cantidad_despachada - cantidad_devuelta >= @c", "@c", d.Cantidad, "@k", IdKardex, "@s", d.Idseparacion, "@p", d.Codigo_Producto) = 0 Then Return False
                ' Checked after every line, inside the same Lote, so the closing is confirmed
                ' together with the quantities.
                Cerrar(l, d.Idseparacion)
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Gives back to stock the quantities of the lines (Idseparacion, Codigo_Producto, Cantidad) not dispatched.</summary>
    Public Function devolucion(ByVal BE As Kardex_BE) As Boolean
        ' An empty list is refused here, while an empty list in actualizaMovimiento confirms
        ' nothing and returns True.
        If BE Is Nothing OrElse BE.Detalles Is Nothing OrElse BE.Detalles.Count = 0 Then Return False
        Using l As New Datos.Lote()
            For Each d In BE.Detalles
                ' Same pending bound as dispatch. Lines with Idseparacion 0 are not skipped here,
                ' so such a line matches nothing and returns False.
                If l.Ejecutar("UPDATE separaciones_detalle SET cantidad_devuelta = cantidad_devuelta + @c WHERE idseparacion = @s AND codigo_producto = @p " &
                              "AND cantidad - cantidad_despachada - cantidad_devuelta >= @c", "@c", d.Cantidad, "@s", d.Idseparacion, "@p", d.Codigo_Producto) = 0 Then Return False
                ' A separation whose remaining quantities are all given back also ends in state
                ' '10'.
                Cerrar(l, d.Idseparacion)
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Deletes the separation when nothing of it was dispatched; IdAuditoria is its audit trail.</summary>
    Public Function eliminar(ByVal IdSeparacion As Object, ByVal IdAuditoria As Object) As Boolean
        ' Nothing becomes 0, and Val reads leading digits, so "12abc" gives 12.
        Dim id = CInt(Val(If(IdSeparacion, 0)))
        Using l As New Datos.Lote()
            ' Only dispatched quantities block deletion; lines that were only given back do not.
            ' Returning here skips Confirmar.
            If CInt(l.Escalar("SELECT COUNT(*) FROM separaciones_detalle WHERE idseparacion = @id AND cantidad_despachada > 0", "@id", id)) > 0 Then Return False
            l.Ejecutar("DELETE FROM separaciones_detalle WHERE idseparacion = @id", "@id", id)
            ' Lines are deleted before the header. When no header row exists, the method returns
            ' False before Confirmar.
            If l.Ejecutar("DELETE FROM separaciones WHERE idseparacion = @id", "@id", id) = 0 Then Return False
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>The warehouse exits of the separation ("" when none), as "idkardex, idkardex".</summary>
    Public Function buscaDespachosPorID(ByVal IdSeparacion As Object) As String
        ' idkardex > 0 leaves out null and zero exits. Lines with exits 7, 7 and 3 give "3, 7"; no
        ' rows give String.Join over nothing, an empty string.
        Dim dt = Datos.Tabla("SELECT DISTINCT idkardex FROM separaciones_detalle WHERE idseparacion = @id AND idkardex > 0 ORDER BY idkardex", "@id", CInt(Val(If(IdSeparacion, 0))))
        Return String.Join(", ", dt.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
    End Function

    Public Function traerSeparacionPoriD(ByVal IdSeparacion As Object) As Separaciones_BE
        ' When Obtener finds no row, a blank Separaciones_BE is returned, so callers get an object
        ' rather than Nothing.
        Return If(Datos.Obtener(Of Separaciones_BE)("SELECT idseparacion, fecha, idempresa, idalmacen, responsable, glosa, codigo_estado, idauditoria FROM separaciones WHERE idseparacion = @id",
                                                 "@id", CInt(Val(If(IdSeparacion, 0)))), New Separaciones_BE)
    End Function

    ''' <summary>The lines of the separation, with the stock of each product in its warehouse (disponible, which the screen checks the quantities against).</summary>
    Public Function traerDetalleSeparacionesPorID(ByVal IdSeparacion As Object) As DataTable
        ' disponible sums the kardex movements of the product in the separation's own warehouse:
        ' 'S' subtracts and every other type adds, and state '05' is left out. Entries of 20 and
        ' exits of 5 give 15. COALESCE turns "no movements" into 0.
        Return Datos.Tabla(Lineas.Replace(" FROM separaciones_detalle d", ", COALESCE((SELECT SUM(CASE WHEN sk.tipo_movimiento = 'S' THEN -sd.cantidad ELSE sd.cantidad END) " &
            "FROM kardex sk JOIN detalle_kardex sd ON sd.idkardex = sk.idkardex WHERE sk.codigo_estado <> '05' AND sd.codigo_producto = d.codigo_producto AND sk.idalmacen = " &
            "(SELECT s.idalmacen FROM separaciones s WHERE s.idseparacion = d.idseparacion)), 0) AS disponible FROM separaciones_detalle d") &
            " WHERE d.idseparacion = @id ORDER BY d.codigo_producto", "@id", CInt(Val(If(IdSeparacion, 0))))
    End Function

    ''' <summary>The lines still to dispatch of the person's separations in the warehouse.</summary>
    Public Function traerDetalleSeparacionesPorResponsable(ByVal Responsable As Object, ByVal IdAlmacen As Object) As DataTable
        ' Only open separations ('01') and lines with something still pending are listed. A null
        ' Responsable becomes "" and a null warehouse 0.
        Return Datos.Tabla("SELECT s.fecha, s.glosa, a.almacen, x.* FROM (" & Lineas & ") x INNER JOIN separaciones s ON s.idseparacion = x.idseparacion " &
                           "LEFT JOIN almacen a ON a.idalmacen = s.idalmacen WHERE s.responsable = @r AND s.idalmacen = @a AND s.codigo_estado = '01' AND x.por_atender > 0 ORDER BY s.fecha, x.codigo_producto",
                           "@r", CStr(If(Responsable, "")), "@a", CInt(Val(If(IdAlmacen, 0))))
    End Function

    ''' <summary>The separations made between the dates.</summary>
    Public Function traerSeparaciones(ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        ' The upper bound is Dia(Hasta) plus one day, exclusive, so rows of the Hasta day itself
        ' are included.
        Return Datos.Tabla("SELECT s.idseparacion, s.fecha, s.idalmacen, a.almacen, s.responsable AS usuario_responsable, s.glosa, s.codigo_estado, e.estado, s.idauditoria " &
                           "FROM separaciones s LEFT JOIN almacen a ON a.idalmacen = s.idalmacen LEFT JOIN estado e ON e.codigo_estado = s.codigo_estado " &
                           "WHERE s.fecha >= @d AND s.fecha < @h ORDER BY s.fecha", "@d", ConsultasVentasCaja_BL.Dia(Desde), "@h", ConsultasVentasCaja_BL.Dia(Hasta).AddDays(1))
    End Function

    ''' <summary>Every separation line with what was dispatched and given back.</summary>
    Public Function analisisSeparaciones() As DataTable
        ' The INNER JOIN leaves out separations that have no lines.
        Return Datos.Tabla("SELECT s.idseparacion, s.fecha, a.almacen, s.responsable AS usuario_responsable, s.glosa, e.estado, x.codigo_producto, x.producto, x.cantidad, " &
                           "x.cantidad_atendida, x.cantidad_devuelta, x.por_atender FROM separaciones s INNER JOIN (" & Lineas & ") x ON x.idseparacion = s.idseparacion " &
                           "LEFT JOIN almacen a ON a.idalmacen = s.idalmacen LEFT JOIN estado e ON e.codigo_estado = s.codigo_estado ORDER BY s.fecha, s.idseparacion")
    End Function

    ''' <summary>
    ''' Upserts each line on (idseparacion, codigo_producto). When a product repeats in Detalles,
    ''' the later quantity wins. Nothing in Detalles writes no lines. Runs in the caller's Lote and
    ''' needs IDSEPARACION already set.
    ''' </summary>
    Private Shared Sub Lineas_(l As Datos.Lote, BE As Separaciones_BE)
        If BE.Detalles Is Nothing Then Return
        For Each d In BE.Detalles
            l.Ejecutar("INSERT INTO separaciones_detalle (idseparacion, codigo_producto, cantidad) VALUES (@id, @Codigo_producto, @Cantidad) " &
                       "ON CONFLICT (idseparacion, codigo_producto) DO UPDATE SET cantidad = EXCLUDED.cantidad", Datos.DeBE(d, "@id", BE.IDSEPARACION))
        Next
    End Sub

    Private Shared Sub Cerrar(l As Datos.Lote, IdSeparacion As Integer)
        ' Sets '10' only when no line has a pending quantity above zero. A separation with no
        ' lines at all also meets NOT EXISTS. Runs in the caller's Lote, so it is confirmed with
        ' the quantity changes.
        l.Ejecutar("UPDATE separaciones SET codigo_estado = '10' WHERE idseparacion = @s AND NOT EXISTS (SELECT 1 FROM separaciones_detalle d WHERE d.idseparacion = @s " &
                   "AND d.cantidad - d.cantidad_despachada - d.cantidad_devuelta > 0)", "@s", IdSeparacion)
    End Sub

End Class
