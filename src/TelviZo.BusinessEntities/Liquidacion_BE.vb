''' <summary>
''' Shapes a header record and its list of detail lines as property bags with no behaviour. The
''' header keeps a single currency, exchange rate and amount, while every detail line has its own.
''' Nothing here totals the lines or checks them against the header, so whoever builds the object
''' must do that.
''' </summary>
Public Class Liquidacion_BE
    Public Property IdLiquidacion As Integer
    Public Property Fecha As Date
    Public Property Glosa As String
    Public Property Codigo_Estado As String
    Public Property IdAuditoria As Integer
    Public Property Codigo_Moneda As String
    Public Property Tipo_Cambio As Decimal
    Public Property IdVoucher As Integer
    Public Property IdProyecto As Integer
    Public Property Importe As Decimal
    Public Property IdPersona As Integer
    Public Property Tipo_Persona As Integer

    ''' <summary>
    ''' This type is separate from the DetalleBE classes nested in other entities despite the shared
    ''' name, so a detail from one cannot be placed in another's Detalles list.
    ''' </summary>
    Public Class DetalleBE
        Public Property Liquidacion_Item As Integer
        Public Property DH As String
        Public Property Glosa As String
        Public Property Tipo_Cambio As Decimal
        Public Property Codigo_Documento As String
        Public Property Documento As String
        Public Property No_Registrado As String
        Public Property Importe As Decimal
        Public Property Codigo_Moneda As String
        Public Property IdPersona As Integer
        Public Property Tipo_Persona As Integer
        Public Property Centro_Costo As String
        Public Property Codigo_Banco As String
        Public Property Cuenta_Banco As String
        Public Property Cheque As Integer
        Public Property Item As Integer
        Public Property Secuencia As Integer
        Public Property IdProvision As Integer
        Public Property Movimiento As Integer
        Public Property Cuenta As String
        Public Property Partida As String
        Public Property Codigo_Concepto As Integer
        Public Property Analitico_Contable As String
        Public Property DTC As Decimal
        Public Property IdAuditoria_Cheque_Recibo As Integer
        Public Property Cuenta_Nombre As String
        Public Property Partida_Nombre As String
        Public Property Concepto_Nombre As String
        Public Property Doc As String
        Public Property Persona As String
        Public Property Ingreso As String
    End Class

    ''' <summary>
    ''' Starts as Nothing, so it must be given a new list before any detail is added.
    ''' </summary>
    Public Property Detalles As List(Of DetalleBE)

End Class
