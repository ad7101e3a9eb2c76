''' <summary>
''' Holds a person record: numeric codes, name and short name, identity and contact text, birth and
''' entry dates, role flags, a chief code and transfer markers. Every property wraps one private
''' field; getters return it and setters store the value unchanged. There is no validation, no
''' computed member and no call order, so members can be filled in any sequence. Unset Integers read
''' 0, Dates read Date.MinValue and Strings read Nothing.
''' </summary>
Public Class Vendedor_BE
    Private _Codigo_Vendedor As Integer
    Public Property Codigo_Vendedor() As Integer
        Get
            Return _Codigo_Vendedor
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Vendedor = Value
        End Set
    End Property
    Private _Vendedor As String
    Public Property Vendedor() As String
        Get
            Return _Vendedor
        End Get
        Set(ByVal Value As String)
            _Vendedor = Value
        End Set
    End Property
    ''' <summary>
    ''' Short name stored apart from Vendedor. It is never derived from it, so the two can disagree.
    ''' </summary>
    Private _Abreviado As String
    Public Property Abreviado() As String
        Get
            Return _Abreviado
        End Get
        Set(ByVal Value As String)
            _Abreviado = Value
        End Set
    End Property
    ''' <summary>
    ''' Integer link code held as a bare value. No object reference is kept, and 0 is the unset
    ''' default.
    ''' </summary>
    Private _Codigo_Personal As Integer
    Public Property Codigo_Personal() As Integer
        Get
            Return _Codigo_Personal
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Personal = Value
        End Set
    End Property
    ''' <summary>
    ''' A String status with no fixed set of values. Comparisons elsewhere depend on the exact text
    ''' written here.
    ''' </summary>
    Private _Codigo_Estado As String
    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal Value As String)
            _Codigo_Estado = Value
        End Set
    End Property
    Private _Codigo_Cargo_Vendedor As Integer
    Public Property Codigo_Cargo_Vendedor() As Integer
        Get
            Return _Codigo_Cargo_Vendedor
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Cargo_Vendedor = Value
        End Set
    End Property
    ''' <summary>
    ''' Text, so any length and characters are accepted as given.
    ''' </summary>
    Private _Documento_Identidad As String
    Public Property Documento_Identidad() As String
        Get
            Return _Documento_Identidad
        End Get
        Set(ByVal Value As String)
            _Documento_Identidad = Value
        End Set
    End Property
    Private _Direccion As String
    Public Property Direccion() As String
        Get
            Return _Direccion
        End Get
        Set(ByVal Value As String)
            _Direccion = Value
        End Set
    End Property
    Private _Telefono As String
    Public Property Telefono() As String
        Get
            Return _Telefono
        End Get
        Set(ByVal Value As String)
            _Telefono = Value
        End Set
    End Property
    ''' <summary>
    ''' Fecha_Nacimiento and Fecha_Ingreso are non-nullable. Each reads Date.MinValue when unset,
    ''' and nothing checks that one comes before the other.
    ''' </summary>
    Private _Fecha_Nacimiento As Date
    Public Property Fecha_Nacimiento() As Date
        Get
            Return _Fecha_Nacimiento
        End Get
        Set(ByVal Value As Date)
            _Fecha_Nacimiento = Value
        End Set
    End Property
    Private _Fecha_Ingreso As Date
    Public Property Fecha_Ingreso() As Date
        Get
            Return _Fecha_Ingreso
        End Get
        Set(ByVal Value As Date)
            _Fecha_Ingreso = Value
        End Set
    End Property
    Private _Sexo As String
    Public Property Sexo() As String
        Get
            Return _Sexo
        End Get
        Set(ByVal Value As String)
            _Sexo = Value
        End Set
    End Property
    ''' <summary>
    ''' String markers rather than Booleans. Cobradores, Vendedores, Comisiones, Repartidor and
    ''' Supervisor are each set on their own, so any mix is possible.
    ''' </summary>
    Private _Flag_Cobradores As String
    Public Property Flag_Cobradores() As String
        Get
            Return _Flag_Cobradores
        End Get
        Set(ByVal Value As String)
            _Flag_Cobradores = Value
        End Set
    End Property
    Private _Flag_Vendedores As String
    Public Property Flag_Vendedores() As String
        Get
            Return _Flag_Vendedores
        End Get
        Set(ByVal Value As String)
            _Flag_Vendedores = Value
        End Set
    End Property
    Private _Flag_Comisiones As String
    Public Property Flag_Comisiones() As String
        Get
            Return _Flag_Comisiones
        End Get
        Set(ByVal Value As String)
            _Flag_Comisiones = Value
        End Set
    End Property
    Private _Codigo_Ubigeo As Integer
    Public Property Codigo_Ubigeo() As Integer
        Get
            Return _Codigo_Ubigeo
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Ubigeo = Value
        End Set
    End Property
    Private _Flag_Repartidor As String
    Public Property Flag_Repartidor() As String
        Get
            Return _Flag_Repartidor
        End Get
        Set(ByVal Value As String)
            _Flag_Repartidor = Value
        End Set
    End Property
    ''' <summary>
    ''' Not checked against Codigo_Vendedor, so a record may point to itself. 0 means unset and
    ''' cannot be told apart from a real code 0.
    ''' </summary>
    Private _Codigo_Jefe As Integer
    Public Property Codigo_Jefe() As Integer
        Get
            Return _Codigo_Jefe
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Jefe = Value
        End Set
    End Property
    Private _Flag_Supervisor As String
    Public Property Flag_Supervisor() As String
        Get
            Return _Flag_Supervisor
        End Get
        Set(ByVal Value As String)
            _Flag_Supervisor = Value
        End Set
    End Property
    ''' <summary>
    ''' Destination and origin codes with no relation enforced between them or to Codigo_Vendedor.
    ''' </summary>
    Private _Codigo_Vendedor_Destino As Integer
    Public Property Codigo_Vendedor_Destino() As Integer
        Get
            Return _Codigo_Vendedor_Destino
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Vendedor_Destino = Value
        End Set
    End Property
    Private _Codigo_Vendedor_Origen As Integer
    Public Property Codigo_Vendedor_Origen() As Integer
        Get
            Return _Codigo_Vendedor_Origen
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Vendedor_Origen = Value
        End Set
    End Property
    ''' <summary>
    ''' Integer defaulting to 0. It is independent of Flag_Enviado, which stays Nothing until set.
    ''' </summary>
    Private _Codigo_Punto_Emision_Origen As Integer
    Public Property Codigo_Punto_Emision_Origen() As Integer
        Get
            Return _Codigo_Punto_Emision_Origen
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Punto_Emision_Origen = Value
        End Set
    End Property
    Private _Flag_Enviado As String
    Public Property Flag_Enviado() As String
        Get
            Return _Flag_Enviado
        End Get
        Set(ByVal Value As String)
            _Flag_Enviado = Value
        End Set
    End Property
End Class
