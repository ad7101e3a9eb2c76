''' <summary>
''' Holds a user: login code, key, name, position, state, email, two choice flags, and lists of
''' company ids and group ids. The lists start as Nothing and are neither created nor deduplicated
''' here. The string flags accept any text.
''' </summary>
Public Class UsuarioBE

    ''' <summary>
    ''' Entrega si el usuario es de tipo frenaquiciador o no.
    ''' </summary>
    ''' <remarks>Para saber si el sistema carga las opciones para el frenaquiciador.</remarks>
    Public Property Flag_Elige_Franquiciador As String

    ''' <summary>
    ''' Backed by _empresas, which is declared at the end of the class. The setter keeps the
    ''' caller's list instance rather than a copy.
    ''' </summary>
    Public Property Empresas() As List(Of Integer)
        Get
            Return _empresas
        End Get
        Set(ByVal Value As List(Of Integer))
            _empresas = Value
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

    ''' <summary>
    ''' Integer group ids. Their type matches Erp_Grupo_BE.IdGrupo and GrupoBE.IDGrupo, but the
    ''' class does not check that they exist.
    ''' </summary>
    Private _Grupos As List(Of Integer)
    Public Property Grupos() As List(Of Integer)
        Get
            Return _Grupos
        End Get
        Set(ByVal Value As List(Of Integer))
            _Grupos = Value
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
    ''' String flag like Flag_Elige_Franquiciador, so an unset value is Nothing rather than a false
    ''' value.
    ''' </summary>
    Private _Flag_Elige_Proyecto As String
    Public Property Flag_Elige_Proyecto() As String
        Get
            Return _Flag_Elige_Proyecto
        End Get
        Set(ByVal Value As String)
            _Flag_Elige_Proyecto = Value
        End Set
    End Property

    Private _empresas As List(Of Integer)

End Class
