''' <summary>
''' Holds a person record: codes, name, identity, contact, dates, role flags and transfer markers.
''' It has the same 23 properties, with the same names and types, as Vendedor_BE, plus Idpersona and
''' four public fields. The two classes share no base type, so moving data between them means
''' copying member by member. Each property only reads or writes its private field; nothing
''' validates values or keeps related codes consistent. Unset Integer members read 0, Date members
''' Date.MinValue, and String members Nothing.
''' </summary>
Public Class ClienteVendedor_BE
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
    Private _Abreviado As String
    Public Property Abreviado() As String
        Get
            Return _Abreviado
        End Get
        Set(ByVal Value As String)
            _Abreviado = Value
        End Set
    End Property
    Private _Codigo_Personal As Integer
    Public Property Codigo_Personal() As Integer
        Get
            Return _Codigo_Personal
        End Get
        Set(ByVal Value As Integer)
            _Codigo_Personal = Value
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
    ''' Held as text, so leading zeros and letters are kept. No format check is made.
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
    ''' Non-nullable Date. An unknown birth date reads as Date.MinValue, so an age computed from it
    ''' without a check comes out far too large.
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
    ''' <summary>
    ''' Any text is accepted. The allowed values are not fixed here.
    ''' </summary>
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
    ''' The Flag_ members are Strings, not Booleans. Each is set independently, so one record can
    ''' carry any combination of them, and a Nothing flag matches no marker text.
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
    ''' Plain Integer with no check against Codigo_Vendedor. A record can name itself as its own
    ''' chief, and 0 is the unset default.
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
    ''' Destination and origin codes are unrelated Integers. Setting one leaves the other at 0.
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
    ''' <summary>
    ''' Only this member differs from Vendedor_BE's property set. It is an ordinary property over a
    ''' lower-case backing field.
    ''' </summary>
    Private _idpersona As Integer
    Public Property Idpersona() As Integer
        Get
            Return _idpersona
        End Get
        Set(ByVal Value As Integer)
            _idpersona = Value
        End Set
    End Property
    ''' <summary>
    ''' These four are public fields, not properties. Reflection or data binding that lists only
    ''' properties, such as PropertyDescriptor-based binding, does not see them. Turning them into
    ''' properties later changes the member kind for already compiled callers.
    ''' </summary>
    Public flag_mayorista As String
    ''' <summary>
    ''' idzona, idarea and idmodulo are Strings, while the other codes in this class are Integers.
    ''' Their values pass through as text with no numeric conversion.
    ''' </summary>
    Public idzona As String
    Public idarea As String
    Public idmodulo As String
End Class
