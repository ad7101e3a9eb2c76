''' <summary>
''' A header record with a date, a sequence and a state that owns a list of nested detail rows with
''' payment amounts.
''' </summary>
Public Class Cierre_Diario_Pos_BE

    Public Property Fecha As DateTime
    Public Property Secuencia As Integer
    Public Property Estado As String
    ''' <summary>
    ''' Starts as Nothing, so callers must assign a list before adding rows.
    ''' </summary>
    Public Property Detalles As List(Of DetalleBE)

    Public Class DetalleBE
        Public Property Item As Integer
        Public Property Codigo_FormaPago As String
        Public Property Forma_Pago As String
        Public Property Importe_Soles As Decimal
        Public Property Importe_Dolares As Decimal
    End Class

End Class
