''' <summary>
''' Holds one cash document as plain auto-properties with no logic: header amounts, auxiliary and
''' reference data, plus two nested types for line items and payment movements, each collected in a
''' list on the header. Nothing here validates input or computes values, so totals, flags and the
''' parallel header fields must be kept consistent by whoever fills the object. Unset Integer and
''' Decimal values read as 0, Date as DateTime.MinValue, and String and List values as Nothing.
''' </summary>
Public Class Documento_Caja_BE
    '*-----Auditoria 
    Public Property Idtransaccion As Integer
    Public Property Idtransaccion_referencia As Integer
    '*-----Detalle
    Public Property Codigo_Movimiento_Caja As Integer        'Identificador del Movimiento
    ''' <summary>
    ''' When the movement references no other movement, this stays 0 rather than Nothing.
    ''' </summary>
    Public Property Codigo_Movimiento_Caja_Ref As Integer    'Movimiento de Caja que hace Referencia: NC,VE
    ''' <summary>
    ''' Date is a value type, so a document whose date was never set reports DateTime.MinValue, not
    ''' an empty value.
    ''' </summary>
    Public Property Fecha As Date                            'Fecha del Documento
    Public Property Fecha_Creacion As Date                   'Fecha de creacion del Regist
    Public Property Codigo_Documento As String              'Tipo de Documento: Factura,NC,Boleta
    ''' <summary>
    ''' Kept separately from Numero_Serie and Numero_Documento further down; setting one does not
    ''' update the others.
    ''' </summary>
    Public Property Documento As String                     'Serie - Numero
    Public Property Tipo_Auxiliar As String                 'Tipo del Auxiliar: 1-Clientes, 2-Trabjadores
    Public Property Codigo_Auxiliar As Integer              'Codigo del Auxiliar
    Public Property Descripcion_Auxiliar As String          'Descripcion del Auxiliar
    Public Property Codigo_Moneda As String                 'Codigo de la Moneda 
    ''' <summary>
    ''' Only the number is stored; this class does not enforce whether it is written as 18 or 0.18.
    ''' </summary>
    Public Property Porcentaje_Impuesto As Decimal          'Porcentaje de Impuesto
    Public Property Importe_SubTotal As Decimal             'Subtotal
    Public Property Importe_Impuesto As Decimal             'Total de Impuesto
    Public Property Importe_Descuento As Decimal            'Total de Descuento
    ''' <summary>
    ''' Not derived from the other amounts: setting Importe_SubTotal to 100 and Importe_Impuesto to
    ''' 18 still leaves this at 0 until it is assigned.
    ''' </summary>
    Public Property Importe_Total As Decimal                'Total de la Venta
    Public Property Importe_ACuenta As Decimal              'Total de Adelantado
    Public Property Codigo_Estado As String                 'Codigo del Estado del Registro
    Public Property Codigo_Banco As String                      'Codigo del Banco en donde se va a depositar
    Public Property Cuenta_Banco As String                  'Numero de Cuenta del Banco
    Public Property Codigo_Cajero_Venta As Integer          'Cajero de la Venta
    Public Property Tipo_Cambio As Decimal                  'Tipo de Cambio
    Public Property Porcentaje_Descuento As Decimal         'Porcentaje de DSCTO
    Public Property Motivo_Anulacion As String              'Motivo de Anulacion
    Public Property Codigo_Documento_Ref As String          'Tipo de Documento de la Ref. 
    Public Property Documento_Ref As String                 'Documento de la Ref
    ''' <summary>
    ''' Flags are free Strings, not Booleans, so any text is accepted, and an unset flag is Nothing.
    ''' </summary>
    Public Property Flag_OtroLocal As String                'Flag de Otro Local
    Public Property Flag_DocManual As String                'Flag de Documento Manual
    ''' <summary>
    ''' The Total_ pair and the Importe_ pair below are four independent values; nothing links
    ''' Total_Afecto to Importe_Afecto.
    ''' </summary>
    Public Property Total_Afecto As Decimal                  'Importe Total de Afecto
    Public Property Total_InAfecto As Decimal                'Importe Total de InAfecto
    Public Property Importe_InAfecto As Decimal             'Importe InAfecto
    Public Property Importe_Afecto As Decimal               'Importe Afecto 
    Public Property Codigo_Vendedor_Caja As Integer
    Public Property Codigo_Gift As Integer
    Public Property Flag_Adelanto As String
    Public Property Flag_Venta_Personal As String
    Public Property Flag_Enviado As String
    Public Property Documento_Venta_Gift As Integer
    Public Property Documento_Aplicacion_Gift As Integer
    Public Property Numero_Gift_Referencia As String
    ''' <summary>
    ''' Integer series and number, stored apart from the text in Documento.
    ''' </summary>
    Public Property Numero_Serie As Integer
    Public Property Numero_Documento As Integer
    Public Property Usuario_Creacion As String
    Public Property Identidad_Auxiliar As String

    Public Property Codigo_Transaccion As Integer
    ''' <summary>
    ''' Independent of Importe_Impuesto and of Importe_igv at the end of the class.
    ''' </summary>
    Public Property IGV_Adelantado As Decimal
    Public Property Flag_Delivery As String
    Public Property Codigo_Pedido_Caja As Integer
    Public Property Saldo As Decimal
    ''' <summary>
    ''' Declared Decimal even though it holds a counter, so fractional values are accepted.
    ''' </summary>
    Public Property Contador_Movimiento As Decimal
    Public Property Codigo_Transaccion_Ref As Integer
    Public Property Flag_Dscto_Precio As String
    Public Property Codigo_Movimiento_Sep As Integer
    Public Property Flag_Venta_Credito As String
    Public Property IdAuditoria As Integer
    ''' <summary>
    ''' Nested only for naming: an instance holds no reference to the header that lists it, so it
    ''' can exist on its own or appear in several lists.
    ''' </summary>
    Public Class DetalleBE
        Public Property Secuencia As Integer
        Public Property Codigo_Detalle As Integer        'Identificador del Detalle
        Public Property Codigo_Producto As String           'Codigo del Producto 
        ''' <summary>
        ''' Cantidad and Cantidad_Devuelta are stored side by side; nothing checks that the returned
        ''' quantity stays within the quantity sold.
        ''' </summary>
        Public Property Cantidad As Decimal          'Cantidad a Comprar
        Public Property Cantidad_Devuelta As Decimal         'Cantidad Devuelta
        Public Property Precio_Unitario As Decimal           'Precio del Producto
        Public Property Porcentaje_Descuento As Decimal                 'Porcentaje de Descuento
        Public Property Importe_SubTotal As Decimal                     'Importe - Subtotal
        Public Property Importe_Impuesto As Decimal                     'Importe de Impuesto
        ''' <summary>
        ''' Although the trailing note says Sub+Imp, nothing adds Importe_SubTotal and
        ''' Importe_Impuesto; the caller must set the sum.
        ''' </summary>
        Public Property Importe_Total As Decimal                        'Total del Producto (Sub+Imp)
        Public Property Codigo_Vendedor As Integer
        Public Property Cantidad_Regalo As Decimal
        Public Property Precio_Unitario_Real As Decimal
        Public Property Porc_Descuento_Real As Decimal
        Public Property Glosa_Descuento As String
        Public Property Flag_Enviado As String
        ' Campos que la venta rapida (DocumentoVenta_BE) usa
        Public Property flag_consignacion As String
        Public Property Costo_Movimiento As Decimal
        Public Property Producto As String
        Public Property flag_inafecto As String
        ''' <summary>
        ''' A line date separate from the header Fecha, which defaults to DateTime.MinValue on its
        ''' own.
        ''' </summary>
        Public Property Fecha As Date
        Public Property flag_dscto_preferencial As String
        Public Property idliquidacion As Integer
        Public Property Costo_MovimientoD As Decimal
        Public Property codigo_unimed_sunat As String
        Public Property IMPORTE_ICBPER As Decimal
        Public Property ImporteDscto As Decimal
        Public Property IdMotor As Integer
        Public Property IdMotor2 As Integer
        ''' <summary>
        ''' The two discount percentages and ImporteDscto1 and ImporteDscto2 are unrelated to
        ''' Porcentaje_Descuento and ImporteDscto; no combined value is computed.
        ''' </summary>
        Public Property Porcentaje_Descuento1 As Decimal
        Public Property Porcentaje_Descuento2 As Decimal
        Public Property ImporteDscto1 As Decimal
        Public Property ImporteDscto2 As Decimal
        ''' <summary>
        ''' Each line carries its own currency and exchange rate, which need not match the header's
        ''' Codigo_Moneda and Tipo_Cambio.
        ''' </summary>
        Public Property Codigo_Moneda As String
        Public Property Importe As Decimal
        Public Property codigoGS1 As String
        Public Property Codigo_UniMed As String
        Public Property Costo_Unitario As Decimal
        Public Property Costo_Unitariod As Decimal
        Public Property Glosa As String
        Public Property Precio_Publico As Decimal
        Public Property Idmovimiento As Integer
        Public Property Flag_Es_Padre As String
        Public Property Codigo_Gift As Integer
        Public Property idsucursal As Integer
        Public Property DocRefer As String
        Public Property Beneficiario As String
        Public Property Factor As String
        Public Property Codigo_Estado As String
        Public Property flag_icbper As String
        Public Property flag_donacion As String
        Public Property Cuota As Integer
        Public Property Tipo_Cambio As Decimal
        Public Property Codigo_Forma_PagoVenta As String
    End Class
    ''' <summary>
    ''' Not initialized, so it is Nothing on a new object; calling Add before assigning a list
    ''' throws NullReferenceException.
    ''' </summary>
    Public Property Detalles As List(Of DetalleBE)
    ''' <summary>
    ''' Same as Detalles: assign a List(Of MovimientoBE) before adding movements.
    ''' </summary>
    Public Property Movimientos As List(Of MovimientoBE)

    ''' <summary>
    ''' Like DetalleBE, a movement holds no link back to its header; several movements in
    ''' Movimientos can split one payment.
    ''' </summary>
    Public Class MovimientoBE
        Public Property Codigo_banco As String
        Public Property Cuenta_banco As String
        Public Property Secuencia_Movimiento As Integer
        Public Property Fecha As Date
        Public Property Tipo_Cambio As Decimal                  'Tipo de Cambio
        Public Property Codigo_Forma_PagoVenta As String
        Public Property Codigo_Moneda As String
        Public Property Importe_Total As Decimal
        Public Property Codigo_Movimiento_Caja_Ref As Integer
        Public Property Flag_NC_Otro_Pos As String
        Public Property Documento_Ref_Otro_Pos As String
        Public Property Codigo_Vale As Integer
        Public Property Codigo_Devolucion As Integer
        Public Property Gift_Card As String
        Public Property Flag_Enviado As String
        Public Property Importe_Descuento_Planilla As Decimal
        Public Property DNI As String
        ''' <summary>
        ''' Cuotas, Tarjeta_Cuotas and Cuota further down are three separate Integer fields, each 0
        ''' when unset.
        ''' </summary>
        Public Property Cuotas As Integer
        Public Property Nombre_Trabajador As String
        ''' <summary>
        ''' Gift_Saldo and NC_Saldo are stored as given; nothing subtracts Importe_Total from them.
        ''' </summary>
        Public Property Gift_Saldo As Decimal
        Public Property Codigo_Gift As Integer
        Public Property NC_Saldo As Decimal
        Public Property Codigo_Transaccion_Ref As Integer
        Public Property NC_Documento As String
        ''' <summary>
        ''' NC_Fecha, Gift_Fecha and Fecha_Emision each default to DateTime.MinValue independently.
        ''' </summary>
        Public Property NC_Fecha As Date
        Public Property NC_Origen As String
        Public Property NC_Punto_Emision As Integer
        Public Property Gift_Fecha As Date
        Public Property Tarjeta_Cuotas As Integer
        ' Campos que la venta rapida (DocumentoVenta_BE) usa
        Public Property importe_mn As Decimal
        Public Property importe_me As Decimal
        Public Property Codigo_AP As String
        Public Property Importe_Soles As Decimal
        Public Property Glosa As String
        Public Property idvale As Integer
        Public Property Cuenta As String
        Public Property Analitico_Contable As String
        Public Property Codigo_Concepto As Integer
        Public Property IdPersona As Integer
        Public Property Partida As String
        Public Property Centro_Costo As String
        Public Property Fecha_Emision As Date
        Public Property Tipo_Persona As Integer
        Public Property Codigo_Documento As String
        ''' <summary>
        ''' A free String like the flags; any text is accepted.
        ''' </summary>
        Public Property DH As String
        Public Property Importe_Dolares As Decimal
        Public Property Flag_Actualizado As String
        Public Property Cuota As Integer
        Public Property Importe As Decimal
    End Class

    ''' <summary>
    ''' Idvendedor, Codigo_vendedor and Codigo_Vendedor_Caja are separate properties; setting one
    ''' leaves the others at 0.
    ''' </summary>
    Public Property Idvendedor As Integer
    Public Property Flag_pos_manual As String
    Public Property Glosa As String
    ''' <summary>
    ''' Porc_descuento, Porc_impuesto and Importe_igv duplicate the roles of Porcentaje_Descuento,
    ''' Porcentaje_Impuesto and Importe_Impuesto without being synchronized with them.
    ''' </summary>
    Public Property Porc_descuento As Decimal
    Public Property Importe_igv As Decimal
    Public Property Porc_impuesto As Decimal
    Public Property Codigo_vendedor As Integer
    Public Property Nombre As String
    Public Property Identidad As String
    Public Property Idpersona As Integer
    ''' <summary>
    ''' Decimal, so fractional point amounts are accepted; no balance check is made here.
    ''' </summary>
    Public Property Puntos_consumidos As Decimal
End Class
