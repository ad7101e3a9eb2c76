''' <summary>
''' Liquidacion de una orden de distribucion: efectivo, cheques y no efectivo que rinde el vendedor.
''' </summary>
Public Class OrdenDistribucion_BE

    Public Property Codigo_banco As String
    Public Property Cuenta_banco As String
    Public Property Idvendedor As Integer
    Public Property Fecha_liquidacion As Date
    Public Property Iddistribucion As Integer
    Public Property Idauditoria As Integer
    Public Property Fecha_emision As Date
    Public Property Observacion As String
    Public Property Idmovimiento As Integer
    ''' <summary>
    ''' Cheques use their own bank, account and movement id, separate from Codigo_banco,
    ''' Cuenta_banco and Idmovimiento above.
    ''' </summary>
    Public Property Codigo_banco_cheques As String
    Public Property Cuenta_banco_cheques As String
    Public Property Idmovimiento_cheques As Integer
    ''' <summary>
    ''' These amounts are Decimal and start at 0 until filled.
    ''' </summary>
    Public Property Importe_anticipo As Decimal
    Public Property Total_noefectivo As Decimal
    Public Property Total_efectivo As Decimal
    Public Property Idzona As Integer
    Public Property Idvoucher_liquidacion As Integer
    Public Property Por_rendir As Decimal
    Public Property Caja As String
    ''' <summary>
    ''' Cheques has no initializer, so it is Nothing until a list is assigned. Check it before
    ''' adding or iterating.
    ''' </summary>
    Public Property Cheques As List(Of ChequesBE)

    ''' <summary>
    ''' Cheque recibido en la liquidacion.
    ''' </summary>
    Public Class ChequesBE

        ''' <summary>
        ''' Each cheque carries its own currency code; the liquidation itself has no currency field.
        ''' </summary>
        Public Property Codigo_moneda As String
        Public Property Banco As String
        Public Property Fecha_emision As Date
        Public Property Fecha_pago As Date
        Public Property Flag_diferido As String
        Public Property Idpersona As Integer
        Public Property Importe As Decimal

    End Class

End Class
