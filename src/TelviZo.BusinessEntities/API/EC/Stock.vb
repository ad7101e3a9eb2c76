' Stock repeats Inventory's SKU, warehouse and quantity fields and adds referenceCode; StocksRoot
' wraps a list of them.
Namespace API.EC
    Public Class Stock

        Public Property skuid As Integer
        Public Property warehouseId As String
        Public Property quantity As Integer
        Public Property referenceCode As String
    End Class

    Public Class StocksRoot
        Public Property Stocks As List(Of Stock)
    End Class

End Namespace
