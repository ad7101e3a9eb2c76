''' <summary>
''' An inventory header with a warehouse code, date, note and state that owns a list of nested
''' per-product detail rows.
''' </summary>
Public Class Inventario_BE

    Public Property Codigo_Inventario As Integer
    Public Property Codigo_Almacen As String
    Public Property Fecha As DateTime
    Public Property Glosa As String
    Public Property Codigo_Estado As String
    Public Property Detalles As List(Of DetalleBE)

    Public Class DetalleBE
        Public Property Secuencia As Integer
        Public Property Codigo_Producto As String
        ''' <summary>
        ''' Cantidad and Cantidad_Sistema are Decimal, so fractional quantities are kept exactly.
        ''' </summary>
        Public Property Cantidad As Decimal
        Public Property Codigo_Estado As String
        Public Property Cantidad_Sistema As Decimal
        Public Property Codigo_Guia_Almacen As Integer
    End Class

End Class
