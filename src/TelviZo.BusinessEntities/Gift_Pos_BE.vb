''' <summary>
''' Holds one gift card transaction at a point of sale, with its header data plus an optional list
''' of detail lines. All values are plain settable properties with language defaults.
''' </summary>
Public Class Gift_Pos_BE
    Public Property idauditoria As Integer
    ''' <summary>
    ''' This list is Nothing until a caller assigns it.
    ''' </summary>
    Public Property detalles As List(Of DetalleBE)
    Public Property idsucursal As Integer
    Public Property idtransaccion As Integer
    Public Property idvendedor As Integer
    ''' <summary>
    ''' Codigo_Gift is an Integer here but a String in DetalleBE, so copying between the two needs a
    ''' conversion.
    ''' </summary>
    Public Property Codigo_Gift As Integer
    Public Property Codigo_Moneda As String
    Public Property Fecha As Date
    Public Property Importe As Decimal
    Public Property Nombre As String
    Public Property Codigo_Estado As String
    Public Property Motivo_Anulacion As String
    Public Property Flag_Enviado As String
    Public Property Codigo_Movimiento_Caja As Integer
    Public Property Codigo_Vendedor As Integer
    Public Property Gift_Card As String
    ''' <summary>
    ''' Tipo_Cambio defaults to 0 when unset.
    ''' </summary>
    Public Property Tipo_Cambio As Decimal

    ''' <summary>
    ''' This nested type is distinct from Gift_Card_Sede_Central_BE.DetalleBE despite having
    ''' identical members.
    ''' </summary>
    Public Class DetalleBE
        Public Property idsucursal As Integer
        Public Property idtransaccion As Integer
        Public Property Secuencia As Integer
        Public Property Fecha As Date
        Public Property Codigo_Gift As String
        Public Property Codigo_Punto_Emision As Integer
        Public Property DocRefer As String
        Public Property Beneficiario As String
        Public Property Codigo_Movimiento_Caja As Integer
        Public Property Codigo_Moneda As String
        Public Property Importe As Decimal
        Public Property Factor As Integer
        Public Property Codigo_Estado As String
    End Class
End Class
