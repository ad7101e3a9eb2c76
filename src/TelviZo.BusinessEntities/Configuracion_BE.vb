''' <summary>
''' Entity holding a table id, an item id, a value string, an abbreviation string and a state typed
''' Object, so the state accepts any value, including Nothing. It declares its own TipoConsulta
''' defaulting to "01" rather than inheriting BaseBe. It therefore matches that base class's default
''' without sharing its type. None of the properties validates its input, so callers decide which
''' combinations are meaningful.
''' </summary>
Public Class Configuracion_BE

    Private _IdTabla As Integer
    Public Property IdTabla() As Integer
        Get
            Return _IdTabla
        End Get
        Set(ByVal Value As Integer)
            _IdTabla = Value
        End Set
    End Property

    Private _IdItem As Integer
    Public Property IdItem() As Integer
        Get
            Return _IdItem
        End Get
        Set(ByVal Value As Integer)
            _IdItem = Value
        End Set
    End Property

    Private _vcValor As String
    Public Property vcValor() As String
        Get
            Return _vcValor
        End Get
        Set(ByVal Value As String)
            _vcValor = Value
        End Set
    End Property

    Private _vcAbreviatura As String
    Public Property vcAbreviatura() As String
        Get
            Return _vcAbreviatura
        End Get
        Set(ByVal Value As String)
            _vcAbreviatura = Value
        End Set
    End Property

    Private _bEstado As Object
    Public Property bEstado() As Object
        Get
            Return _bEstado
        End Get
        Set(ByVal Value As Object)
            _bEstado = Value
        End Set
    End Property

    Private _TipoConsulta As String = "01"
    Public Property TipoConsulta() As String
        Get
            Return _TipoConsulta
        End Get
        Set(ByVal Value As String)
            _TipoConsulta = Value
        End Set
    End Property

End Class
