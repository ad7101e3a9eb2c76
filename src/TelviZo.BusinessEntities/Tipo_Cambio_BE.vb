''' <summary>
''' Pairs two currency codes and a date with three Decimal rates, each zero until set.
''' </summary>
Public Class Tipo_Cambio_BE
    Public Property Codigo_Moneda As String
    Public Property Fecha As Date
    Public Property TC_Compra As Decimal
    Public Property TC_Venta As Decimal
    Public Property Codigo_Moneda_Cambio As String
    Public Property Tipo_Cambio_Comercial As Decimal
End Class
