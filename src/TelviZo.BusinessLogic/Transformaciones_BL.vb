''' <summary>Transformations (transformacion and its lines): products that leave the warehouse (S) to become other products that enter it (E),
''' with the services of purchase orders charged to them (flag_servicio). The exit and entry documents are kardex documents linked by confirmaMovimiento.</summary>
Public Class Transformaciones_BL

    ''' <summary>The lines of the transformation (none for 0); a service line's costo_unitario is its total, as the screen saves it. A produced
    ''' line's costo is its share by quantity of the consumed lines' total (the screen saves none for it): generaParte values the entry with it.</summary>
    Private Shared Function Lineas(Id As Object, EntradaSalida As String, Servicio As String) As DataTable
        Return Datos.Tabla("SELECT d.secuencia, d.codigo_producto, p.producto, p.codigo_unimed, d.cantidad, CASE WHEN d.entrada_salida = 'E' AND d.flag_servicio = 'N' THEN " &
            "d.cantidad * (SELECT SUM(s.cantidad * s.costo_unitario) FROM transformacion_detalle s WHERE s.idtransformacion = d.idtransformacion AND s.entrada_salida = 'S') / " &
            "NULLIF((SELECT SUM(e.cantidad) FROM transformacion_detalle e WHERE e.idtransformacion = d.idtransformacion AND e.entrada_salida = 'E' AND e.flag_servicio = 'N'), 0) " &
            "ELSE d.costo_unitario END AS costo, " &
            "CASE WHEN d.flag_servicio = 'S' THEN d.costo_unitario ELSE d.cantidad * d.costo_unitario END AS importe_total, d.precio_unitario, d.idorden, o.numero_orden, " &
            "o.fecha_emision, o.codigo_moneda AS simbolo_moneda FROM transformacion_detalle d LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto " &
            "LEFT JOIN compras_orden_cabecera o ON o.idorden = d.idorden WHERE d.idtransformacion = @id AND d.entrada_salida = @es AND d.flag_servicio = @s ORDER BY d.secuencia",
            "@id", Kardex_BL.Id(Id), "@es", EntradaSalida, "@s", Servicio)
    End Function

    Public Function TraerEntradas(ByVal IdTransformacion As Object, ByVal IdAlmacen As Object) As DataTable
        Return Lineas(IdTransformacion, "E", "N")
    End Function

    Public Function TraerSalidas(ByVal IdTransformacion As Object, ByVal IdAlmacen As Object) As DataTable
        Return Lineas(IdTransformacion, "S", "N")
    End Function

    ''' <summary>The services charged to the transformation (none for a new one, 0: the screen adds them from the orders, VisorDetelleOrden).</summary>
    Public Function TraerServicios(ByVal IdTransformacion As Object) As DataTable
        Return Lineas(IdTransformacion, "E", "S")
    End Function

    ''' <summary>The transformations issued between the two dates (the list screen). A transformation's state 06 is in process, as its edit
    ''' screen reads it (the shared state 06 is PAGADO): it shows as EN PROCESO (04).</summary>
    Public Function traerTodos(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        Return Datos.Tabla("SELECT t.idtransformacion, t.fecha_emision, a.almacen, t.obs, t.tipo_cambio, t.flag_aprobacion, e.estado, t.idkardex_salida, t.idkardex_entrada " &
            "FROM transformacion t LEFT JOIN almacen a ON a.idalmacen = t.idalmacen LEFT JOIN estado e ON e.codigo_estado = CASE t.codigo_estado WHEN '06' THEN '04' ELSE t.codigo_estado END " &
            "WHERE t.fecha_emision >= @ini AND t.fecha_emision < @fin ORDER BY t.fecha_emision, t.idtransformacion",
            "@ini", CDate(FechaIni).Date, "@fin", CDate(FechaFin).Date.AddDays(1))
    End Function

    Public Function traerTransformacionPoriD(ByVal IdTransformacion As Object) As TransformacionesBE
        Dim BE = Datos.Obtener(Of TransformacionesBE)("SELECT idtransformacion, idalmacen, fecha_emision, tipo_cambio, obs, flag_aprobacion, codigo_estado, idauditoria FROM transformacion " &
                                                     "WHERE idtransformacion = @id", "@id", Kardex_BL.Id(IdTransformacion))
        If BE IsNot Nothing Then BE.Detalles = Datos.Lista(Of TransformacionesBE.DetalleBE)("SELECT secuencia, codigo_producto, entrada_salida, flag_servicio, cantidad, costo_unitario, " &
            "precio_unitario, porc_descuento, importe_total, idorden FROM transformacion_detalle WHERE idtransformacion = @id ORDER BY secuencia", "@id", BE.Idtransformacion)
        Return BE
    End Function

    ''' <summary>Saves a new transformation (in process, state 06); returns its id.</summary>
    Public Function nuevo(ByVal BE As TransformacionesBE) As Integer
        Using l As New Datos.Lote()
            BE.Idauditoria = l.Auditar(0, "CREACION")
            BE.Idtransformacion = l.Insertar("INSERT INTO transformacion (idalmacen, fecha_emision, tipo_cambio, obs, flag_aprobacion, codigo_estado, idauditoria) VALUES (@Idalmacen, " &
                "@Fecha_emision, @Tipo_cambio, @Obs, COALESCE(@Flag_aprobacion, 'N'), COALESCE(@Codigo_estado, '06'), @Idauditoria)", Datos.DeBE(BE))
            Grabar(l, BE)
            l.Confirmar()
        End Using
        Return BE.Idtransformacion
    End Function

    Public Function actualizar(ByVal BE As TransformacionesBE) As Boolean
        Using l As New Datos.Lote()
            BE.Idauditoria = l.Auditar(BE.Idauditoria, "MODIFICACION")
            Dim n = l.Ejecutar("UPDATE transformacion SET idalmacen = @Idalmacen, fecha_emision = @Fecha_emision, tipo_cambio = @Tipo_cambio, obs = @Obs, idauditoria = @Idauditoria " &
                               "WHERE idtransformacion = @Idtransformacion", Datos.DeBE(BE))
            l.Ejecutar("DELETE FROM transformacion_detalle WHERE idtransformacion = @id", "@id", BE.Idtransformacion)
            Grabar(l, BE)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    Private Shared Sub Grabar(l As Datos.Lote, BE As TransformacionesBE)
        For Each d In If(BE.Detalles, New List(Of TransformacionesBE.DetalleBE))
            l.Ejecutar("INSERT INTO transformacion_detalle (idtransformacion, secuencia, codigo_producto, entrada_salida, flag_servicio, cantidad, costo_unitario, precio_unitario, " &
                "porc_descuento, importe_total, idorden) VALUES (@id, @Secuencia, @Codigo_producto, @Entrada_salida, COALESCE(@Flag_servicio, 'N'), @Cantidad, @Costo_unitario, " &
                "@Precio_unitario, @Porc_descuento, @Importe_total, NULLIF(@Idorden, 0))", Datos.DeBE(d, "@id", BE.Idtransformacion))
        Next
    End Sub

    ''' <summary>Links the transformation's exit (S) or entry (E) warehouse document.</summary>
    Public Function confirmaMovimiento(ByVal IdTransformacion As Object, ByVal IdKardex As Object, ByVal EntradaSalida As Object) As Boolean
        Dim col = If(CStr(If(EntradaSalida, "")) = "E", "idkardex_entrada", "idkardex_salida")
        Datos.Ejecutar("UPDATE kardex SET idtransformacion = @t WHERE idkardex = @k", "@t", Kardex_BL.Id(IdTransformacion), "@k", Kardex_BL.Id(IdKardex))
        Return Datos.Ejecutar("UPDATE transformacion SET " & col & " = @k WHERE idtransformacion = @t", "@t", Kardex_BL.Id(IdTransformacion), "@k", Kardex_BL.Id(IdKardex)) > 0
    End Function

    ''' <summary>Approves the transformation (state 25).</summary>
    Public Function aprobar(ByVal IdTransformacion As Object, ByVal IdAuditoria As Object) As Boolean
        Return Datos.Ejecutar("UPDATE transformacion SET flag_aprobacion = 'S', codigo_estado = '25', idauditoria = @aud WHERE idtransformacion = @t",
                              "@t", Kardex_BL.Id(IdTransformacion), "@aud", Datos.Auditar(Kardex_BL.Id(IdAuditoria), "APROBACION")) > 0
    End Function

End Class
