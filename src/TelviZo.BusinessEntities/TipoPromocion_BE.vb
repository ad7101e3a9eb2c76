''' <summary>
''' Describes one promotion type as a set of independent values that other code reads to decide how
''' the promotion applies. Some members are explicit properties over private fields and others are
''' auto-implemented, and both kinds simply store what they are given. No member checks or combines
''' another, so any rule that ties the flags, day counts and quantities together is applied by the
''' code that reads them.
''' </summary>
Public Class TipoPromocion_BE
    Private _glosa As String
    Private _idtipo_promocion As Integer
    Private _tipo_promocion As String
    Private _flag_fecha_onomastico As String
    Private _idtipo_onomastico As Integer
    Private _cantidad_dias_antes_onomastico As Integer
    Private _cantidad_dias_despues_onomastico As Integer
    Private _cantidad_ticket_maximo As Integer
    Private _flag_descuento As String
    Private _porc_descuento_minimo As Decimal
    Private _cantidad_minima_unidades As Integer
    Private _flag_mxn As String
    Private _cantidad_compra As Integer
    Private _cantidad_pago As Integer
    Private _codigo_estado As String
    Private _idauditoria As Integer
    Private _onomastico_cantidad_items_maximo As Integer
    ''' <summary>
    ''' A Decimal that starts at 0, so an offer price that was never set reads the same as an offer
    ''' price of zero.
    ''' </summary>
    Public Property Precio_Oferta As Decimal

    ''' <summary>
    ''' Each flag here is a separate string, and nothing stops several from being set at once.
    ''' Whatever combination is stored is passed on unchanged to the code that reads it.
    ''' </summary>
    Public Property flag_descuento_diferencial As String
    Public Property flag_descuento_sobre_descuento As String

    Public Property flag_descuento_global As String
    Public Property flag_descuento_combo As String
    Public Property flag_descuento_manual As String
    Public Property flag_descuento_2do_producto As String
    Public Property flag_descuento_3grupos As String
    Public Property flag_descuento_referencial As String
    Public Property FLAG_X_DNI As String

    ''' <summary>
    ''' Kept apart from Cantidad_Ticket_Maximo. The two limits are stored independently, and neither
    ''' one caps the other.
    ''' </summary>
    Public Property Onomastico_Cantidad_Items_Maximo() As Integer
        Get
            Return Me._onomastico_cantidad_items_maximo
        End Get
        Set(ByVal value As Integer)
            Me._onomastico_cantidad_items_maximo = value
        End Set
    End Property


    Public Property Glosa() As String
        Get
            Return Me._glosa
        End Get
        Set(ByVal value As String)
            Me._glosa = value
        End Set
    End Property
    Public Property IdTipo_Promocion() As Integer
        Get
            Return Me._idtipo_promocion
        End Get
        Set(ByVal value As Integer)
            Me._idtipo_promocion = value
        End Set
    End Property
    Public Property Tipo_Promocion() As String
        Get
            Return Me._tipo_promocion
        End Get
        Set(ByVal value As String)
            Me._tipo_promocion = value
        End Set
    End Property
    Public Property Flag_Fecha_Onomastico() As String
        Get
            Return Me._flag_fecha_onomastico
        End Get
        Set(ByVal value As String)
            Me._flag_fecha_onomastico = value
        End Set
    End Property
    Public Property Idtipo_Onomastico() As Integer
        Get
            Return Me._idtipo_onomastico
        End Get
        Set(ByVal value As Integer)
            Me._idtipo_onomastico = value
        End Set
    End Property
    ''' <summary>
    ''' The day counts before and after are plain Integers with no range check, so 0 or negative
    ''' values are stored as given. A pair such as 3 before and 2 after exists only as these two
    ''' numbers until some reader combines them.
    ''' </summary>
    Public Property Cantidad_Dias_Antes_Onomastico() As Integer
        Get
            Return Me._cantidad_dias_antes_onomastico
        End Get
        Set(ByVal value As Integer)
            Me._cantidad_dias_antes_onomastico = value
        End Set
    End Property
    Public Property Cantidad_Dias_Despues_Onomastico() As Integer
        Get
            Return Me._cantidad_dias_despues_onomastico
        End Get
        Set(ByVal value As Integer)
            Me._cantidad_dias_despues_onomastico = value
        End Set
    End Property
    Public Property Cantidad_Ticket_Maximo() As Integer
        Get
            Return Me._cantidad_ticket_maximo
        End Get
        Set(ByVal value As Integer)
            Me._cantidad_ticket_maximo = value
        End Set
    End Property
    ''' <summary>
    ''' Flag_Descuento and Porc_Descuento_Minimo are not linked. Setting the percentage does not set
    ''' the flag, and a percentage of 0 is stored like any other value.
    ''' </summary>
    Public Property Flag_Descuento() As String
        Get
            Return Me._flag_descuento
        End Get
        Set(ByVal value As String)
            Me._flag_descuento = value
        End Set
    End Property
    Public Property Porc_Descuento_Minimo() As Decimal
        Get
            Return Me._porc_descuento_minimo
        End Get
        Set(ByVal value As Decimal)
            Me._porc_descuento_minimo = value
        End Set
    End Property
    Public Property Cantidad_Minima_Unidades() As Integer
        Get
            Return Me._cantidad_minima_unidades
        End Get
        Set(ByVal value As Integer)
            Me._cantidad_minima_unidades = value
        End Set
    End Property
    Public Property Flag_mxn() As String
        Get
            Return Me._flag_mxn
        End Get
        Set(ByVal value As String)
            Me._flag_mxn = value
        End Set
    End Property
    ''' <summary>
    ''' Cantidad_Compra and Cantidad_Pago are two separate counts that both default to 0. Neither is
    ''' required to be larger than the other.
    ''' </summary>
    Public Property Cantidad_Compra() As Integer
        Get
            Return Me._cantidad_compra
        End Get
        Set(ByVal value As Integer)
            Me._cantidad_compra = value
        End Set
    End Property
    Public Property Cantidad_Pago() As Integer
        Get
            Return Me._cantidad_pago
        End Get
        Set(ByVal value As Integer)
            Me._cantidad_pago = value
        End Set
    End Property
    ''' <summary>
    ''' Unlike most properties here, idauditoria and codigo_estado start in lowercase. VB ignores
    ''' case, so this makes no difference to callers, and IdAuditoria reaches the same member.
    ''' </summary>
    Public Property idauditoria() As Integer
        Get
            Return Me._idauditoria
        End Get
        Set(ByVal value As Integer)
            Me._idauditoria = value
        End Set
    End Property
    Public Property codigo_estado() As String
        Get
            Return Me._codigo_estado
        End Get
        Set(ByVal value As String)
            Me._codigo_estado = value
        End Set
    End Property

End Class
