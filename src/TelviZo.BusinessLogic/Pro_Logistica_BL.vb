''' <summary>Logistics processes: recalculating a warehouse's kardex costs (weighted average cost per product, in date order).</summary>
Public Class Pro_Logistica_BL

    ''' <summary>The products with movements in the warehouse (0: in every warehouse), each with its warehouse (codigo_producto, idalmacen).</summary>
    Public Shared Function listaProductosParaREcalculo(ByVal IdAlmacen As Object) As DataTable
        Return Datos.Tabla("SELECT DISTINCT d.codigo_producto, k.idalmacen FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex WHERE (@a = 0 OR k.idalmacen = @a) " &
                           "AND k.codigo_estado <> '05' ORDER BY d.codigo_producto, k.idalmacen", "@a", FilasCompras.Id(IdAlmacen))
    End Function

    ''' <summary>Recomputes the cost (costo_movimiento) of the warehouse's exits from the year on: entries raise the product's weighted
    ''' average cost by their own cost (a purchase's or adjustment's, a return's the cost its goods left at), and each exit is valued (its total) at the average cost of the moment.</summary>
    Public Shared Function Recalcular(ByVal IdAlmacen As Object, ByVal Anio As Object) As Boolean
        Dim desde = New Date(Math.Max(FilasCompras.Id(Anio), 1900), 1, 1)
        Using l As New Datos.Lote()
            Dim movimientos = l.Tabla("SELECT d.idkardex, d.secuencia, d.codigo_producto, d.cantidad, d.costo_movimiento, k.tipo_movimiento, k.fecha FROM kardex k " &
                                      "JOIN detalle_kardex d ON d.idkardex = k.idkardex WHERE k.idalmacen = @a AND k.codigo_estado <> '05' ORDER BY d.codigo_producto, k.fecha, k.idkardex, d.secuencia",
                                      "@a", FilasCompras.Id(IdAlmacen))
            Dim producto As String = Nothing, stock = 0D, promedio = 0D
            For Each r As DataRow In movimientos.Rows
                If CStr(r("codigo_producto")) <> producto Then producto = CStr(r("codigo_producto")) : stock = 0D : promedio = 0D
                Dim cantidad = If(IsDBNull(r("cantidad")), 0D, CDec(r("cantidad")))
                If CStr(If(IsDBNull(r("tipo_movimiento")), "", r("tipo_movimiento"))) = "S" Then
                    stock -= cantidad
                    If Not IsDBNull(r("fecha")) AndAlso CDate(r("fecha")) >= desde Then
                        l.Ejecutar("UPDATE detalle_kardex SET costo_movimiento = @c WHERE idkardex = @k AND secuencia = @s", "@c", Math.Round(promedio * cantidad, 6), "@k", r("idkardex"), "@s", r("secuencia"))
                    End If
                Else
                    Dim precio = If(IsDBNull(r("costo_movimiento")) OrElse cantidad = 0, 0D, CDec(r("costo_movimiento")) / cantidad)
                    promedio = If(stock + cantidad <= 0, precio, (Math.Max(stock, 0D) * promedio + cantidad * precio) / (Math.Max(stock, 0D) + cantidad))
                    stock += cantidad
                End If
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

End Class
