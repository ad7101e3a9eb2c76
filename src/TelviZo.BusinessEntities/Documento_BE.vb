''' <summary>
''' Holds one document-type record as a flat set of string flags and codes plus an integer audit id.
''' Every property is a plain get/set over its own storage, with no logic, defaults or checks. The
''' class also declares the public nested class MotivosBE, reached as Documento_BE.MotivosBE, which
''' holds a separate record of the same kind. The two classes share no fields or references, so any
''' link between a MotivosBE and a Documento_BE exists only through code values a caller copies into
''' both. Nothing limits a flag to a fixed set of values, and each flag stays Nothing until
''' assigned.
''' </summary>
Public Class Documento_BE
    ''' <summary>
    ''' These private fields back the explicit properties below. A new instance has every String at
    ''' Nothing and _IdAuditoria at 0, so calling a string member such as Trim or Length on an
    ''' unassigned property throws NullReferenceException.
    ''' </summary>
    Private _Codigo_Documento As String
    Private _flag_requerimiento As String
    Private _flag_oc As String
    Private _Documento As String
    Private _Abreviado As String
    Private _DH As String
    Private _Flag_Sistema As String
    Private _Flag_Serie As String
    Private _Codigo_Estado As String
    Private _Flag_Credito As String
    Private _Flag_Almacen As String
    Private _Flag_Venta As String
    ''' <summary>
    ''' VB identifiers are case-insensitive, so the leading underscore, not the capitalisation,
    ''' keeps each field apart from its property. Renaming _flag_fact_electronica to
    ''' Flag_fact_electronica would clash with the property of that name.
    ''' </summary>
    Private _flag_fact_electronica As String
    ''' <summary>
    ''' This auto-property sits among the fields and has no explicit field of its own. Its
    ''' compiler-generated backing field is _flag_notadebito, so no field with that name can be
    ''' added.
    ''' </summary>
    Public Property flag_notadebito As String
    ''' <summary>
    ''' _Flag_Letra_Cobrar, _Flag_Letra and the later _Flag_LetraXCobrar are three independent
    ''' fields. Writing one property never changes the other two.
    ''' </summary>
    Private _Flag_Letra_Cobrar As String
    Private _Flag_Letra As String
    Private _Flag_NotaCredito As String
    Private _Flag_Dua As String
    Private _Flag_RPH As String
    Private _Flag_IGV As String
    Private _AutoGenera As String
    Private _Codigo_Tributario As String
    Private _Comentario As String
    Private _Flag_COA As String
    Private _Flag_OS As String
    Private _FLag_Pos As String
    Private _Flag_Cotizacion As String
    Private _Flag_Percepcion As String
    Private _Flag_Honorarios As String
    Private _Flag_Compra As String
    Private _Flag_Gasto As String
    Private _Flag_Retencion As String
    Private _Flag_PagoAdelantado As String
    Private _Flag_LetraXCobrar As String
    Private _Flag_OPago As String
    ''' <summary>
    ''' The audit id is a plain Integer that reads 0 when unset. Converting an out-of-range Long
    ''' into it raises OverflowException at the caller's assignment, before the setter runs.
    ''' </summary>
    Private _IdAuditoria As Integer




    ''' <summary>
    ''' Every explicit property here follows one pattern: Get returns the field and Set stores the
    ''' value exactly as given, including Nothing and surrounding spaces, with no trimming or case
    ''' change. Under the default Option Compare Binary, comparing a flag with = is case-sensitive,
    ''' so a lower-case value is not equal to the same letter in upper case.
    ''' </summary>
    Public Property Flag_fact_electronica() As String
        Get
            Return _flag_fact_electronica
        End Get
        Set(ByVal value As String)
            _flag_fact_electronica = value
        End Set
    End Property
    Public Property Flag_requerimiento() As String
        Get
            Return _flag_requerimiento
        End Get
        Set(ByVal value As String)
            _flag_requerimiento = value
        End Set
    End Property
    Public Property Flag_oc() As String
        Get
            Return _flag_oc
        End Get
        Set(ByVal value As String)
            _flag_oc = value
        End Set
    End Property


    ''' <summary>
    ''' The code is stored as text, so leading zeros survive, and "01" and "1" are different values
    ''' here. Nothing converts between the two forms.
    ''' </summary>
    Public Property Codigo_Documento() As String
        Get
            Return _Codigo_Documento
        End Get
        Set(ByVal value As String)
            _Codigo_Documento = value
        End Set
    End Property

    Public Property Documento() As String
        Get
            Return _Documento
        End Get
        Set(ByVal value As String)
            _Documento = value
        End Set
    End Property

    Public Property Abreviado() As String
        Get
            Return _Abreviado
        End Get
        Set(ByVal value As String)
            _Abreviado = value
        End Set
    End Property

    Public Property DH() As String
        Get
            Return _DH
        End Get
        Set(ByVal value As String)
            _DH = value
        End Set
    End Property

    Public Property Flag_Sistema() As String
        Get
            Return _Flag_Sistema
        End Get
        Set(ByVal value As String)
            _Flag_Sistema = value
        End Set
    End Property

    Public Property Flag_Serie() As String
        Get
            Return _Flag_Serie
        End Get
        Set(ByVal value As String)
            _Flag_Serie = value
        End Set
    End Property

    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal value As String)
            _Codigo_Estado = value
        End Set
    End Property

    Public Property Flag_Credito() As String
        Get
            Return _Flag_Credito
        End Get
        Set(ByVal value As String)
            _Flag_Credito = value
        End Set
    End Property

    Public Property Flag_Almacen() As String
        Get
            Return _Flag_Almacen
        End Get
        Set(ByVal value As String)
            _Flag_Almacen = value
        End Set
    End Property

    Public Property Flag_Venta() As String
        Get
            Return _Flag_Venta
        End Get
        Set(ByVal value As String)
            _Flag_Venta = value
        End Set
    End Property

    Public Property Flag_Letra_Cobrar() As String
        Get
            Return _Flag_Letra_Cobrar
        End Get
        Set(ByVal value As String)
            _Flag_Letra_Cobrar = value
        End Set
    End Property

    Public Property Flag_Letra() As String
        Get
            Return _Flag_Letra
        End Get
        Set(ByVal value As String)
            _Flag_Letra = value
        End Set
    End Property

    Public Property Flag_NotaCredito() As String
        Get
            Return _Flag_NotaCredito
        End Get
        Set(ByVal value As String)
            _Flag_NotaCredito = value
        End Set
    End Property

    Public Property Flag_Dua() As String
        Get
            Return _Flag_Dua
        End Get
        Set(ByVal value As String)
            _Flag_Dua = value
        End Set
    End Property

    Public Property Flag_RPH() As String
        Get
            Return _Flag_RPH
        End Get
        Set(ByVal value As String)
            _Flag_RPH = value
        End Set
    End Property

    Public Property Flag_IGV() As String
        Get
            Return _Flag_IGV
        End Get
        Set(ByVal value As String)
            _Flag_IGV = value
        End Set
    End Property

    ''' <summary>
    ''' AutoGenera is typed String like the Flag_ properties, so any test on it compares text.
    ''' Assigning a Boolean converts it to "True" or "False", and only does so when Option Strict is
    ''' off.
    ''' </summary>
    Public Property AutoGenera() As String
        Get
            Return _AutoGenera
        End Get
        Set(ByVal value As String)
            _AutoGenera = value
        End Set
    End Property

    Public Property Codigo_Tributario() As String
        Get
            Return _Codigo_Tributario
        End Get
        Set(ByVal value As String)
            _Codigo_Tributario = value
        End Set
    End Property

    ''' <summary>
    ''' No length limit or trimming is applied to this free-text value.
    ''' </summary>
    Public Property Comentario() As String
        Get
            Return _Comentario
        End Get
        Set(ByVal value As String)
            _Comentario = value
        End Set
    End Property

    Public Property Flag_COA() As String
        Get
            Return _Flag_COA
        End Get
        Set(ByVal value As String)
            _Flag_COA = value
        End Set
    End Property

    Public Property Flag_OS() As String
        Get
            Return _Flag_OS
        End Get
        Set(ByVal value As String)
            _Flag_OS = value
        End Set
    End Property

    ''' <summary>
    ''' VB callers may write Flag_Pos and still reach this property, because name lookup is
    ''' case-insensitive. Reflection's default GetProperty is case-sensitive, so binding by name
    ''' there must use the exact spelling FLag_Pos.
    ''' </summary>
    Public Property FLag_Pos() As String
        Get
            Return _FLag_Pos
        End Get
        Set(ByVal value As String)
            _FLag_Pos = value
        End Set
    End Property

    Public Property Flag_Cotizacion() As String
        Get
            Return _Flag_Cotizacion
        End Get
        Set(ByVal value As String)
            _Flag_Cotizacion = value
        End Set
    End Property

    Public Property Flag_Percepcion() As String
        Get
            Return _Flag_Percepcion
        End Get
        Set(ByVal value As String)
            _Flag_Percepcion = value
        End Set
    End Property

    Public Property Flag_Honorarios() As String
        Get
            Return _Flag_Honorarios
        End Get
        Set(ByVal value As String)
            _Flag_Honorarios = value
        End Set
    End Property

    Public Property Flag_Compra() As String
        Get
            Return _Flag_Compra
        End Get
        Set(ByVal value As String)
            _Flag_Compra = value
        End Set
    End Property

    Public Property Flag_Gasto() As String
        Get
            Return _Flag_Gasto
        End Get
        Set(ByVal value As String)
            _Flag_Gasto = value
        End Set
    End Property

    Public Property Flag_Retencion() As String
        Get
            Return _Flag_Retencion
        End Get
        Set(ByVal value As String)
            _Flag_Retencion = value
        End Set
    End Property

    Public Property Flag_PagoAdelantado() As String
        Get
            Return _Flag_PagoAdelantado
        End Get
        Set(ByVal value As String)
            _Flag_PagoAdelantado = value
        End Set
    End Property

    Public Property Flag_LetraXCobrar() As String
        Get
            Return _Flag_LetraXCobrar
        End Get
        Set(ByVal value As String)
            _Flag_LetraXCobrar = value
        End Set
    End Property

    Public Property Flag_OPago() As String
        Get
            Return _Flag_OPago
        End Get
        Set(ByVal value As String)
            _Flag_OPago = value
        End Set
    End Property

    ''' <summary>
    ''' This is the outer record's audit id. MotivosBE declares its own _IdAuditoria, so setting one
    ''' never affects the other.
    ''' </summary>
    Public Property IdAuditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal value As Integer)
            _IdAuditoria = value
        End Set
    End Property
    ''' <summary>
    ''' Instances are created with New Documento_BE.MotivosBE() and need no Documento_BE instance.
    ''' Inside this class, _codigo_documento, _codigo_estado and _IdAuditoria refer to its own
    ''' fields, not the outer class's.
    ''' </summary>
    Public Class MotivosBE
        Private _codigo_documento As String

        Private _codigo_motivo As String
        Private _motivo As String


        Private _abreviado As String
        Private _cuenta As String
        ''' <summary>
        ''' _idmovimiento is the only Integer here besides _IdAuditoria, and both read 0 until
        ''' assigned. The remaining fields are Strings that start as Nothing.
        ''' </summary>
        Private _idmovimiento As Integer
        Private _flag_factura As String
        Private _codigo_estado As String
        Private _flag_requiere_factura As String
        Private _flag_actualiza_pedido As String
        Private _flag_contra_guia As String
        Private _flag_contra_stock As String
        Private _flag_predeterminado As String
        Private _flag_descuento As String
        Private _flag_diferida As String
        Private _flag_preventa As String
        Private _flag_consignacion As String
        Private _IdAuditoria As Integer
        ''' <summary>
        ''' This field is declared after the others, and its property's Set(value As String) omits
        ''' ByVal, which VB treats the same as ByVal.
        ''' </summary>
        Private _flag_contra_OD As String
        ''' <summary>
        ''' These two auto-properties get hidden fields _flag_contra_pedido and
        ''' _codigo_documento_almacen. codigo_documento_almacen is separate from codigo_documento,
        ''' so setting one leaves the other Nothing.
        ''' </summary>
        Public Property flag_contra_pedido As String
        Public Property codigo_documento_almacen As String
        Public Property flag_contra_OD() As String
            Get
                Return _flag_contra_OD
            End Get
            Set(value As String)
                _flag_contra_OD = value
            End Set
        End Property
        
        Public Property flag_consignacion() As String
            Get
                Return _flag_consignacion
            End Get
            Set(ByVal value As String)
                _flag_consignacion = value
            End Set
        End Property

        Public Property flag_preventa() As String
            Get
                Return _flag_preventa
            End Get
            Set(ByVal value As String)
                _flag_preventa = value
            End Set
        End Property

        Public Property flag_diferida() As String
            Get
                Return _flag_diferida
            End Get
            Set(ByVal value As String)
                _flag_diferida = value
            End Set
        End Property

        Public Property flag_descuento() As String
            Get
                Return _flag_descuento
            End Get
            Set(ByVal value As String)
                _flag_descuento = value
            End Set
        End Property

        Public Property flag_predeterminado() As String
            Get
                Return _flag_predeterminado
            End Get
            Set(ByVal value As String)
                _flag_predeterminado = value
            End Set
        End Property

        Public Property flag_contra_stock() As String
            Get
                Return _flag_contra_stock
            End Get
            Set(ByVal value As String)
                _flag_contra_stock = value
            End Set
        End Property

        Public Property flag_contra_guia() As String
            Get
                Return _flag_contra_guia
            End Get
            Set(ByVal value As String)
                _flag_contra_guia = value
            End Set
        End Property

        Public Property flag_actualiza_pedido() As String
            Get
                Return _flag_actualiza_pedido
            End Get
            Set(ByVal value As String)
                _flag_actualiza_pedido = value
            End Set
        End Property

        Public Property flag_requiere_factura() As String
            Get
                Return _flag_requiere_factura
            End Get
            Set(ByVal value As String)
                _flag_requiere_factura = value
            End Set
        End Property

        ''' <summary>
        ''' This property is spelled Idauditoria but backs onto _IdAuditoria. VB callers can use
        ''' either casing, while reflection and case-sensitive binders see only Idauditoria.
        ''' </summary>
        Public Property Idauditoria() As Integer
            Get
                Return _IdAuditoria
            End Get
            Set(ByVal value As Integer)
                _IdAuditoria = value
            End Set
        End Property

        Public Property codigo_estado() As String
            Get
                Return _codigo_estado
            End Get
            Set(ByVal value As String)
                _codigo_estado = value
            End Set
        End Property

        Public Property flag_factura() As String
            Get
                Return _flag_factura
            End Get
            Set(ByVal value As String)
                _flag_factura = value
            End Set
        End Property

        ''' <summary>
        ''' The value is a non-nullable Integer, so a record with no movement id cannot be told
        ''' apart from one with id 0 through this property alone.
        ''' </summary>
        Public Property idmovimiento() As Integer
            Get
                Return _idmovimiento
            End Get
            Set(ByVal value As Integer)
                _idmovimiento = value
            End Set
        End Property

        ''' <summary>
        ''' The value is kept as text exactly as assigned, including any leading zeros or
        ''' separators.
        ''' </summary>
        Public Property cuenta() As String
            Get
                Return _cuenta
            End Get
            Set(ByVal value As String)
                _cuenta = value
            End Set
        End Property

        Public Property abreviado() As String
            Get
                Return _abreviado
            End Get
            Set(ByVal value As String)
                _abreviado = value
            End Set
        End Property

        Public Property codigo_documento() As String
            Get
                Return _codigo_documento
            End Get
            Set(ByVal value As String)
                _codigo_documento = value
            End Set
        End Property

        Public Property codigo_motivo() As String
            Get
                Return _codigo_motivo
            End Get
            Set(ByVal value As String)
                _codigo_motivo = value
            End Set
        End Property

        Public Property motivo() As String
            Get
                Return _motivo
            End Get
            Set(ByVal value As String)
                _motivo = value
            End Set
        End Property

    End Class

End Class
