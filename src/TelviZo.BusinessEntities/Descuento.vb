''' <summary>
''' Resultado del calculo del descuento de un item en la venta: el mejor descuento, los de
''' cada promocion (1 y 2) y las promociones por cantidad (2x1, 3x1 ...), con "OK" o "NO".
''' </summary>
Public Class Descuento

    Public Property PORC_DESCUENTO_MINIMO As Decimal
    Public Property PRECIO_FINAL As Decimal
    Public Property GLOSA As String
    Public Property PORC_DESCUENTO_MINIMO2 As Decimal
    Public Property PORC_DESCUENTO_MINIMO1 As Decimal
    Public Property GLOSA1 As String
    Public Property IDMOTOR As Integer
    Public Property GLOSA2 As String
    Public Property PRO_4x1 As String
    Public Property PRO_4x2 As String
    Public Property PRO_4x3 As String
    Public Property IMPORTE_DESCUENTO As Decimal
    Public Property IMPORTE_DESCUENTO2 As Decimal
    Public Property PRECIO_OFERTA As Decimal
    Public Property ONOMASTICO_CANTIDAD_ITEMS_MAXIMO As Integer
    Public Property TIPO_PROMOCION As String
    Public Property PRO_3x1 As String
    Public Property PRO_3x2 As String
    Public Property IMPORTE_DESCUENTO1 As Decimal
    Public Property PRO_2x1 As String
    Public Property IDMOTOR2 As Integer
    Public Property idmotor_2x1 As Integer
    Public Property glosa_descuento_2x1 As String
    Public Property idmotor_3x1 As Integer
    Public Property glosa_descuento_3x1 As String
    Public Property idmotor_3x2 As Integer
    Public Property glosa_descuento_3x2 As String
    Public Property idmotor_4x1 As Integer
    Public Property glosa_descuento_4x1 As String
    Public Property idmotor_4x2 As Integer
    Public Property glosa_descuento_4x2 As String
    Public Property idmotor_4x3 As Integer
    Public Property glosa_descuento_4x3 As String
    Public Property IDITEM As Integer

End Class
