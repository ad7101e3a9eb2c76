''' <summary>Purchase price trend: per product, the first and last price paid in purchase orders between two dates.</summary>
Public Class HistorialPrecios_BL

    ''' <summary>Per product (of the supplier and product given, 0/"" any) in the currency given: first and last order, price, supplier and date.</summary>
    Public Function TendenciaPrecios(ByVal FechaInicio As Object, ByVal FechaFin As Object, ByVal IdProveedor As Object, ByVal Codigo_Producto As Object,
                                     ByVal Codigo_Moneda As Object, ByVal Filtro As Object) As DataTable
        ' Reads the purchase-order lines in the range and numbers each one twice within its
        ' product. primero is 1 on the product's earliest order, ordered by date and then idorden
        ' to break ties. ultimo is 1 on its latest order. Annulled orders (state 05) are left out.
        ' A supplier of 0, or an empty product or currency, lets any value through. Filtro is
        ' appended after these conditions through Datos.Filtro.
        Dim lineas = "SELECT o.idorden, o.numero_orden, o.fecha_emision, o.codigo_moneda, o.idpersona, pe.persona, d.codigo_producto, d.descripcion_articulo, d.codigo_unimed, d.precio_unitario, " &
            "ROW_NUMBER() OVER (PARTITION BY d.codigo_producto ORDER BY o.fecha_emision, o.idorden) AS primero, " &
            "ROW_NUMBER() OVER (PARTITION BY d.codigo_producto ORDER BY o.fecha_emision DESC, o.idorden DESC) AS ultimo FROM compras_orden_cabecera o " &
            "JOIN compras_orden_detalle d ON d.idorden = o.idorden LEFT JOIN persona pe ON pe.idpersona = o.idpersona WHERE o.codigo_estado <> '05' " &
            "AND o.fecha_emision >= @ini AND o.fecha_emision < @fin AND (@prov = 0 OR o.idpersona = @prov) AND (@prod = '' OR d.codigo_producto = @prod) " &
            "AND (@mon = '' OR o.codigo_moneda = @mon)" & Datos.Filtro(Filtro)
        ' The same line query is built twice and joined on the product: u keeps the last line and
        ' i the first, so a product bought once shows the same order on both sides. @fin is the
        ' day after FechaFin, which counts the end date in full; for example, 1 to 31 March reads
        ' emissions before 1 April. A missing date stands for today.
        Return Datos.Tabla("SELECT u.idorden, u.codigo_producto, u.descripcion_articulo, u.codigo_unimed AS unidad, m.moneda, u.numero_orden AS ultima_orden, u.precio_unitario AS ultimo_precio, " &
                           "u.persona AS ultimo_proveedor, u.fecha_emision AS ultima_fecha, i.numero_orden AS inicial_orden, i.precio_unitario AS inicial_precio, i.persona AS inicial_proveedor, " &
                           "i.fecha_emision AS inicial_fecha FROM (" & lineas & ") u JOIN (" & lineas & ") i ON i.codigo_producto = u.codigo_producto AND i.primero = 1 " &
                           "LEFT JOIN moneda m ON m.codigo_moneda = u.codigo_moneda WHERE u.ultimo = 1 ORDER BY u.descripcion_articulo",
                           "@ini", CDate(If(FechaInicio, Date.Today)).Date, "@fin", CDate(If(FechaFin, Date.Today)).Date.AddDays(1), "@prov", CInt(Val(If(IdProveedor, 0))),
                           "@prod", CStr(If(Codigo_Producto, "")), "@mon", CStr(If(Codigo_Moneda, "")))
    End Function

End Class
