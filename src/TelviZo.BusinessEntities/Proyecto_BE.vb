''' <summary>
''' Holds one project record: integer ids, including two that point at other projects, plus text for
''' location and the people involved, two Boolean states, a start date, a status code and a
''' cost-centre string. Each property only stores and returns its field. The class keeps no
''' reference to parent or master Proyecto_BE objects and holds no list of children. It does not
''' check that those ids exist, differ from IdProyecto or avoid cycles.
''' </summary>
Public Class Proyecto_BE

    Private _IdProyecto As Integer
    Private _Proyecto As String
    ''' <summary>
    ''' IdProyecto_Padre and IdProyecto_Maestro are non-nullable Integers that start at 0, so the
    ''' absence of a parent can only be expressed as some number. A parent id equal to the project's
    ''' own IdProyecto is stored without complaint.
    ''' </summary>
    Private _IdProyecto_Padre As Integer
    Private _IdProyecto_Maestro As Integer
    Private _Direccion As String
    Private _Mapa As String
    Private _Obs As String
    ''' <summary>
    ''' Vigente, Borrado and Codigo_Estado are independent of one another. Both Booleans start
    ''' False, and setting Borrado to True leaves Vigente unchanged.
    ''' </summary>
    Private _Vigente As Boolean
    Private _Borrado As Boolean
    ''' <summary>
    ''' The responsible and payment-schedule values are plain strings that this class never looks up
    ''' or matches to any other record.
    ''' </summary>
    Private _Responsable_Proyecto As String
    Private _Aprueba_Programacion_Pagos As String
    Private _Entrega_Programacion_Pagos As String
    Private _Recibe_Programacion_Pagos As String
    ''' <summary>
    ''' Fecha_Inicio is a non-nullable Date that starts at Date.MinValue, so an unset start date
    ''' reads as that minimum rather than Nothing. An unloaded instance therefore sorts before every
    ''' real date.
    ''' </summary>
    Private _Fecha_Inicio As Date
    Private _IdAuditoria As Integer
    Private _Codigo_Estado As String
    ''' <summary>
    ''' The value is held as text, keeping any leading zeros exactly as assigned.
    ''' </summary>
    Private _Centro_Costo As String

    Public Property IdProyecto() As Integer
        Get
            Return _IdProyecto
        End Get
        Set(ByVal value As Integer)
            _IdProyecto = value
        End Set
    End Property

    Public Property Proyecto() As String
        Get
            Return _Proyecto
        End Get
        Set(ByVal value As String)
            _Proyecto = value
        End Set
    End Property

    Public Property IdProyecto_Padre() As Integer
        Get
            Return _IdProyecto_Padre
        End Get
        Set(ByVal value As Integer)
            _IdProyecto_Padre = value
        End Set
    End Property

    Public Property IdProyecto_Maestro() As Integer
        Get
            Return _IdProyecto_Maestro
        End Get
        Set(ByVal value As Integer)
            _IdProyecto_Maestro = value
        End Set
    End Property

    Public Property Direccion() As String
        Get
            Return _Direccion
        End Get
        Set(ByVal value As String)
            _Direccion = value
        End Set
    End Property

    Public Property Mapa() As String
        Get
            Return _Mapa
        End Get
        Set(ByVal value As String)
            _Mapa = value
        End Set
    End Property

    Public Property Obs() As String
        Get
            Return _Obs
        End Get
        Set(ByVal value As String)
            _Obs = value
        End Set
    End Property

    Public Property Vigente() As Boolean
        Get
            Return _Vigente
        End Get
        Set(ByVal value As Boolean)
            _Vigente = value
        End Set
    End Property

    Public Property Borrado() As Boolean
        Get
            Return _Borrado
        End Get
        Set(ByVal value As Boolean)
            _Borrado = value
        End Set
    End Property

    Public Property Responsable_Proyecto() As String
        Get
            Return _Responsable_Proyecto
        End Get
        Set(ByVal value As String)
            _Responsable_Proyecto = value
        End Set
    End Property

    Public Property Aprueba_Programacion_Pagos() As String
        Get
            Return _Aprueba_Programacion_Pagos
        End Get
        Set(ByVal value As String)
            _Aprueba_Programacion_Pagos = value
        End Set
    End Property

    Public Property Entrega_Programacion_Pagos() As String
        Get
            Return _Entrega_Programacion_Pagos
        End Get
        Set(ByVal value As String)
            _Entrega_Programacion_Pagos = value
        End Set
    End Property

    Public Property Recibe_Programacion_Pagos() As String
        Get
            Return _Recibe_Programacion_Pagos
        End Get
        Set(ByVal value As String)
            _Recibe_Programacion_Pagos = value
        End Set
    End Property

    Public Property Fecha_Inicio() As Date
        Get
            Return _Fecha_Inicio
        End Get
        Set(ByVal value As Date)
            _Fecha_Inicio = value
        End Set
    End Property

    Public Property IdAuditoria() As Integer
        Get
            Return _IdAuditoria
        End Get
        Set(ByVal value As Integer)
            _IdAuditoria = value
        End Set
    End Property

    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal value As String)
            _Codigo_Estado = value
        End Set
    End Property

    Public Property Centro_Costo() As String
        Get
            Return _Centro_Costo
        End Get
        Set(ByVal value As String)
            _Centro_Costo = value
        End Set
    End Property

End Class
