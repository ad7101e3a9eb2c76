''' <summary>
''' Defines two unrelated data holders with no shared state and no calls between them. The first
''' holds three ids, a document number split into three Integer parts, a category, an authorization
''' text, an Integer percentage and two Decimal amounts. The second holds name parts, identity and
''' licence numbers, a status code and an audit id. Every property only reads and writes its own
''' private backing field, with no validation or conversion. Unset numbers read as 0 and unset
''' strings as Nothing, so a missing value cannot be told apart from a zero.
''' </summary>
Public Class Retencion_BE
    ''' <summary>
    ''' Each backing field is touched only by its matching property, so the property is the one
    ''' place to add checks.
    ''' </summary>
    Private _idretencion As Integer

    Public Property Idretencion() As Integer
        Get
            Return _idretencion
        End Get
        Set(ByVal value As Integer)
            _idretencion = value
        End Set
    End Property

    Private _idtransaccion As Integer

    Public Property Idtransaccion() As Integer
        Get
            Return _idtransaccion
        End Get
        Set(ByVal value As Integer)
            _idtransaccion = value
        End Set
    End Property

    Private _idmovimiento As Integer

    Public Property Idmovimiento() As Integer
        Get
            Return _idmovimiento
        End Get
        Set(ByVal value As Integer)
            _idmovimiento = value
        End Set
    End Property

    ''' <summary>
    ''' The document number is kept as three separate Integer parts: this one, Punto_emision and
    ''' Numero_documento. Integers hold no leading zeros, so a part set to 1 reads back as 1, and
    ''' any fixed-width padding must be added when the parts are formatted.
    ''' </summary>
    Private _numero_establecimiento As Integer

    Public Property Numero_establecimiento() As Integer
        Get
            Return _numero_establecimiento
        End Get
        Set(ByVal value As Integer)
            _numero_establecimiento = value
        End Set
    End Property

    Private _punto_emision As Integer

    Public Property Punto_emision() As Integer
        Get
            Return _punto_emision
        End Get
        Set(ByVal value As Integer)
            _punto_emision = value
        End Set
    End Property

    Private _numero_documento As Integer

    Public Property Numero_documento() As Integer
        Get
            Return _numero_documento
        End Get
        Set(ByVal value As Integer)
            _numero_documento = value
        End Set
    End Property

    Private _rubro As String

    Public Property Rubro() As String
        Get
            Return _rubro
        End Get
        Set(ByVal value As String)
            _rubro = value
        End Set
    End Property

    Private _autorizacion As String

    Public Property Autorizacion() As String
        Get
            Return _autorizacion
        End Get
        Set(ByVal value As String)
            _autorizacion = value
        End Set
    End Property

    ''' <summary>
    ''' This is a whole-number percentage, so a fractional rate cannot be stored here. The code
    ''' never checks it against Importe or Importe_documento, so callers must keep any relation
    ''' between the three.
    ''' </summary>
    Private _porcentaje As Integer

    Public Property Porcentaje() As Integer
        Get
            Return _porcentaje
        End Get
        Set(ByVal value As Integer)
            _porcentaje = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps exact base-10 amounts, so a value like 0.10 adds without the rounding drift of
    ''' Double.
    ''' </summary>
    Private _importe As Decimal

    Public Property Importe() As Decimal
        Get
            Return _importe
        End Get
        Set(ByVal value As Decimal)
            _importe = value
        End Set
    End Property

    ''' <summary>
    ''' This amount is kept apart from Importe, and nothing in this class derives one amount from
    ''' the other.
    ''' </summary>
    Private _importe_documento As Decimal

    Public Property Importe_documento() As Decimal
        Get
            Return _importe_documento
        End Get
        Set(ByVal value As Decimal)
            _importe_documento = value
        End Set
    End Property


End Class
''' <summary>
''' This second class in the file shares no fields or code with Retencion_BE.
''' </summary>
Public Class Conductores_BE

    Private _idconductor As Int32

    ''' <summary>
    ''' This property has no access modifier, which in a class makes it Public. The same holds for
    ''' the name, identity and licence properties below.
    ''' </summary>
    Property Idconductor() As Int32
        Get
            Return _idconductor
        End Get
        Set(ByVal value As Int32)
            _idconductor = value
        End Set
    End Property

    Private _nombres As String

    Property Nombres() As String
        Get
            Return _nombres
        End Get
        Set(ByVal value As String)
            _nombres = value
        End Set
    End Property

    Private _apellido_paterno As String

    Property Apellido_paterno() As String
        Get
            Return _apellido_paterno
        End Get
        Set(ByVal value As String)
            _apellido_paterno = value
        End Set
    End Property

    Private _apellido_materno As String

    Property Apellido_materno() As String
        Get
            Return _apellido_materno
        End Get
        Set(ByVal value As String)
            _apellido_materno = value
        End Set
    End Property

    ''' <summary>
    ''' Identity and licence numbers are Strings, so leading zeros and letters are kept exactly as
    ''' given.
    ''' </summary>
    Private _numero_identidad As String

    Property Numero_identidad() As String
        Get
            Return _numero_identidad
        End Get
        Set(ByVal value As String)
            _numero_identidad = value
        End Set
    End Property

    Private _numero_licencia As String

    Property Numero_licencia() As String
        Get
            Return _numero_licencia
        End Get
        Set(ByVal value As String)
            _numero_licencia = value
        End Set
    End Property

    Private _codigo_estado As String

    Public Property Codigo_estado() As String
        Get
            Return _codigo_estado
        End Get
        Set(ByVal value As String)
            _codigo_estado = value
        End Set
    End Property

    ''' <summary>
    ''' Int32 is the same type as Integer, so an unset audit id reads as 0.
    ''' </summary>
    Private _idauditoria As Int32

    Public Property Idauditoria() As Int32
        Get
            Return _idauditoria
        End Get
        Set(ByVal value As Int32)
            _idauditoria = value
        End Set
    End Property


End Class
