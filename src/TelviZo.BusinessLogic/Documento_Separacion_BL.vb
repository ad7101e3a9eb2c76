''' <summary>Point-of-sale separations (documento_separacion): goods a customer reserves with a payment, with their lines and payments.</summary>
Public Class Documento_Separacion_BL

    ''' <summary>Saves the separation with its lines and payments; returns its id.</summary>
    Public Shared Function Nuevo(ByVal BE As Documento_Separacion_BE) As Integer
        ' The header, lines and payments share one batch, committed only by Confirmar at the end.
        Using l As New Datos.Lote()
            ' An unset Date (year 1), or any date before 1753, is replaced with the current date
            ' and time.
            If BE.Fecha.Year < 1753 Then BE.Fecha = Now
            ' The audit entry is made before the insert so its id is stored with the header.
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "CREACION")
            ' The value Insertar returns becomes the separation's id, which is used as @id for
            ' every line and payment and returned. @desc is read with CallByName from the property
            ' named Descripcíon_Auxiliar, and CallByName throws if the entity has no such
            ' property. A NULL Codigo_Estado is stored as '01', the only state ListarTodos shows.
            BE.Codigo_Movimiento_Sep = l.Insertar("INSERT INTO documento_separacion (fecha, codigo_documento, documento, tipo_auxiliar, codigo_auxiliar, descripcion_auxiliar, codigo_moneda, " &
                "porcentaje_impuesto, importe_subtotal, importe_impuesto, importe_descuento, importe_total, importe_separacion, codigo_cajero_venta, tipo_cambio, porcentaje_descuento, " &
                "codigo_guia_almacen, codigo_almacen, fecha_recojo, codigo_estado, idauditoria) VALUES (@Fecha, @Codigo_Documento, @Documento, @Tipo_Auxiliar, @Codigo_Auxiliar, @desc, " &
                "@Codigo_Moneda, @Porcentaje_Impuesto, @Importe_SubTotal, @Importe_Impuesto, @Importe_Descuento, @Importe_Total, @Importe_Separacion, @Codigo_Cajero_Venta, @Tipo_Cambio, " &
                "@Porcentaje_Descuento, @Codigo_Guia_Almacen, @Codigo_Almacen, @Fecha_Recojo, COALESCE(@Codigo_Estado, '01'), @IdAuditoria)",
                Datos.DeBE(BE, "@desc", CallByName(BE, "Descripcíon_Auxiliar", CallType.Get)))
            ' A Nothing list counts as empty. Each line supplies its own values plus the header's
            ' @id.
            For Each d In If(BE.Detalles, New List(Of Documento_Separacion_BE.DetalleBE))
                l.Ejecutar("INSERT INTO documento_separacion_detalle (codigo_movimiento_sep, secuencia, codigo_producto, cantidad, precio_unitario, porcentaje_descuento, importe_subtotal, " &
                    "importe_impuesto, importe_total, codigo_vendedor) VALUES (@id, @Secuencia, @Codigo_Producto, @Cantidad, @Precio_Unitario, @Porcentaje_Descuento, @Importe_SubTotal, " &
                    "@Importe_Impuesto, @Importe_Total, @Codigo_Vendedor)", Datos.DeBE(d, "@id", BE.Codigo_Movimiento_Sep))
            Next
            ' Payments follow the same pattern as the lines, each tied to the header through @id.
            For Each m In If(BE.Movimientos, New List(Of Documento_Separacion_BE.MovimientoBE))
                l.Ejecutar("INSERT INTO documento_separacion_movimiento (codigo_movimiento_sep, secuencia_movimiento, fecha, tipo_cambio, codigo_forma_pagoventa, codigo_moneda, importe_total, " &
                    "codigo_documento, documento, codigo_movimiento_caja) VALUES (@id, @Secuencia_Movimiento, @Fecha, @Tipo_Cambio, @Codigo_Forma_PagoVenta, @Codigo_Moneda, @Importe_Total, " &
                    "@Codigo_Documento, @Documento, @Codigo_Movimiento_Caja)", Datos.DeBE(m, "@id", BE.Codigo_Movimiento_Sep))
            Next
            l.Confirmar()
        End Using
        ' The id is read after the Using, once the batch is confirmed and disposed.
        Return BE.Codigo_Movimiento_Sep
    End Function

    ''' <summary>Active separations of the customer with what was paid and what is owed.</summary>
    Public Shared Function ListarTodos(ByVal Codigo_Auxiliar As Object) As DataTable
        ' importe_pagado sums the payments and is 0 when there are none. saldo is total minus
        ' paid: 300.00 with 120.00 paid gives 180.00. Only state '01' is listed, newest first.
        Return Datos.Tabla("SELECT s.codigo_movimiento_sep, s.fecha, s.documento, s.codigo_auxiliar, s.descripcion_auxiliar, s.codigo_moneda, s.importe_total, " &
            "COALESCE((SELECT SUM(m.importe_total) FROM documento_separacion_movimiento m WHERE m.codigo_movimiento_sep = s.codigo_movimiento_sep), 0) AS importe_pagado, " &
            "s.importe_total - COALESCE((SELECT SUM(m.importe_total) FROM documento_separacion_movimiento m WHERE m.codigo_movimiento_sep = s.codigo_movimiento_sep), 0) AS saldo, " &
            "s.fecha_recojo, s.codigo_estado FROM documento_separacion s WHERE s.codigo_auxiliar = @c AND s.codigo_estado = '01' ORDER BY s.fecha DESC", "@c", Kardex_BL.Id(Codigo_Auxiliar))
    End Function

    Public Shared Function Listar_Todos_Detalles(ByVal Codigo_Movimiento_Sep As Object) As DataTable
        ' The LEFT JOIN keeps lines whose product is not found, with a NULL producto.
        Return Datos.Tabla("SELECT d.secuencia, d.codigo_producto, p.producto, d.cantidad, d.precio_unitario, d.porcentaje_descuento, d.importe_subtotal, d.importe_impuesto, " &
            "d.importe_total, d.codigo_vendedor FROM documento_separacion_detalle d LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto " &
            "WHERE d.codigo_movimiento_sep = @id ORDER BY d.secuencia", "@id", Kardex_BL.Id(Codigo_Movimiento_Sep))
    End Function

End Class
