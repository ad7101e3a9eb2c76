''' <summary>Logistics processes: recalculating a warehouse's kardex (running balances per product, in date order).</summary>
Public Class Pro_Logistica_BL

    ''' <summary>The products with movements in the warehouse (codigo_producto).</summary>
    Public Shared Function listaProductosParaREcalculo(ByVal IdAlmacen As Object) As DataTable
        Return Datos.Tabla("SELECT DISTINCT d.codigo_producto FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex WHERE k.idalmacen = @a AND k.codigo_estado <> '05' ORDER BY d.codigo_producto", "@a", FilasCompras.Id(IdAlmacen))
    End Function

    ''' <summary>Recomputes the running balance (saldo) of every kardex line of the warehouse from the year on.</summary>
    Public Shared Function Recalcular(ByVal IdAlmacen As Object, ByVal Anio As Object) As Boolean
        Datos.Ejecutar("UPDATE detalle_kardex SET saldo = s.saldo FROM (SELECT d.idkardex, d.codigo_producto, k.fecha, SUM(CASE WHEN k.tipo_movimiento = 'S' THEN -d.cantidad ELSE d.cantidad END) " &
                       "OVER (PARTITION BY d.codigo_producto ORDER BY k.fecha, k.idkardex) AS saldo FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex " &
                       "WHERE k.idalmacen = @a AND k.codigo_estado <> '05') s WHERE detalle_kardex.idkardex = s.idkardex AND detalle_kardex.codigo_producto = s.codigo_producto AND s.fecha >= @desde",
                       "@a", FilasCompras.Id(IdAlmacen), "@desde", New Date(Math.Max(FilasCompras.Id(Anio), 1900), 1, 1))
        Return True
    End Function

End Class
