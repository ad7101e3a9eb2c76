''' <summary>
''' Holds a user's code, key, name, position, state, email, phone text and audit id. Unlike
''' UsuarioBE, it has no company or group lists and no choice flags. Every property only stores what
''' it is given.
''' </summary>
Public Class Usuario_BE

    ''' <summary>
    ''' Backed by _telefonos at the end of the class. All numbers go into one string, so choosing
    ''' and parsing any separator format is up to the caller.
    ''' </summary>
    Public Property Telefonos As String
        Get
            Return _telefonos
        End Get
        Set(value As String)
            _telefonos = value
        End Set
    End Property

    Private _Codigo_Usuario As String
    Public Property Codigo_Usuario() As String
        Get
            Return _Codigo_Usuario
        End Get
        Set(ByVal Value As String)
            _Codigo_Usuario = Value
        End Set
    End Property

    Private _Clave As String
    Public Property Clave() As String
        Get
            Return _Clave
        End Get
        Set(ByVal Value As String)
            _Clave = Value
        End Set
    End Property

    Private _Nombre As String
    Public Property Nombre() As String
        Get
            Return _Nombre
        End Get
        Set(ByVal Value As String)
            _Nombre = Value
        End Set
    End Property

    Private _Cargo As String
    Public Property Cargo() As String
        Get
            Return _Cargo
        End Get
        Set(ByVal Value As String)
            _Cargo = Value
        End Set
    End Property

    Private _Codigo_Estado As String
    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal Value As String)
            _Codigo_Estado = Value
        End Set
    End Property

    Private _Email As String
    Public Property Email() As String
        Get
            Return _Email
        End Get
        Set(ByVal Value As String)
            _Email = Value
        End Set
    End Property

    ''' <summary>
    ''' Integer audit id that is 0 until set, matching the IdAuditoria field on the Erp_*_BE
    ''' entities.
    ''' </summary>
    Private _IdAuditoria As Integer
    Public Property IdAuditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal Value As Integer)
            _IdAuditoria = Value
        End Set
    End Property

    Private _telefonos As String

End Class
