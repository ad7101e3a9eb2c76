' Holds a group with its id, name, observation text, state and a flat list of user codes. Unlike
' Erp_Grupo_BE, it keeps the state as a String and the members as plain strings rather than detail
' objects.
Imports TelviZo.Helper

Public Class GrupoBE

#Region "Modulo"
    Private _IDGrupo As Integer
    Public Property IDGrupo() As Integer
        Get
            Return _IDGrupo
        End Get
        Set(ByVal Value As Integer)
            _IDGrupo = Value
        End Set
    End Property

    Private _Grupo As String
    Public Property Grupo() As String
        Get
            Return _Grupo
        End Get
        Set(ByVal Value As String)
            _Grupo = Value
        End Set
    End Property

    Private _Obs As String
    Public Property Obs() As String
        Get
            Return _Obs
        End Get
        Set(ByVal Value As String)
            _Obs = Value
        End Set
    End Property

    Private _IDEstado As String
    Public Property IDEstado() As String
        Get
            Return _IDEstado
        End Get
        Set(ByVal Value As String)
            _IDEstado = Value
        End Set
    End Property

    ''' <summary>
    ''' Nothing until assigned. The class neither creates nor deduplicates the list, so a repeated
    ''' user code stays repeated.
    ''' </summary>
    Private _Usuarios As List(Of String)
    Public Property Usuarios() As List(Of String)
        Get
            Return _Usuarios
        End Get
        Set(ByVal Value As List(Of String))
            _Usuarios = Value
        End Set
    End Property

#End Region

End Class
