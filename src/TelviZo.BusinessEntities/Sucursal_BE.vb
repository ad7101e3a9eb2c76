''' <summary>
''' Holds the data of one branch as a plain data carrier, where each member only stores and returns
''' a value, with no validation, defaults or logic between members. Some values sit in private
''' fields behind explicit Get/Set pairs and others in auto-implemented properties, and callers use
''' both kinds in the same way. Location data lives in a nested class whose instances hold no
''' reference to a Sucursal_BE, so the two are tied only by the idsucursal values the caller puts in
''' each.
''' </summary>
Public Class Sucursal_BE
    Private _IdSucursal As Integer
    Private _Sucursal As String
    Private _Abreviado As String
    Private _IdAuditoria As Integer
    Private _Codigo_Estado As String
    Private _IDEMPRESA As Integer
    Private _NOMBRE_TIENDA As String
    Private _GIRO_RUBRO As String
    Private _DIRECCION1 As String
    Private _DIRECCION2 As String
    Private _TELEFONO As String
    Private _IDALMACEN As Integer
    Private _IDLISTA As Integer
    Private _IDPRECIO As Integer
    Private _IDCANAL As Integer
    Private _PUERTO_TICKETERA As String
    Private _TIPO_NEGOCIO As String
    ''' <summary>
    ''' Declared without an As clause, so its type is Object and it accepts any value. As Friend it
    ''' is reachable only within this assembly, and no public property exposes it.
    ''' </summary>
    Friend flag_termica
    ''' <summary>
    ''' Auto-implemented properties keep their value in a hidden field of their own and are not
    ''' linked to the private fields above, so a new instance reads Nothing for strings and 0 for
    ''' numbers.
    ''' </summary>
    Public Property centro_costo As String
    Public Property codigo_punto_emision As Integer
    Public Property codigo_marca As Integer
    Public Property idtipo_sucursal As Integer
    Private _FLAG_FILTRO_MARCA As String
    Private _FLAG_FACTURA_ELECTRONICA As String
    Public Property FLAG_DOC_ASINCRONO As String
    Public Property METROS_CUADRADOS As Decimal
    ''' <summary>
    ''' Date is a value type and is never Nothing. Until it is set it holds Date.MinValue, so a
    ''' caller that needs to know whether a start date was given must compare against that value.
    ''' </summary>
    Public Property FECHA_INICIO As Date
    Public Property LONGITUD_X As Decimal
    Public Property LATITUD_Y As Decimal
    Private _FLAG_MATRICIAL As String
    ''' <summary>
    ''' Independent of idtipo_sucursal above. Nothing copies one into the other, so setting one
    ''' leaves the other at 0.
    ''' </summary>
    Public Property tipo_sucursal As Integer
    Public Property FLAG_CONSIGNACION As String
    Public Property IDALMACEN_CONSIGNACION As Integer
    Public Property codigo_anexo As String

    ''' <summary>
    ''' Each explicit property below only reads or writes its matching private field. VB names
    ''' ignore case, so direccion1 and _DIRECCION1 differ only by the underscore, and a renamed
    ''' field must keep a distinct spelling or it will clash with its property.
    ''' </summary>
    Public Property direccion1() As String
        Get
            Return _DIRECCION1
        End Get
        Set(ByVal value As String)
            _DIRECCION1 = value
        End Set
    End Property
    Public Property direccion2() As String
        Get
            Return _DIRECCION2
        End Get
        Set(ByVal value As String)
            _DIRECCION2 = value
        End Set
    End Property
    Public Property giro_rubro() As String
        Get
            Return _GIRO_RUBRO
        End Get
        Set(ByVal value As String)
            _GIRO_RUBRO = value
        End Set
    End Property
    Public Property idalmacen() As Integer
        Get
            Return _IDALMACEN
        End Get
        Set(ByVal value As Integer)
            _IDALMACEN = value
        End Set
    End Property
    Public Property idcanal() As Integer
        Get
            Return _IDCANAL
        End Get
        Set(ByVal value As Integer)
            _IDCANAL = value
        End Set
    End Property
    Public Property idempresa() As Integer
        Get
            Return _IDEMPRESA
        End Get
        Set(ByVal value As Integer)
            _IDEMPRESA = value
        End Set
    End Property
    Public Property idlista() As Integer
        Get
            Return _IDLISTA
        End Get
        Set(ByVal value As Integer)
            _IDLISTA = value
        End Set
    End Property
    Public Property idprecio() As Integer
        Get
            Return _IDPRECIO
        End Get
        Set(ByVal value As Integer)
            _IDPRECIO = value
        End Set
    End Property
    Public Property idsucursal() As Integer
        Get
            Return _IdSucursal
        End Get
        Set(ByVal value As Integer)
            _IdSucursal = value
        End Set
    End Property
    Public Property nombre_tienda() As String
        Get
            Return _NOMBRE_TIENDA
        End Get
        Set(ByVal value As String)
            _NOMBRE_TIENDA = value
        End Set
    End Property
    Public Property puerto_ticketera() As String
        Get
            Return _PUERTO_TICKETERA
        End Get
        Set(ByVal value As String)
            _PUERTO_TICKETERA = value
        End Set
    End Property
    Public Property sucursal() As String
        Get
            Return _Sucursal
        End Get
        Set(ByVal value As String)
            _Sucursal = value
        End Set
    End Property
    Public Property abreviado() As String
        Get
            Return _Abreviado
        End Get
        Set(ByVal value As String)
            _Abreviado = value
        End Set
    End Property
    Public Property idauditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal value As Integer)
            _IdAuditoria = value
        End Set
    End Property
    Public Property codigo_estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal value As String)
            _Codigo_Estado = value
        End Set
    End Property
    Public Property telefono() As String
        Get
            Return _TELEFONO
        End Get
        Set(ByVal value As String)
            _TELEFONO = value
        End Set
    End Property
    Public Property tipo_negocio() As String
        Get
            Return _TIPO_NEGOCIO
        End Get
        Set(ByVal value As String)
            _TIPO_NEGOCIO = value
        End Set
    End Property
    Public Property flag_filtro_marca() As String
        Get
            Return _FLAG_FILTRO_MARCA
        End Get
        Set(ByVal value As String)
            _FLAG_FILTRO_MARCA = value
        End Set
    End Property
    Public Property flag_factura_electronica() As String
        Get
            Return _FLAG_FACTURA_ELECTRONICA
        End Get
        Set(ByVal value As String)
            _FLAG_FACTURA_ELECTRONICA = value
        End Set
    End Property
    Public Property flag_matricial() As String
        Get
            Return _FLAG_MATRICIAL
        End Get
        Set(ByVal value As String)
            _FLAG_MATRICIAL = value
        End Set
    End Property

    ''' <summary>
    ''' Nested type, written from outside as Sucursal_BE.Sucursales_Ubicacion_BE. It adds no member
    ''' to Sucursal_BE and shares no state with any outer instance.
    ''' </summary>
    Public Class Sucursales_Ubicacion_BE
        Public Property idsucursal As Integer
        Public Property ubigeo As String
        Public Property idoperador As Integer
        Public Property flag_centro_comercial As String
        Public Property idcentro_comercial As Integer
        ''' <summary>
        ''' These ids are strings, so text such as "01" keeps its leading zero, while idZona below
        ''' is an Integer and would hold that value as 1.
        ''' </summary>
        Public Property idPais As String
        Public Property idDepartamento As String
        Public Property idprovincias As String
        Public Property idDistrito As String
        Public Property codigo As String
        Public Property idZona As Integer
    End Class

End Class
