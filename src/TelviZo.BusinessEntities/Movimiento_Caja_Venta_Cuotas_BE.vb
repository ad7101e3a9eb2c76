''' <summary>
''' A cash movement record with bank, account and total fields, owning a list of instalment rows.
''' </summary>
Public Class Movimiento_Caja_Venta_Cuotas_BE

    Public Property Secuencia_MovimientoCaja As Integer
    Public Property Codigo_Banco As String
    Public Property Cuenta_Banco As String
    Public Property Codigo_Movimiento_Caja As Integer
    Public Property Importe_Total As Decimal
    Public Property Detalles As List(Of DetalleBE)

    Public Class DetalleBE
        ''' <summary>
        ''' Lower-case cuenta is the declared property name; text-based mapping must use it
        ''' unchanged.
        ''' </summary>
        Public Property cuenta As String
        ''' <summary>
        ''' Cuota is an Integer and defaults to 0 until assigned.
        ''' </summary>
        Public Property Cuota As Integer
        Public Property Fecha As DateTime
        Public Property Glosa As String
        Public Property Codigo_Moneda As String
        Public Property Tipo_Cambio As Decimal
        Public Property Importe As Decimal
        Public Property Codigo_Forma_PagoVenta As String
    End Class

End Class
