''' <summary>
''' Carries a header record and its detail lines as plain mutable properties with no logic of its
''' own. Callers fill the header, build DetalleBE items and attach them through Detalles; any check
''' on codes, flags or totals belongs to the code that uses these objects. The header and each
''' detail hold separate person, currency and exchange-rate values, and nothing here keeps them in
''' step.
''' </summary>
Public Class Compensacion_BE
    Public Property IdCompensacion As Integer
    Public Property Fecha As Date
    Public Property Glosa As String
    Public Property Importe As Decimal
    Public Property Tipo_Cambio As Decimal
    Public Property Codigo_Estado As String
    Public Property IdPersona As Integer
    Public Property Tipo_Persona As Integer
    Public Property Codigo_Moneda As String
    ''' <summary>
    ''' Flags are Strings, not Booleans, so any text is accepted, and an unset flag is Nothing
    ''' rather than False.
    ''' </summary>
    Public Property Flag_Contabilizado As String
    Public Property Anio_Contable As Integer
    Public Property Mes_Contable As Integer
    Public Property Libro_Contable As String
    Public Property Voucher_Contable As Integer
    Public Property Por_Pagar As String
    Public Property Por_Cobrar As String
    Public Property IdAuditoria As Integer
    Public Property IdProyecto As Integer
    Public Property IdVoucher As Integer

    ''' <summary>
    ''' Because this type is nested, it is Compensacion_BE.DetalleBE and cannot be swapped with the
    ''' same-named detail classes nested in other entities.
    ''' </summary>
    Public Class DetalleBE
        Public Property Item As Integer
        Public Property Cuenta As String
        Public Property IdPersona As Integer
        Public Property Tipo_Persona As Integer
        Public Property Glosa As String
        Public Property Tipo_Cambio As Decimal
        Public Property Codigo_Documento As String
        Public Property Documento As String
        Public Property Codigo_Moneda As String
        Public Property Centro_Costo As String
        Public Property DH As String
        Public Property Importe As Decimal
        Public Property No_Registrado As String
        Public Property Adelanto As String
        Public Property Codigo_Estado As String
        Public Property Tipo_Cambio_Original As Decimal
        Public Property Analitico_Contable As String
        Public Property Codigo_Documento_Bak As String
        Public Property IdTransaccion As Integer
        Public Property IdProvision As Integer
        Public Property Codigo_Concepto As Integer
        Public Property Partida As String
        Public Property DTC As Decimal
        Public Property Codigo_Banco As String
        Public Property Cuenta_Banco As String
        Public Property Secuencia As Integer
        Public Property Cheque As Integer
        Public Property Cheque_Item As Integer
        Public Property Doc As String
        Public Property Cuenta_Nombre As String
        Public Property Partida_Nombre As String
        Public Property Concepto_Nombre As String
        Public Property Persona As String
        Public Property IdAnexo As Integer
        Public Property Anexo As String

        Public Property IdAuditoria_Cheque_Recibo As Integer

    End Class

    ''' <summary>
    ''' Auto-property with no initializer: it stays Nothing until a list is assigned, so callers
    ''' must create the list before adding detail lines.
    ''' </summary>
    Public Property Detalles As List(Of DetalleBE)

End Class
