''' <summary>
''' Deposito en garantia de un cliente, con su asiento.
''' </summary>
Public Class DepositosGarantia_BE

    Public Property Idauditoria As Integer
    Public Property Idpersona As Integer
    Public Property Fecha As Date
    Public Property Importe As Decimal
    Public Property Glosa As String
    Public Property Idgarantia As Integer
    Public Property Persona As String
    Public Property Iddeposito As Integer
    Public Property Detalles As List(Of DetalleBE)

    ''' <summary>
    ''' Linea del asiento del deposito; toma los campos de Voucher_BE.DetalleBE.
    ''' </summary>
    Public Class DetalleBE
        Inherits Voucher_BE.DetalleBE

        Public Property Codigo_unimed As String
        Public Property Descripcion As String

    End Class

End Class
