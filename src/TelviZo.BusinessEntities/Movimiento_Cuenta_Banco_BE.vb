''' <summary>
''' Carries one record with a header of bank, account, date, amount and accounting-period fields and
''' a nested list of detail lines, all as plain properties with no behaviour. Flags are Strings and
''' identifiers are Integers, so unset values read as Nothing or 0. Any meaning of these values, and
''' any link to other records, lives in the code that uses the class.
''' </summary>
Public Class Movimiento_Cuenta_Banco_BE
    Public Property Codigo_Banco As String
    Public Property Cuenta_Banco As String
    Public Property Movimiento As Integer
    Public Property Fecha As Date
    Public Property Secuencia As Integer
    Public Property Cheque As Integer
    Public Property Codigo_Moneda As String
    Public Property Ingreso_Egreso As String
    Public Property Descripcion As String
    Public Property Tipo_Cambio As Decimal
    Public Property Importe As Decimal
    Public Property Codigo_Concepto_Movimiento As String
    Public Property Codigo_Documento As String
    Public Property Documento As String
    Public Property Cuenta As String
    Public Property Codigo_Tranferencia As Integer
    Public Property Codigo_Banco_Ref As String
    Public Property Cuenta_Banco_Ref As String
    Public Property Flag_Conciliado As String
    Public Property Flag_Contabilizado As String
    Public Property Automatico As String
    Public Property Anio_Contable As Integer
    Public Property Mes_Contable As Integer
    Public Property Libro_Contable As String
    Public Property Voucher_Contable As Integer
    Public Property Responsable As String
    ''' <summary>
    ''' Date is a value type, so an unfilled date reads as Date.MinValue and cannot mark a missing
    ''' value; the same holds for Fecha and the detail dates.
    ''' </summary>
    Public Property Fecha_Documento_Caja As Date
    Public Property Codigo_Liquidacion As Integer
    Public Property Secuencia_Liquidacion As Integer
    Public Property IdProvision As Integer
    Public Property Codigo_Transaccion As Integer
    Public Property Codigo_Guia_Almacen As Integer
    Public Property Flag_Inicial As String
    Public Property Codigo_Documento_Bak As String
    Public Property IdPersona As Integer
    Public Property Tipo_Persona As Integer
    Public Property IdAuditoria As Integer

    Public Property IdProyecto As Integer
    Public Property IdVoucher As Integer

    Public Class DetalleBE
        Public Property Secuencia As Integer
        Public Property Cuenta As String
        Public Property Codigo_Moneda As String
        Public Property Importe As Decimal
        ''' <summary>
        ''' The amounts in both currencies are stored beside Importe as separate values; nothing
        ''' here derives them from Importe and an exchange rate, so all three can disagree.
        ''' </summary>
        Public Property Importe_Soles As Decimal
        Public Property Importe_Dolares As Decimal
        Public Property DH As String
        Public Property Glosa As String
        Public Property Analitico_Contable As String
        Public Property Codigo_Documento As String
        Public Property Documento As String
        Public Property Fecha_Emision As Date
        Public Property Fecha_Vence As Date
        Public Property Centro_Costo As String
        Public Property IdPersona As Integer
        Public Property Tipo_Persona As Integer
        Public Property Codigo_Concepto As Integer
        Public Property Partida As String
        Public Property Cuenta_Nombre As String
        Public Property Partida_Nombre As String
        Public Property Concepto_Nombre As String
        Public Property Persona As String
        Public Property Doc As String

        Public Property IdAnexo As Integer
        Public Property Anexo As String
    End Class
    ''' <summary>
    ''' It stays Nothing until a list is assigned, so detail lines cannot be added before that.
    ''' </summary>
    Public Property Detalles As List(Of DetalleBE)

    Public Property Anticipo_regularizacion As String
    Public Property Operacion_banco As String
    ''' <summary>
    ''' Int32 is the same type as Integer. Visual Basic names are case-insensitive, so a member that
    ''' differs from this one only in case, such as IdTransaccion, cannot be added to this class.
    ''' </summary>
    Public Property Idtransaccion As Int32
    Public Property tipo_nc As Integer
End Class
