''' <summary>
''' Cantidad por color que se repone a un local.
''' </summary>
Public Class ReposicionesLocalColor_BE

    Public Property IdLocal As Integer
    Public Property IdColor As Integer
    Public Property Cantidad As Decimal
    Public Property IdLocal_Color As Integer

End Class
