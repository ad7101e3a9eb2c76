' Price carries list, base and markup values for one reference code and trade policy; PriceRoot
' wraps a list of them.
Namespace API.EC

    Public Class Price
        Public Property listPrice As Decimal
        Public Property markup As Integer
        Public Property basePrice As Decimal
        Public Property referenceCode As String
        Public Property tradePolicy As String
    End Class

    Public Class PriceRoot
        Public Property Prices As List(Of Price)
    End Class

End Namespace
