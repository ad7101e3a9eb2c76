''' <summary>
''' Holds one sales order and its related records as plain data, with no calculation or validation
''' of its own. The outer class carries the order header, and nested classes describe each order
''' line, each payment movement and each scheduled instalment. The header links to lines through
''' Detalles and to payments through MOVIMIENTOS. Both lists stay Nothing until a caller assigns
''' one, so code that fills the order must create them first. Every property only stores and returns
''' what it is given, so totals, rates and flags keep whatever the caller sets.
''' </summary>
Public Class Pedidos_BE
    ''' <summary>
    ''' One order line. Each member is an auto-property, so numeric members start at zero and
    ''' strings start as Nothing until the code building the line sets them.
    ''' </summary>
    Public Class DetalleBE
        Private _IDPEDIDO As Integer

        Public Property CODIGO_PADRE As String
        Public Property CODIGO_PRODUCTO As String
        ''' <summary>
        ''' CANTIDAD and CANTIDAD_ATENDIDA are Decimal, so fractional quantities such as 2.5 are
        ''' kept exactly. Nothing here checks that the attended quantity stays at or below the
        ''' ordered one.
        ''' </summary>
        Public Property CANTIDAD As Decimal
        Public Property CANTIDAD_ATENDIDA As Decimal
        Public Property CODIGO_ESTADO As String
        Public Property DESCUENTO As Decimal
        ''' <summary>
        ''' Flags in this class are strings, not Booleans, and any text is accepted, so the allowed
        ''' values are decided by the code that reads them.
        ''' </summary>
        Public Property FLAG_INAFECTO As String
        Public Property IMPORTE As Decimal
        Public Property PORCENTAJE_DESCUENTO As Decimal
        Public Property PORCENTAJE_IMPUESTO As Decimal
        ''' <summary>
        ''' The line amounts and prices are stored separately and none is derived from another.
        ''' Setting IMPORTE and PORCENTAJE_DESCUENTO does not update IMPORTE_NETO or IMPORTE_TOTAL.
        ''' </summary>
        Public Property IMPORTE_NETO As Decimal
        Public Property IMPORTE_IMPUESTO As Decimal
        Public Property IMPORTE_TOTAL As Decimal
        Public Property PRECIO_BRUTO As Decimal
        Public Property PRECIO_PUBLICO As Decimal
        Public Property PRECIO_UNITARIO As Decimal
        Public Property PRECIO_UNITARIO_NC As Decimal
        Public Property PRODUCTO As String
        ''' <summary>
        ''' SECUENCIA defaults to 0 when never set, so lines created without it all share the same
        ''' sequence value.
        ''' </summary>
        Public Property SECUENCIA As Integer
        Public Property SKU_CLIENTE As String
        Public Property IDEMPRESA As Integer
        Public Property flag_titulo As String
        Public Property idoferta As Integer
        Public Property precio_titulo As Decimal
        Public Property obs As String
        Public Property flag_gasto_envio As String
    End Class
    ''' <summary>
    ''' One payment or collection movement tied to an order. Its idpedido is a separate field, and
    ''' nothing here copies the header's IDPEDIDO into it.
    ''' </summary>
    Public Class MovimientoBE
        ''' <summary>
        ''' The cheque dates are Date values, so an unset date holds the default Date value rather
        ''' than Nothing.
        ''' </summary>
        Public Property fecha_emision_cheque As Date
        Public Property fecha_cobranza_cheque As Date
        Public Property banco_cheque As String
        Public Property numero_cheque As String
        Public Property codigo_moneda_cheque As String
        Public Property flag_cheque As String
        Public Property idtransaccion_notacredito As Integer

        Public Property redondeo As Decimal
        Public Property flag_fondo_garantia As String
        Public Property flag_detraccion As String
        ''' <summary>
        ''' fecha_cobranza is text while fecha is a Date, and the class converts neither one into
        ''' the other.
        ''' </summary>
        Public Property fecha_cobranza As String
        Public Property documento_referencia As String
        Public Property flag_predeterminado As String
        Public Property iddistribucion As Integer
        Public Property idpedido As Integer
        Public Property movimiento As Integer
        Public Property fecha As Date
        Public Property importe As Decimal
        ''' <summary>
        ''' importe, importe_mn, importe_me and tipo_cambio are independent. For example, setting
        ''' importe_me to 100 and tipo_cambio to 3.5 leaves importe_mn unchanged until the caller
        ''' sets it.
        ''' </summary>
        Public Property importe_mn As Decimal
        Public Property importe_me As Decimal
        Public Property tipo_cambio As Decimal
        Public Property codigo_banco As String
        Public Property cuenta_banco As String
        Public Property importe_retenido As Decimal
        Public Property dif_tc As Decimal
        Public Property codigo_estado As String
        Public Property codigo_moneda As String
        Public Property glosa As String
        Public Property flag_contabilizado As String
        Public Property codigo_forma_pagoventa As String
        Public Property flag_cancelacion_auto As String
        Public Property flag_pos As String
        Public Property documento_pos As String
        Public Property flag_migrado As String
        Public Property idauditoria As Integer
        Public Property idcompensacion As Integer
        Public Property idliquidacion As Integer
        Public Property idfinanciamiento As Integer
        Public Property secuencia As Integer
        Public Property cheque As Integer
        Public Property flag_retencion As String
    End Class
    ''' <summary>
    ''' One instalment of a payment schedule, made of an amount and a due date.
    ''' </summary>
    Public Class Cronograma
        ''' <summary>
        ''' These backing fields are public, so writing _Monto directly has the same effect as
        ''' setting monto.
        ''' </summary>
        Public _Monto As Decimal
        ''' <summary>
        ''' The date is kept as text even though the fecha property exposes it as a Date.
        ''' </summary>
        Public _Fecha As String

        Public Property monto As Decimal
            Get
                Return _Monto
            End Get
            Set(value As Decimal)
                _Monto = value
            End Set
        End Property

        ''' <summary>
        ''' Each get and set converts between Date and String using Visual Basic's implicit
        ''' conversion, so the result depends on the current culture's date format.
        ''' </summary>
        Public Property fecha As Date
            Get
                ' If text placed directly in _Fecha cannot be read as a date, this implicit
                ' conversion throws an InvalidCastException.
                Return _Fecha
            End Get
            Set(value As Date)
                ' The Date is turned into text in the current culture's format. Reading it back
                ' under a different culture may give another date or fail.
                _Fecha = value
            End Set
        End Property
    End Class

    Private _idpedido As Integer
    Private _fecha As DateTime
    Private _idempresa As Integer
    Private _NUMERO_SERIE As Integer
    Private _NUMERO_PEDIDO As Integer
    Private _CODIGO_DOCUMENTO As String
    Private _IDPERSONA As Integer
    Private _CODIGO_MONEDA As String
    Private _CODIGO_FORPAG As String
    Private _IDALMACEN As Integer
    Private _IDVENDEDOR As Integer
    Private _CODIGO_COMPRADOR As String
    Private _IDSUCURSAL As Integer
    Private _IDLISTA As Integer
    Private _PORCENTAJE_IMPUESTO As Decimal
    Private _IMPORTE_NETO As Decimal
    Private _IMPORTE_DESCUENTO As Decimal
    Private _IMPORTE_IMPUESTO As Decimal
    Private _IMPORTE_TOTAL As Decimal
    Private _CODIGO_DOCUMENTO_GENERAR As String
    Private _IMPORTE_INAFECTO As Decimal
    Private _COMENTARIO As String
    Private _FLAG_APROBADO As String
    Private _CODIGO_ESTADO As String
    Private _IDAUDITORIA As Integer
    Private _ORDEN_CLIENTE As String
    Private _idlocal As Integer
    Private _fecha_vencimiento As DateTime
    Private _CONTACTO_NOMBRE As String
    Private _CONTACTO_EMAIL As String
    ''' <summary>
    ''' No list is created here, so Detalles returns Nothing until a list is assigned.
    ''' </summary>
    Private _detalles As List(Of DetalleBE)
    ''' <summary>
    ''' MOVIMIENTOS is also Nothing by default, and callers that loop over it must assign a list or
    ''' check for Nothing first.
    ''' </summary>
    Public Property MOVIMIENTOS As List(Of MovimientoBE)
    Public Property DESCUENTO_IMPORTE As Decimal
    Public Property FLAG_PRECIO_IMPONIBLE As String
    Public Property IDPERSONA_CAJERO As Integer
    ''' <summary>
    ''' TIPO_CAMBIO is stored on the header only and is never pushed into the tipo_cambio of each
    ''' movement.
    ''' </summary>
    Public Property TIPO_CAMBIO As Decimal
    Public Property UBIGEO_TORBETOR As String
    Public Property IDAGENCIA As Integer
    Public Property IDENTIFICADO As String
    Public Property IDPEDIDO_TIPO As Integer
    Public Property IDINTERFACE_PEDIDO As Integer
    Public Property IDTIPO_TRANSFERENCIA As Integer
    Public Property IDECOMMERCE As Integer
    Public Property IDORDER As Integer
    Public Property FLAG_CANJE_LETRAS As String
    Public Property IDPERSONA_LOCAL As Integer
    Public Property IMPORTE_FLETE As Decimal
    Public Property OBS_RECHAZADO As String
    Public Property FLAG_CLIENTE As String
    Public Property FLAG_VENDEDOR As String
    Public Property FLAG_COLA As String
    Public Property PORC_DESCUENTO As Decimal
    Public Property METODO_PAGO As String
    Public Property PAYMENT_GATEWAY As String
    Public Property VALES_APLICADOS As String
    Public Property QUEUE As String
    Public Property NRO_TELEFONO As String
    ''' <summary>
    ''' Several contact members overlap in meaning, for example movil and NRO_TELEFONO, or email1,
    ''' EMAIL_CONTACTO and CONTACTO_EMAIL. Each keeps its own value, and setting one does not fill
    ''' the others.
    ''' </summary>
    Public Property movil As String
    Public Property EMAIL_CONTACTO As String
    Public Property email1 As String
    ''' <summary>
    ''' DNI_CONTACTO and numero_identidad are also stored separately, with no format check on
    ''' either.
    ''' </summary>
    Public Property DNI_CONTACTO As String
    Public Property numero_identidad As String
    Public Property NOM_CONTACTO As String
    Public Property persona As String
    Public Property direccion As String
    Public Property DIRECCION_ENTREGA As String
    ''' <summary>
    ''' Separate from UBIGEO_TORBETOR. Each keeps its own value.
    ''' </summary>
    Public Property codUbigeoTorbetor As String
    Public Property flag_gasto_envio As String
    Public Property orderVtex As String
    Public Property whitelabel As String
    ''' <summary>
    ''' cantidadletra, frecuencia and dias are plain Integers that default to 0, and negative or
    ''' zero values are accepted without a check.
    ''' </summary>
    Public Property cantidadletra As Integer
    Public Property frecuencia As Integer
    Public Property dias As Integer
    Public Property flag_tarjeta_regalo As String
    ''' <summary>
    ''' The expanded properties from here down only pass values through to their private fields,
    ''' with no trimming, null handling or validation, so they behave like the auto-properties
    ''' above.
    ''' </summary>
    Public Property CODIGO_DOCUMENTO() As String
        Get
            Return _CODIGO_DOCUMENTO
        End Get
        Set(ByVal value As String)
            _CODIGO_DOCUMENTO = value
        End Set
    End Property
    Public Property CODIGO_DOCUMENTO_GENERAR() As String
        Get
            Return _CODIGO_DOCUMENTO_GENERAR
        End Get
        Set(ByVal value As String)
            _CODIGO_DOCUMENTO_GENERAR = value
        End Set
    End Property
    Public Property CODIGO_ESTADO() As String
        Get
            Return _CODIGO_ESTADO
        End Get
        Set(ByVal value As String)
            _CODIGO_ESTADO = value
        End Set
    End Property
    Public Property CODIGO_FORPAG() As String
        Get
            Return _CODIGO_FORPAG
        End Get
        Set(ByVal value As String)
            _CODIGO_FORPAG = value
        End Set
    End Property
    Public Property CODIGO_MONEDA() As String
        Get
            Return _CODIGO_MONEDA
        End Get
        Set(ByVal value As String)
            _CODIGO_MONEDA = value
        End Set
    End Property
    Public Property COMENTARIO() As String
        Get
            Return _COMENTARIO
        End Get
        Set(ByVal value As String)
            _COMENTARIO = value
        End Set
    End Property
    ''' <summary>
    ''' FECHA defaults to the default DateTime value when unset. It is separate from
    ''' FECHA_VENCIMIENTO, and no relation between the two is enforced.
    ''' </summary>
    Public Property FECHA() As DateTime
        Get
            Return _fecha
        End Get
        Set(ByVal value As DateTime)
            _fecha = value
        End Set
    End Property
    Public Property FECHA_VENCIMIENTO() As DateTime
        Get
            Return _fecha_vencimiento
        End Get
        Set(ByVal value As DateTime)
            _fecha_vencimiento = value
        End Set
    End Property
    Public Property FLAG_APROBADO() As String
        Get
            Return _FLAG_APROBADO
        End Get
        Set(ByVal value As String)
            _FLAG_APROBADO = value
        End Set
    End Property
    Public Property IDALMACEN() As Integer
        Get
            Return _IDALMACEN
        End Get
        Set(ByVal value As Integer)
            _IDALMACEN = value
        End Set
    End Property
    Public Property IDAUDITORIA() As Integer
        Get
            Return _IDAUDITORIA
        End Get
        Set(ByVal value As Integer)
            _IDAUDITORIA = value
        End Set
    End Property
    Public Property IDEMPRESA() As Integer
        Get
            Return _idempresa
        End Get
        Set(ByVal value As Integer)
            _idempresa = value
        End Set
    End Property
    Public Property IDLISTA() As Integer
        Get
            Return _IDLISTA
        End Get
        Set(ByVal value As Integer)
            _IDLISTA = value
        End Set
    End Property
    Public Property IDLOCAL() As Integer
        Get
            Return _idlocal
        End Get
        Set(ByVal value As Integer)
            _idlocal = value
        End Set
    End Property
    ''' <summary>
    ''' The header's order id is not propagated to lines or movements, so callers must keep
    ''' MovimientoBE.idpedido in step themselves.
    ''' </summary>
    Public Property IDPEDIDO() As Integer
        Get
            Return _idpedido
        End Get
        Set(ByVal value As Integer)
            _idpedido = value
        End Set
    End Property
    Public Property IDPERSONA() As Integer
        Get
            Return _IDPERSONA
        End Get
        Set(ByVal value As Integer)
            _IDPERSONA = value
        End Set
    End Property
    Public Property IDSUCURSAL() As Integer
        Get
            Return _IDSUCURSAL
        End Get
        Set(ByVal value As Integer)
            _IDSUCURSAL = value
        End Set
    End Property
    Public Property IDVENDEDOR() As Integer
        Get
            Return _IDVENDEDOR
        End Get
        Set(ByVal value As Integer)
            _IDVENDEDOR = value
        End Set
    End Property
    Public Property CODIGO_COMPRADOR() As String
        Get
            Return _CODIGO_COMPRADOR
        End Get
        Set(ByVal value As String)
            _CODIGO_COMPRADOR = value
        End Set
    End Property
    Public Property IMPORTE_DESCUENTO() As Decimal
        Get
            Return _IMPORTE_DESCUENTO
        End Get
        Set(ByVal value As Decimal)
            _IMPORTE_DESCUENTO = value
        End Set
    End Property
    Public Property IMPORTE_IMPUESTO() As Decimal
        Get
            Return _IMPORTE_IMPUESTO
        End Get
        Set(ByVal value As Decimal)
            _IMPORTE_IMPUESTO = value
        End Set
    End Property
    Public Property IMPORTE_INAFECTO() As Decimal
        Get
            Return _IMPORTE_INAFECTO
        End Get
        Set(ByVal value As Decimal)
            _IMPORTE_INAFECTO = value
        End Set
    End Property
    Public Property IMPORTE_NETO() As Decimal
        Get
            Return _IMPORTE_NETO
        End Get
        Set(ByVal value As Decimal)
            _IMPORTE_NETO = value
        End Set
    End Property
    ''' <summary>
    ''' IMPORTE_TOTAL is not computed from IMPORTE_NETO, IMPORTE_IMPUESTO or IMPORTE_DESCUENTO. A
    ''' total of 118 alongside a net of 100 and a tax of 18 holds only because the caller set all
    ''' three.
    ''' </summary>
    Public Property IMPORTE_TOTAL() As Decimal
        Get
            Return _IMPORTE_TOTAL
        End Get
        Set(ByVal value As Decimal)
            _IMPORTE_TOTAL = value
        End Set
    End Property
    ''' <summary>
    ''' The getter returns the stored list itself, so items added through it change this order
    ''' directly. The setter keeps the caller's list reference and does not copy it.
    ''' </summary>
    Public Property Detalles() As List(Of DetalleBE)
        Get
            Return _detalles
        End Get
        Set(ByVal value As List(Of DetalleBE))
            _detalles = value
        End Set
    End Property
    ''' <summary>
    ''' NUMERO_PEDIDO and NUMERO_SERIE are Integers, so leading zeros in a printed series or number
    ''' are not kept and must be added back when formatting.
    ''' </summary>
    Public Property NUMERO_PEDIDO() As Integer
        Get
            Return _NUMERO_PEDIDO
        End Get
        Set(ByVal value As Integer)
            _NUMERO_PEDIDO = value
        End Set
    End Property
    Public Property NUMERO_SERIE() As Integer
        Get
            Return _NUMERO_SERIE
        End Get
        Set(ByVal value As Integer)
            _NUMERO_SERIE = value
        End Set
    End Property
    Public Property ORDEN_CLIENTE() As String
        Get
            Return _ORDEN_CLIENTE
        End Get
        Set(ByVal value As String)
            _ORDEN_CLIENTE = value
        End Set
    End Property
    Public Property CONTACTO_NOMBRE() As String
        Get
            Return _CONTACTO_NOMBRE
        End Get
        Set(ByVal value As String)
            _CONTACTO_NOMBRE = value
        End Set
    End Property
    Public Property CONTACTO_EMAIL() As String
        Get
            Return _CONTACTO_EMAIL
        End Get
        Set(ByVal value As String)
            _CONTACTO_EMAIL = value
        End Set
    End Property
    ''' <summary>
    ''' The header's PORCENTAJE_IMPUESTO is independent of each line's PORCENTAJE_IMPUESTO, and
    ''' nothing here keeps the two equal.
    ''' </summary>
    Public Property PORCENTAJE_IMPUESTO() As Decimal
        Get
            Return _PORCENTAJE_IMPUESTO
        End Get
        Set(ByVal value As Decimal)
            _PORCENTAJE_IMPUESTO = value
        End Set
    End Property
End Class
