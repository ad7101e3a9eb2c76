''' <summary>
''' Holds one ticket header and its line items; each DetalleBE repeats IDTICKET, but nothing here
''' keeps it equal to the header's value.
''' </summary>
Public Class TicketRecaudacion_BE

    Public Property IDTICKET As Int32
    Public Property IDSUCURSAL As Int32
    Public Property IDVENDEDOR As Int32
    Public Property IDPERSONA As Int32
    Public Property FECHA As DateTime
    Public Property IMPORTE As Decimal
    Public Property EAN As String
    Public Property CODIGO_ESTADO As String
    Public Property NRO_TRX As Int32
    Public Property NRO_CAJA As Int32
    Public Property IDTRANSACCION As Int32
    Public Property TIPO As String

    Public Class DetalleBE
        Public Property IDTICKET As Int32
        Public Property CODIGO_PRODUCTO As String
        Public Property CANTIDAD As Int32
        Public Property PRECIO_UNITARIO As Decimal
        Public Property PORC_DSCTO1 As Decimal
        Public Property PORC_DSCTO2 As Decimal
        ''' <summary>
        ''' Stored as given, not derived from CANTIDAD, PRECIO_UNITARIO or the discounts, so it may
        ''' disagree with them.
        ''' </summary>
        Public Property IMPORTE_TOTAL As Decimal
        Public Property GLOSA_DESCUENTO As String
        Public Property CANTIDAD_REGALO As Int32

    End Class

    ''' <summary>
    ''' A public field with no initializer, so it is Nothing until a list is assigned.
    ''' </summary>
    Public detalles As List(Of DetalleBE)

End Class
