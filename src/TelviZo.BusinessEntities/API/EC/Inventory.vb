' Carries one SKU's quantity at one warehouse, with no logic or validation.
Namespace API.EC
    Public Class Inventory
        Public Property skuid As Integer
        Public Property warehouseId As String
        Public Property quantity As Integer
    End Class
End Namespace
