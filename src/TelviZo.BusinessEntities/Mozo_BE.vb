''' <summary>
''' Holds a small record of a numeric code, a name, an identity document, a status text and a Clave
''' string. Each property is a plain get and set over its own private field, with no checks and no
''' links between members.
''' </summary>
Public Class Mozo_BE
    Private _Codigo_Mozo As Integer
    Public Property Codigo_Mozo() As Integer
        Get
            Return _Codigo_Mozo
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Mozo = Value
        End Set
    End Property
    Private _Mozo As String
    Public Property Mozo() As String
        Get
            Return _Mozo
        End Get
        Set(ByVal Value As String)
            _Mozo = Value
        End Set
    End Property
    Private _Documento_Identidad As String
    Public Property Documento_Identidad() As String
        Get
            Return _Documento_Identidad
        End Get
        Set(ByVal Value As String)
            _Documento_Identidad = Value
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
    ''' <summary>
    ''' Kept in memory as plain text and returned exactly as set. Nothing in this class hashes,
    ''' masks or compares it.
    ''' </summary>
    Private _Clave As String
    Public Property Clave() As String
        Get
            Return _Clave
        End Get
        Set(ByVal Value As String)
            _Clave = Value
        End Set
    End Property
End Class
