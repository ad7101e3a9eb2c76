''' <summary>
''' Provision_BE holds all the data for one provision document, such as an invoice or a bill of
''' exchange, and has no logic of its own. The outer class carries the header values: dates,
''' currency, exchange rate, tax, retention and detraction amounts, and many string flags. Five
''' lists tie it to nested line-item and SRI tax classes. MovimientoBE is nested here but not
''' referenced from the outer class, so it links to a provision only through its own IdProvision
''' value. Most amounts come as Soles/Dolares pairs that are stored independently, so whatever code
''' fills the object must keep both halves consistent.
''' </summary>
Public Class Provision_BE
    ''' <summary>
    ''' One line item of a provision, reached through the outer Detalles list. All members are plain
    ''' auto-properties, so nothing is validated or derived when a value is set.
    ''' </summary>
    Public Class DetalleBE
        ''' <summary>
        ''' Defaults to 0. Nothing in this class keeps sequence numbers unique or ordered within
        ''' Detalles.
        ''' </summary>
        Public Property Secuencia As Integer
        Public Property Tipo_Detalle As String
        Public Property Cuenta As String
        ''' <summary>
        ''' Free string with no validation. An unset value is Nothing, not an empty string, so
        ''' callers comparing it must handle Nothing.
        ''' </summary>
        Public Property DH As String
        Public Property Codigo_Articulo As String
        Public Property Centro_Costo_Origen As String
        Public Property Orden_Compra As String
        Public Property Glosa As String
        Public Property Codigo_Contrato As Integer
        Public Property Numero_Valorizacion As Integer
        Public Property Unidad_Medida As String
        Public Property Tipo_Compra_Contable As Integer
        ''' <summary>
        ''' This is not tied to Descuento_Soles or Descuento_Dolares. Setting the percentage to 10
        ''' leaves both discount amounts at 0 until some other code fills them.
        ''' </summary>
        Public Property Porcentaje_Descuento As Decimal
        Public Property Cantidad As Decimal
        ''' <summary>
        ''' The unit price and amount pairs are independent. For example, Cantidad 3 with PU_Soles 5
        ''' does not make Importe_Soles 15; it stays 0 unless assigned.
        ''' </summary>
        Public Property PU_Soles As Decimal
        Public Property PU_Dolares As Decimal
        Public Property Importe_Soles As Decimal
        Public Property Importe_Dolares As Decimal
        Public Property No_Afecto_Soles As Decimal
        Public Property No_Afecto_Dolares As Decimal
        Public Property Descuento_Soles As Decimal
        Public Property Descuento_Dolares As Decimal
        Public Property Flete_Soles As Decimal
        Public Property Flete_Dolares As Decimal
        Public Property Afecto_Sencico As String
        Public Property Inafecto_IGV As String
        Public Property Es_Descuento As String
        ''' <summary>
        ''' An Integer flag, unlike the String flags around it, so an unset value reads as 0 rather
        ''' than Nothing.
        ''' </summary>
        Public Property Indicador As Integer
        Public Property Parcial As String
        Public Property Acumulable As String
        Public Property Numero_Placa As String
        Public Property Ref_Tipo_Analitico As String
        Public Property Ref_Codigo_Auxiliar As String
        Public Property Cuenta_Costo As String
        Public Property Centro_Costo As String
        Public Property Codigo_Anexo As Integer
        Public Property Tipo_Calculo As String
        Public Property Detalle_Impuesto As Decimal
        Public Property Detalle_Total As Decimal
        Public Property Analitico_Contable As String
        ''' <summary>
        ''' A second DH value kept alongside DH. Assigning one never changes the other.
        ''' </summary>
        Public Property DH_Back As String
        Public Property Codigo_Proyecto As Integer
        Public Property Partida As String
        Public Property Codigo_Concepto As Integer
        Public Property Codigo_Documento As String
        Public Property Documento As String
        Public Property Adelanto As String
        Public Property Transferencia As String
        Public Property Codigo_Banco_Ref As String
        Public Property Cuenta_Banco_Ref As String
        Public Property IdPersona As Integer
        Public Property Tipo_Persona As Integer
        Public Property ICE_Soles As Decimal
        Public Property ICE_Dolares As Decimal
        'Solo para mostrar el detalle
        Public Property Cuenta_Nombre As String
        Public Property Partida_Nombre As String
        Public Property Concepto_Nombre As String
        ''' <summary>
        ''' These single-currency members have no link to the Soles/Dolares pairs above. Which
        ''' currency they hold is decided by the code that fills them; setting Importe_Soles to 100
        ''' still leaves Importe at 0.
        ''' </summary>
        Public Property Importe As Decimal
        Public Property No_Afecto As Decimal
        Public Property PU As Decimal
        Public Property Impuesto As Decimal
        Public Property ICE As Decimal
        Public Property Total As Decimal
        Public Property Flag_Detraccion As String
        Public Property Doc As String
        Public Property Persona As String
        Public Property IdAnexo As Integer
        Public Property Anexo As String
        ''' <summary>
        ''' Follows the same pattern as the other amounts: two currency-specific values plus an
        ''' unqualified one, all set separately.
        ''' </summary>
        Public Property Redondeo_Soles As Decimal
        Public Property Redondeo_Dolares As Decimal
        Public Property Redondeo As Decimal
    End Class
    ''' <summary>
    ''' One movement record, such as a payment or collection. It refers to its provision and other
    ''' records only by integer ids, never by object reference, so every id reads 0 until loaded.
    ''' </summary>
    Public Class MovimientoBE
        ''' <summary>
        ''' Backing field for Flag_Contabilizadoq. It is the only explicitly declared field in the
        ''' whole file.
        ''' </summary>
        Private _Flag_Contabilizado As String

        Public Property IdProvision As Integer
        Public Property Flag_Fondo_Garantia As String
        Public Property Codigo_Banco As String
        Public Property Centro_Costo_Origen As String
        Public Property Centro_Costo As String
        Public Property Cuenta_Banco As String
        Public Property Secuencia As Integer
        Public Property Cheque As Integer
        Public Property Tipo_Pago As String
        Public Property Fecha As Date
        Public Property Numero_Documento As String
        Public Property Id_Estado As String
        Public Property Importe As Decimal
        Public Property Importe_Soles As Decimal
        Public Property Importe_Dolares As Decimal
        ''' <summary>
        ''' Tipo_Cambio and Tipo_Cambio_Original are separate values, and neither is used here to
        ''' convert Importe_Soles into Importe_Dolares. Callers that change the rate must recompute
        ''' amounts themselves.
        ''' </summary>
        Public Property Tipo_Cambio As Decimal
        Public Property Flag_Repuesto As String
        Public Property A_Cobrar As String
        Public Property A_Pagar As String
        Public Property Codigo_Documento_Ref As String
        Public Property Documento_Ref As String
        Public Property Item_Pago As String
        Public Property DTC As Decimal
        ''' <summary>
        ''' Hand-written accessors that only read and write _Flag_Contabilizado, so it behaves
        ''' exactly like the auto-properties around it.
        ''' </summary>
        Public Property Flag_Contabilizadoq As String
            Get
                Return _Flag_Contabilizado
            End Get
            Set(value As String)
                _Flag_Contabilizado = value
            End Set
        End Property
        Public Property Aplico_Retencion As String
        Public Property No_Migro As String
        Public Property Nota As String
        Public Property Cuenta As String
        Public Property Cobranza As String
        Public Property Tipo_Pago_Contable As Integer
        Public Property Codigo_Banco_Ref As String
        Public Property Cuenta_Banco_Ref As String
        Public Property Forma_Pago As String
        Public Property Moneda As String
        Public Property Porcentaje_IGV As Decimal
        Public Property Tipo_Movimiento As String
        Public Property Movimiento_Cuenta As Integer
        Public Property Comprobante_Retencion As String
        Public Property Movimiento_Ref As Integer
        Public Property Numero_Cobranza As Integer
        Public Property Movimiento_Retencion As Integer
        Public Property Tipo_Cambio_Original As Decimal
        Public Property Numero_Liquidacion As Integer
        Public Property Codigo_Origen_Canje As String
        Public Property Numero_Canje As Integer
        Public Property Codigo_Cancelacion As Integer 'Codigo Ref de la Provision
        Public Property Codigo_Credito As Integer 'Codigo Referencia del Pago
        Public Property Codigo_Liquidacion As Integer
        Public Property Secuencia_Liquidacion As Integer
        Public Property Provision_Origen As Integer
        Public Property Es_Detraccion As String
        Public Property IdAuditoria As Integer
        Public Property IdCompensacion As Integer
        Public Property IdLiquidacion As Integer
        Public Property IdFinanciamiento As Integer
    End Class
    ''' <summary>
    ''' Tax-report totals for a provision, held in the Sris list. The document number parts are
    ''' Integers, so a printed establishment code like 001 is stored as 1, and any zero padding must
    ''' be added when formatting.
    ''' </summary>
    Public Class SriBE
        Public Property Total_No_Afecto As Decimal
        Public Property Total_IVA_Cero As Decimal
        Public Property Total_IVA As Decimal
        Public Property Porc_IVA As Decimal
        Public Property Total_Afecto As Decimal
        Public Property Total_ICE As Decimal
        Public Property Codigo_Sustento As String
        Public Property Establecimiento As Integer
        Public Property Punto_Emision As Integer
        Public Property Numero As Integer
        Public Property Autorizacion As String
    End Class
    ''' <summary>
    ''' One tax breakdown row. Total is not computed from Base_Imponible and Porcentaje; a base of
    ''' 100 at 12 percent leaves Total 0 unless it is assigned.
    ''' </summary>
    Public Class SriIvaBE
        Public Property Secuencia As Integer
        Public Property Parametro As String
        Public Property Base_Imponible As Decimal
        Public Property Porcentaje As Decimal
        Public Property Total As Decimal
        Public Property Parametro_Nombre As String
        Public Property Doc As String
    End Class
    ''' <summary>
    ''' Identifies a referenced document by type, series parts and number. IdProvision_Ref reads 0
    ''' when no referenced provision was loaded.
    ''' </summary>
    Public Class SriReferenciaBE
        Public Property Codigo_Documento As String
        Public Property Establecimiento As Integer
        Public Property Punto_Emision As Integer
        Public Property Numero As Integer
        Public Property Autorizacion As String
        Public Property IdProvision_Ref As Integer
    End Class
    ''' <summary>
    ''' One withholding row. As with SriIvaBE, Base_Imponible, Porcentaje and Total are independent
    ''' values with no calculation between them.
    ''' </summary>
    Public Class SriRetencionBE
        Public Property Secuencia As Integer
        Public Property Codigo_Concepto_Retencion As String
        Public Property Establecimiento As Integer
        Public Property Punto_Emision As Integer
        Public Property Numero As Integer
        Public Property Autorizacion As String
        Public Property Base_Imponible As Decimal
        Public Property Porcentaje As Decimal
        Public Property Total As Decimal
        ''' <summary>
        ''' An unset value is DateTime's default, its minimum value, rather than Nothing, so "no
        ''' date" has to be detected by comparing against that default.
        ''' </summary>
        Public Property Fecha_Emision As DateTime
        Public Property Concepto_Retencion As String
    End Class

    ''' <summary>
    ''' Integer key of the provision. It stays 0 on a newly created object until a caller assigns
    ''' it.
    ''' </summary>
    Public Property IdProvision As Integer
    Public Property Codigo_Documento As String
    Public Property Documento As String
    Public Property Cuenta_Compra As String
    Public Property Centro_Costo_Origen As String
    Public Property Centro_Costo As String
    Public Property Cuenta_Costo As String
    ''' <summary>
    ''' Declared as String here, while the nested SRI classes use Integer for Punto_Emision. Moving
    ''' values between them needs a conversion, and leading zeros survive only in this one.
    ''' </summary>
    Public Property Punto_Emision As String
    ''' <summary>
    ''' All Date properties on this class are value types, so unset dates read as Date's default
    ''' minimum value and never as Nothing.
    ''' </summary>
    Public Property Fecha As Date
    Public Property Vencimiento As Date
    Public Property Fecha_Referencia As Date
    Public Property Recepcion As Date
    Public Property Ingreso_Documento As Date
    Public Property Cancelacion As Date
    Public Property Programacion As Date
    Public Property Prejudicial As Date
    Public Property Moneda As String
    Public Property Glosa As String
    Public Property Codigo_Contrato As Integer
    Public Property Tipo_Cambio As Decimal
    Public Property Forma_Pago As String
    Public Property Numero_Liquidacion As Integer
    Public Property Situacion_Documento As String
    Public Property No_Migro As String
    Public Property Codigo_Documento_Ref As String
    Public Property Numero_Documento_Ref As String
    Public Property Motivo_Anulacion As String
    Public Property Tipo_Movimiento As String
    Public Property Tipo_Venta As String
    ''' <summary>
    ''' Plain counters with no range checks, so negative or zero values are accepted as given.
    ''' </summary>
    Public Property Dias_Letra As Integer
    Public Property Dias_Habiles As Integer
    Public Property Renovacion As Integer
    Public Property Fecha_Anulacion As Date
    Public Property Tipo_Compra As String
    Public Property Motivo_Compra As Integer
    Public Property Motivo_Nota As String
    Public Property Tipo_Motivo_Nota As String
    Public Property Tipo_Adquisicion As Integer
    Public Property Letra_Original As String
    Public Property Numero_Planilla As String
    Public Property Banco_Letra As String
    Public Property Codigo_Unico_Banco As String
    Public Property Judicial As Date
    Public Property Last_TipoPago As String
    Public Property Tipo_Compra_Contable As Integer
    Public Property Centro_Costo_Origen_Liquidacion As String
    Public Property Centro_Costo_Liquidacion As String
    Public Property Tipo_Liquidacion As Integer
    Public Property Formato_Liquidacion As Integer
    Public Property Numero_Placa As String
    Public Property Tercero As String
    Public Property Codigo_Unico As String
    Public Property Fecha_Protesto As Date
    ''' <summary>
    ''' Accounting year and month are stored without validation. A month of 0 or 13 is accepted, so
    ''' any range rule must be enforced by callers.
    ''' </summary>
    Public Property Anio_Contable As Integer
    Public Property Mes_Contable As Integer
    Public Property Vaucher_Costo_Venta As Integer
    Public Property Vaucher_Contable As Integer
    Public Property Libro_Costo_Venta As String
    Public Property Libro_Contable As String
    Public Property Tiene_Detraccion As String
    ''' <summary>
    ''' The detraction percentage, amounts, exchange rate and date are all stored independently. For
    ''' example, 10 percent of a 1000 total is not filled into Detraccion_Soles automatically.
    ''' </summary>
    Public Property Porcentaje_Detraccion As Decimal
    Public Property Detraccion_Soles As Decimal
    Public Property Detraccion_Dolares As Decimal
    Public Property Comprobante_Detraccion As String
    Public Property Tipo_Cambio_Detraccion As Decimal
    Public Property Valor_Venta_Soles As Decimal
    Public Property Valor_Venta_Dolares As Decimal
    Public Property IES_Soles As Decimal
    Public Property IES_Dolares As Decimal
    Public Property Imp_Renta_Soles As Decimal
    Public Property Imp_Renta_Dolares As Decimal
    Public Property ISC_Soles As Decimal
    Public Property Porcentaje_IGV As Decimal
    Public Property Porcentaje_Descuento As Decimal
    Public Property Porcentaje_Gasto_Financiero As Decimal
    Public Property IGV_Soles As Decimal
    Public Property IGV_Dolares As Decimal
    Public Property Retencion_IGV_Soles As Decimal
    Public Property Retencion_IGV_Dolares As Decimal
    Public Property Descuento_Soles As Decimal
    Public Property Descuento_Dolares As Decimal
    Public Property No_Afecto_Soles As Decimal
    Public Property No_Afecto_Dolares As Decimal
    Public Property Sencico_Soles As Decimal
    Public Property Sencico_Dolares As Decimal
    Public Property Porcentaje_Fondo_Garantia As Decimal
    Public Property Fondo_Garantia_Soles As Decimal
    Public Property Fondo_Garantia_Dolares As Decimal
    ''' <summary>
    ''' Total_Soles, Total_Dolares and Total_A are three separate values. None is derived from the
    ''' tax, discount or no-afecto amounts on this class.
    ''' </summary>
    Public Property Total_Soles As Decimal
    Public Property Total_Dolares As Decimal
    Public Property Total_A As Decimal
    Public Property Importe_Gasto_Financiero_Soles As Decimal
    Public Property Importe_Gasto_Financiero_Dolares As Decimal
    ''' <summary>
    ''' Same three-way pattern as the totals: two currency amounts plus an unqualified A_CuentaA,
    ''' each set on its own.
    ''' </summary>
    Public Property A_Cuenta_Soles As Decimal
    Public Property A_Cuenta_Dolares As Decimal
    Public Property A_CuentaA As Decimal
    Public Property Impreso As String
    Public Property ISC_Dolares As Decimal
    Public Property Flag_Provision As String
    Public Property Interes_Aplicar As Decimal
    Public Property Letra_Numero_Letras As Integer
    Public Property Letra_Cuota_Inicial_Soles As Decimal
    Public Property Letra_Cuota_Inicial_Dolares As Decimal
    Public Property Monto_Interes_Soles As Decimal
    Public Property Letra_Dias_Libres As Integer
    Public Property Letra_Interes_Mensual As Decimal
    Public Property Monto_Interes_Dolares As Decimal
    Public Property Flete_Soles As Decimal
    Public Property Flete_Dolares As Decimal
    Public Property Importe_Incorporado_Soles As Decimal
    Public Property Importe_Incorporado_Dolares As Decimal
    Public Property Seguro_Soles As Decimal
    Public Property Seguro_Dolares As Decimal
    Public Property A_Cobrar As String
    Public Property Importe_Canje_Cobranza As Decimal
    Public Property A_Pagar As String
    Public Property Flag_Apertura As String
    Public Property Flag_Planilla As String
    Public Property Flag_Judicial As String
    Public Property Flag_PreJudicial As String
    Public Property Cash_Flow As String
    Public Property Estado_Renovacion As String
    Public Property Operacion_Mixta As String
    Public Property Renovacion_Aceptada As String
    Public Property Por_Aceptar_Renovacion As String
    Public Property Aplicar_Retencion As String
    Public Property Calculo_Manual As String
    Public Property Flag_Refinamiento As String
    Public Property Incorporado_Canje As String
    Public Property Flag_Retornado As String
    Public Property Observacion As String
    Public Property Asiento_Generado As String
    Public Property Asiento_Generado_Cobranza As String
    Public Property Canjeado As String
    Public Property Cancelado As String
    Public Property Programado As String
    Public Property Anulado As String
    Public Property Centro_Costo_Origen_Transferencia As String
    Public Property Centro_Costo_Transferencia As String
    Public Property Transferencia As Integer
    ''' <summary>
    ''' The only Boolean flag on the outer class, so it defaults to False, while the many String
    ''' flags default to Nothing.
    ''' </summary>
    Public Property Destino As Boolean
    Public Property Codigo_Moneda_Provision As String
    Public Property Flag_Cheque As String
    Public Property Numero_Letra_Anual As Integer
    Public Property Flag_Pago As String
    Public Property Codigo_Banco As String
    Public Property Cuenta_Banco As String
    Public Property Letra_Padre As String
    Public Property Fecha_Detraccion As Date
    Public Property Flag_RegComp As String
    Public Property Codigo_Retencion As Integer
    Public Property Codigo_Documento_Back As String
    Public Property Codigo_Importacion As Integer
    Public Property Flag_LibroContable As String
    Public Property Codigo_Estado As String
    Public Property Codigo_Moneda As String
    Public Property IdProyecto As Integer
    Public Property Flag_Fondo_Garantia As String
    Public Property IdProvision_Ref As Integer
    Public Property Codigo_Recepcion As Integer
    Public Property Porc_Renta As Decimal
    Public Property Obs_Aprobado As String
    Public Property IdAuditoria As Integer
    Public Property Neto_Pagar_Soles As Decimal
    Public Property Neto_Pagar_Dolares As Decimal
    Public Property IdPersona As Integer
    Public Property Tipo_Persona As Integer
    Public Property Flag_Cancelado_Detraccion As String
    Public Property Flag_NoIGV As String
    Public Property IdVoucher As Integer
    Public Property Codigo_Detraccion As String
    Public Property Secuencia As Integer
    Public Property Cheque As Integer
    ''' <summary>
    ''' These lists are not created by the class and read Nothing on a new object. A caller must
    ''' assign a list before adding items, or Add will throw a NullReferenceException.
    ''' </summary>
    Public Property Detalles As List(Of Provision_BE.DetalleBE)
    ''' <summary>
    ''' Sris, SriIvas, SriReferencias and SriRetenciones share the same rule: each is Nothing until
    ''' assigned, and nothing here limits how many entries they hold.
    ''' </summary>
    Public Property Sris As List(Of Provision_BE.SriBE)
    Public Property SriIvas As List(Of Provision_BE.SriIvaBE)
    Public Property SriReferencias As List(Of Provision_BE.SriReferenciaBE)
    Public Property SriRetenciones As List(Of Provision_BE.SriRetencionBE)
End Class
