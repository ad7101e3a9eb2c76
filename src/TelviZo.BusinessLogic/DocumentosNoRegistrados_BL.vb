''' <summary>Ecuador: earlier sales of a product to a customer, shown when registering a document not registered at the time.</summary>
Public Class DocumentosNoRegistrados_BL

    Public Shared Function ventasPorClienteProducto(ByVal Codigo_Producto As Object, ByVal IdPersona As Object) As DataTable
        Return Datos.Tabla("SELECT c.fecha_documento, d.abreviado, c.documento AS numero_documento, l.cantidad, l.precio_unitario, l.precio_unitario AS ""PU"", " &
                           "l.porcentaje_descuento AS porc_descuento, l.importe_subtotal FROM detalle_documento l INNER JOIN cabecera_documento c ON c.idtransaccion = l.idtransaccion " &
                           "LEFT JOIN documento d ON d.codigo_documento = c.codigo_documento WHERE l.codigo_producto = @p AND c.idpersona = @c AND c.codigo_estado <> '05' " &
                           "ORDER BY c.fecha_documento DESC", "@p", CStr(If(Codigo_Producto, "")), "@c", CInt(Val(If(IdPersona, 0))))
    End Function

End Class
