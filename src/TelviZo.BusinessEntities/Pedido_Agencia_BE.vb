''' <summary>
''' Holds an agency record for an order as six plain settable properties, with no validation.
''' </summary>
Public Class Pedido_Agencia_BE
    Public Property idagencia As Integer
    Public Property identificado As String
    Public Property agencia As String
    Public Property numero_identidad As String
    Public Property direccion As String
    Public Property glosa As String
End Class
