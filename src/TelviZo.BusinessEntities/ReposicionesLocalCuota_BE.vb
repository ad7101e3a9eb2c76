''' <summary>
''' Cuota de venta de un local en una fecha.
''' </summary>
Public Class ReposicionesLocalCuota_BE

    Public Property Codigo_Moneda As String
    Public Property IdLocal As Integer
    Public Property Importe As Decimal
    Public Property Contribucion As Decimal
    Public Property Fecha As Date
    Public Property IdCuota As Integer

End Class
