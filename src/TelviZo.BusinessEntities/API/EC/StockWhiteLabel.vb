' Declares a stock record holding reference code, warehouse id and quantity.
Namespace API.EC
Public Class StockWhiteLabel
#Region "Atributos"
    Public Property referenceCode As String

    Public Property warehouseId As String

    Public Property quantity As Integer

#End Region
End Class


End Namespace
