''' <summary>
''' Holds a checkbook record and its nested children as plain property bags with no behavior: a
''' Chequera_BE owns a list of DetalleBE entries, and each DetalleBE owns a list of DetalleItemBE
''' lines. Callers move data only by setting and reading properties, because nothing here validates,
''' computes or links values. Both lists start as Nothing, so any code that fills or walks them must
''' create or check them first.
''' </summary>
Public Class Chequera_BE
    Public Property Codigo_Banco As String
    Public Property Cuenta_Banco As String
    Public Property Secuencia As Integer
    ''' <summary>
    ''' Nothing here keeps Cheque_Inicio, Cheque_Fin and Cheque_Actual in order, and all three start
    ''' at 0 until a caller sets them.
    ''' </summary>
    Public Property Cheque_Inicio As Integer
    Public Property Cheque_Fin As Integer
    Public Property Cheque_Actual As Integer
    ''' <summary>
    ''' En_Uso, Anulado, Es_Diferido and Flag_Predeterminado are Strings, not Booleans. They accept
    ''' any text, and an unset flag is Nothing rather than False, so comparisons must match whatever
    ''' codes the callers store.
    ''' </summary>
    Public Property En_Uso As String
    Public Property Anulado As String
    Public Property Es_Diferido As String
    Public Property IdAuditoria As Integer
    Public Property Flag_Predeterminado As String

    Public Property Detalles As List(Of DetalleBE)

    ''' <summary>
    ''' As a public nested class it is reached as Chequera_BE.DetalleBE, and it holds no reference
    ''' back to its parent checkbook.
    ''' </summary>
    Public Class DetalleBE
        ''' <summary>
        ''' Codigo_Banco, Cuenta_Banco and Secuencia repeat the parent's fields as separate copies.
        ''' Adding a detail to Detalles does not set them, so callers must keep them equal.
        ''' </summary>
        Public Property Codigo_Banco As String
        Public Property Cuenta_Banco As String
        Public Property Secuencia As Integer
        Public Property Cheque As Integer
        Public Property Responsable As String
        ''' <summary>
        ''' Importe and Tipo_Cambio are Decimal, so they keep exact decimal digits. No property ties
        ''' Importe to the sum of the items' Importe values.
        ''' </summary>
        Public Property Importe As Decimal
        Public Property Tipo_Cambio As Decimal
        Public Property Autorizado_Usuario1 As String
        Public Property Autorizado_Usuario2 As String
        Public Property Imprimio_Cheque As String
        Public Property Imprimio_Voucher As String
        Public Property Concepto As String
        ''' <summary>
        ''' Date is a value type, so Fecha_Emision and the other Date properties can never be
        ''' Nothing. An unset date reads as Date.MinValue, which callers must treat as empty.
        ''' </summary>
        Public Property Fecha_Emision As Date
        Public Property Flag_Emitido As String
        Public Property Flag_Autorizado As String
        Public Property Flag_Anulado As String
        Public Property Anulado As String
        Public Property Movimiento As Integer
        Public Property Es_Diferido As String
        Public Property Entregado As String
        Public Property Recibo As String
        Public Property Centro_Costo_Origen_Transferencia As String
        Public Property Centro_Costo_Transferencia As String
        Public Property Transferencia As Integer
        ''' <summary>
        ''' Destino is the only Boolean in these classes, and every other flag is a String.
        ''' </summary>
        Public Property Destino As Boolean
        Public Property Flag_Contabilizado As String
        Public Property Codigo_Liquidacion As Integer
        Public Property Codigo_Cajero As Integer
        Public Property Codigo_Estado As String
        Public Property Flag_Liquidacion As String
        Public Property Codigo_Moneda_Cheque As String
        Public Property Fecha_Firma As Date
        Public Property Fecha_Entrega As Date
        Public Property Fecha_Cobro As Date
        Public Property Flag_Firmado As String
        Public Property Flag_Conciliado As String
        Public Property Analitico_Contable As String
        Public Property Aplicar_Retencion_IGV As String
        Public Property Importe_Retencion As Decimal
        Public Property Forzar_Rencion_IGV As String
        Public Property Codigo_Retencion As Integer
        Public Property Pago_Diferido As Date
        Public Property IdAuditoria As Integer
        Public Property IdProyecto As Integer
        Public Property Codigo_Voucher_Egreso As Integer
        Public Property IdPersona As Integer
        Public Property Tipo_Persona As Integer
        Public Property Detraccion As String
        Public Property Detalle_Glosa As String
        Public Property Imprime_Responsable As String
        Public Property IdVoucher As Integer

        Public Property Items As List(Of DetalleItemBE)

        ''' <summary>
        ''' Tipo_Cambio, IdPersona and Tipo_Persona exist both on each item and on its owning
        ''' DetalleBE, and nothing keeps the two levels in sync.
        ''' </summary>
        Public Class DetalleItemBE
            Public Property Item As Integer
            Public Property Cuenta As String
            Public Property Glosa As String
            Public Property Tipo_Cambio As Decimal
            Public Property Codigo_Documento As String
            Public Property Documento As String
            Public Property Codigo_Banco_Ref As String
            Public Property Cuenta_Banco_Ref As String
            Public Property IdProvision As Integer
            Public Property Codigo_Anexo As Integer
            Public Property Codigo_Moneda As String
            Public Property Centro_Costo As String
            Public Property Transferencia As String
            ''' <summary>
            ''' DH is an unrestricted String, and Importe has no sign rule here, so any pairing of
            ''' the two is decided by callers.
            ''' </summary>
            Public Property DH As String
            Public Property Importe As Decimal
            Public Property No_Registrado As String
            Public Property Adelanto As String
            Public Property Codigo_Estado As String
            Public Property Anexo_Digitado As String
            Public Property Codigo_Partida_Gasto As Integer
            Public Property Codigo_SubPartida_Gasto As Integer
            ''' <summary>
            ''' Retencion, Retencion_Soles and Retencion_Dolares are stored side by side with no
            ''' derived relation, so each one must be set explicitly.
            ''' </summary>
            Public Property Retencion As Decimal
            Public Property Retencion_Soles As Decimal
            Public Property Retencion_Dolares As Decimal
            Public Property Retener_Total As String
            Public Property Es_Detraccion As String
            Public Property Analitico_Contable As String
            Public Property Tipo_Cambio_Original As Decimal
            Public Property Codigo_Documento_Bak As String
            Public Property Codigo_Concepto As Integer
            Public Property Partida As String
            Public Property Doc As String
            ''' <summary>
            ''' Cuenta_Nombre, Partida_Nombre and Concepto_Nombre sit beside Cuenta, Partida and
            ''' Codigo_Concepto. Nothing refreshes these names when those values change.
            ''' </summary>
            Public Property Cuenta_Nombre As String
            Public Property Partida_Nombre As String
            Public Property Concepto_Nombre As String
            Public Property IdPersona As Integer
            Public Property Tipo_Persona As Integer
            Public Property DTC As Decimal
            Public Property Persona As String
            Public Property IdAuditoria_Provision As Integer
            Public Property IdCompensacion As Integer
            Public Property IdLiquidacion As Integer
            Public Property Flag_Fondo_Garantia As String
            ''' <summary>
            ''' Redondeo_Soles and Redondeo_Dolares are independent Decimals that start at 0 and are
            ''' never computed here.
            ''' </summary>
            Public Property Redondeo_Soles As Decimal
            Public Property Redondeo_Dolares As Decimal
            Public Property IdAnexo As Integer
            Public Property Anexo As String
            ''' <summary>
            ''' Like every Integer in these classes, IdTransaccion defaults to 0, so a stored 0
            ''' cannot be told apart from an unset value.
            ''' </summary>
            Public Property IdTransaccion As Integer
        End Class
    End Class
End Class
