''' <summary>
''' Has the same three properties as API.EC.StockWhiteLabel, but no namespace.
''' </summary>
Public Class StockRoot
#Region "Atributos"

    Public Property referenceCode As String
    Public Property warehouseId As String
    Public Property quantity As Integer

#End Region
End Class
