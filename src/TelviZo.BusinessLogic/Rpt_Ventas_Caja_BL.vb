''' <summary>The invoice print of the register: one row per line with the header's data.</summary>
Public Class Rpt_Ventas_Caja_BL

    ''' <summary>Every document's print rows (Todos), or the table empty with its columns for the screen to fill (False).</summary>
    Public Shared Function Listar_Todos_Factura(ByVal Todos As Boolean) As DataTable
        Return Datos.Tabla("SELECT c.idtransaccion, c.documento, c.fecha_documento AS fecha, c.nombre AS descripcion_auxiliar, c.identidad AS identidad_auxiliar, " &
                           "c.direccion_entrega AS direccion_auxiliar, l.codigo_producto, COALESCE(p.producto, l.producto) AS producto, l.cantidad, l.precio_unitario, " &
                           "l.importe_total AS det_importe_total, c.importe_subtotal AS cab_importe_subtotal, c.importe_impuesto AS cab_importe_impuesto, c.importe_total AS cab_importe_total, " &
                           "CAST('' AS varchar(250)) AS numeros_letras FROM cabecera_documento c INNER JOIN detalle_documento l ON l.idtransaccion = c.idtransaccion " &
                           "LEFT JOIN producto p ON p.codigo_producto = l.codigo_producto WHERE @t ORDER BY c.idtransaccion, l.secuencia", "@t", Todos)
    End Function

End Class
