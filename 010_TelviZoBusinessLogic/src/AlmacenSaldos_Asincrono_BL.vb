''' <summary>Running balance of each product per warehouse (almacen_saldo), moved as documents are saved.</summary>
Public Class AlmacenSaldos_Asincrono_BL

    ''' <summary>Moves the balance by the quantity given as text (" + 5", " - 2"): the sign and the number are taken from it.</summary>
    Public Sub Actualiza(ByVal Codigo_Producto As Object, ByVal IdAlmacen As Object, ByVal Movimiento As Object)
        Dim s = CStr(If(Movimiento, "")).Replace(" ", "")
        Dim c = CDec(Val(s.TrimStart("+"c, "-"c)))
        If s.StartsWith("-") Then c = -c
        If Datos.Ejecutar("UPDATE almacen_saldo SET saldo = saldo + @c, fecha = CURRENT_TIMESTAMP WHERE idalmacen = @a AND codigo_producto = @p",
                          "@a", Kardex_BL.Id(IdAlmacen), "@p", CStr(Codigo_Producto), "@c", c) = 0 Then
            Datos.Ejecutar("INSERT INTO almacen_saldo (idalmacen, codigo_producto, saldo, fecha) VALUES (@a, @p, @c, CURRENT_TIMESTAMP)",
                           "@a", Kardex_BL.Id(IdAlmacen), "@p", CStr(Codigo_Producto), "@c", c)
        End If
    End Sub

End Class
