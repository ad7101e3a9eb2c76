''' <summary>Stock of a product in a warehouse today (from the kardex).</summary>
Public Class Almancen_Saldo_BL

    Public Shared Function Obtener_Stock_Fecha(ByVal Codigo_Producto As Object, ByVal IdAlmacen As Object) As Decimal
        Return Kardex_BL.StockA(Codigo_Producto, IdAlmacen, Today)
    End Function

End Class
