''' <summary>Running balance of each product per warehouse (almacen_saldo), moved as documents are saved.</summary>
Public Class AlmacenSaldos_Asincrono_BL

    ''' <summary>Moves the balance by the quantity given as text (" + 5", " - 2"): the sign and the number are taken from it.</summary>
    Public Sub Actualiza(ByVal Codigo_Producto As Object, ByVal IdAlmacen As Object, ByVal Movimiento As Object)
        Dim s = CStr(If(Movimiento, "")).Replace(" ", "")
        Dim c = CDec(Val(s.TrimStart("+"c, "-"c)))
        If s.StartsWith("-") Then c = -c
        Using l As New Datos.Lote()
            Mover(l, Codigo_Producto, IdAlmacen, c)
            l.Confirmar()
        End Using
    End Sub

    ''' <summary>Moves the balance of the product in the warehouse by Cantidad (negative for an exit) in the lote.</summary>
    Friend Shared Sub Mover(l As Datos.Lote, ByVal Codigo_Producto As Object, ByVal IdAlmacen As Object, Cantidad As Decimal)
        If l.Ejecutar("UPDATE almacen_saldo SET saldo = saldo + @c, fecha = CURRENT_TIMESTAMP WHERE idalmacen = @a AND codigo_producto = @p",
                      "@a", Kardex_BL.Id(IdAlmacen), "@p", CStr(Codigo_Producto), "@c", Cantidad) = 0 Then
            l.Ejecutar("INSERT INTO almacen_saldo (idalmacen, codigo_producto, saldo, fecha) VALUES (@a, @p, @c, CURRENT_TIMESTAMP)",
                       "@a", Kardex_BL.Id(IdAlmacen), "@p", CStr(Codigo_Producto), "@c", Cantidad)
        End If
    End Sub

    ''' <summary>Moves the balances by the lines of the stored documents that Sql gives (idalmacen, codigo_producto and the quantity
    ''' with its sign: an entry in, an exit out), times Signo (-1 to undo them).</summary>
    Friend Shared Sub MoverDocumento(l As Datos.Lote, Signo As Integer, Sql As String, ParamArray p() As Object)
        For Each r As DataRow In l.Tabla(Sql, p).Rows
            Mover(l, r(1), r(0), Signo * CDec(r(2)))
        Next
    End Sub

End Class
