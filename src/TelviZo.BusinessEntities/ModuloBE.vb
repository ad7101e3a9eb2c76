' Describes a program within a module, together with the list of access types allowed on it. It
' also offers a shared check that an access value is a named member of Definiciones.eTipoAcceso.
Imports TelviZo.Helper

Public Class ModuloBE

    Private _IDPrograma As Integer
    Public Property IDPrograma() As Integer
        Get
            Return _IDPrograma
        End Get
        Set(ByVal Value As Integer)
            _IDPrograma = Value
        End Set
    End Property

    Private _Codigo As Integer
    Public Property Codigo() As Integer
        Get
            Return _Codigo
        End Get
        Set(ByVal Value As Integer)
            _Codigo = Value
        End Set
    End Property

    Private _IDModulo As General.eModulo
    Public Property IDModulo() As General.eModulo
        Get
            Return _IDModulo
        End Get
        Set(ByVal Value As General.eModulo)
            _IDModulo = Value
        End Set
    End Property

    Private _Programa As String
    Public Property Programa() As String
        Get
            Return _Programa
        End Get
        Set(ByVal Value As String)
            _Programa = Value
        End Set
    End Property

    ''' <summary>
    ''' Nothing until assigned; it may hold the same access type twice.
    ''' </summary>
    Private _Accesos As List(Of Definiciones.eTipoAcceso)
    Public Property Accesos() As List(Of Definiciones.eTipoAcceso)
        Get
            Return _Accesos
        End Get
        Set(ByVal Value As List(Of Definiciones.eTipoAcceso))
            _Accesos = Value
        End Set
    End Property

    ''' <summary>
    ''' Enum.IsDefined returns True only when the value equals one of the enum's declared constants.
    ''' A value cast from an unnamed integer, or a bitwise combination of members, gives False.
    ''' Because the method is Shared, it does not read any instance's Accesos.
    ''' </summary>
    Public Shared Function IsAccesible(ByVal Acceso As Definiciones.eTipoAcceso) As Boolean
        Return [Enum].IsDefined(GetType(Definiciones.eTipoAcceso), Acceso)
    End Function
End Class
