' Holds a group record: its id, name, observation text, a numeric state and an audit id, plus a
' detail list whose rows each carry just one user code. Properties only store and return values.
' Nothing checks that the user codes exist or are unique, so duplicates are kept as given.
Imports TelviZo.Helper

Public Class Erp_Grupo_BE

#Region "propiedades"

#Region "Principal"

    Private _IdGrupo As Integer
    Public Property IdGrupo() As Integer
        Get
            Return _IdGrupo
        End Get
        Set(ByVal Value As Integer)
            _IdGrupo = Value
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

    Private _IdEstado As Integer
    Public Property IdEstado() As Integer
        Get
            Return _IdEstado
        End Get
        Set(ByVal Value As Integer)
            _IdEstado = Value
        End Set
    End Property

    Private _IdAuditoria As Integer
    Public Property IdAuditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal Value As Integer)
            _IdAuditoria = Value
        End Set
    End Property


#End Region

#Region "Detalle"

    ''' <summary>
    ''' Starts as Nothing, so assign a list before appending members. The DetalleBE below is nested
    ''' in this class, so it is a different type from the DetalleBE classes nested in the other
    ''' entities, even though the name repeats.
    ''' </summary>
    Private _Detalles As List(Of DetalleBE)
    Public Property Detalles() As List(Of DetalleBE)
        Get
            Return _Detalles
        End Get
        Set(ByVal Value As List(Of DetalleBE))
            _Detalles = Value
        End Set
    End Property

#End Region
#End Region

#Region "Clases Internas"

#Region "Detalle"

    Public Class DetalleBE
        Private _Codigo_Usuario As String
        Public Property Codigo_Usuario() As String
            Get
                Return _Codigo_Usuario
            End Get
            Set(ByVal Value As String)
                _Codigo_Usuario = Value
            End Set
        End Property
    End Class

#End Region

#End Region

End Class
