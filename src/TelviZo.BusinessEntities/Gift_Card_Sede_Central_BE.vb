''' <summary>
''' Holds a gift card summary with Ingresos, Egresos and Movimientos totals, plus a nested line type
''' for its movements. The totals are stored values and are not computed from Detalles.
''' </summary>
Public Class Gift_Card_Sede_Central_BE
    Public Property idvendedor As Integer
    Public Property idAuditoria As Integer
    Public Property flag_corporativo As String
    Public Property centro_costos As String
    Public Property idsucursal As Integer
    Public Property flag_contabilizado As String
    Public Property idpersona As Integer
    Public Property Gift_Card As String
    Public Property Codigo_Punto_Emision As Integer
    Public Property Ingresos As Decimal
    Public Property Egresos As Decimal
    Public Property Movimientos As Integer
    Public Property Codigo_Estado As String
    ''' <summary>
    ''' This list has no initializer and stays Nothing until assigned, so callers must create it
    ''' before adding lines.
    ''' </summary>
    Public Property Detalles As List(Of DetalleBE)
    Public Property Fecha_Creacion As Date
    ''' <summary>
    ''' This line type has the same members as Gift_Pos_BE.DetalleBE but is a separate type, so
    ''' values must be copied field by field to move between them.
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
        ''' <summary>
        ''' Factor is stored per line as an Integer, and no sign or range is enforced.
        ''' </summary>
        Public Property Factor As Integer
        Public Property Codigo_Estado As String
    End Class
End Class
