' Holds one warehouse record as a set of independent properties, each backed by a private field
' that its Get returns and its Set overwrites with no checks or side effects. Data enters only
' through the setters and leaves only through the getters. No property reads another, so they can
' be assigned in any order and partial records are allowed. String members stay Nothing until
' assigned, and instances share no state.
Imports TelviZo.Helper

''' <summary>
''' Warehouse record. All Flag_ members are Strings, so any text is accepted and every caller must
''' compare the same values. Nothing here sets a default.
''' </summary>
Public Class Almacen_POS_BE

#Region "Propiedades"

    ''' <summary>
    ''' The setter stores the exact string it receives, including an empty string or Nothing, with
    ''' no trimming or case change, so any code lookup that uses it must match it byte for byte.
    ''' </summary>
    Private _Codigo_Almacen As String
    Public Property Codigo_Almacen() As String
        Get
            Return _Codigo_Almacen
        End Get
        Set(ByVal Value As String)
            _Codigo_Almacen = Value
        End Set
    End Property

    ''' <summary>
    ''' Stays Nothing until set. No length limit is enforced here, and no uniqueness is enforced
    ''' against other instances.
    ''' </summary>
    Private _Almacen As String
    Public Property Almacen() As String
        Get
            Return _Almacen
        End Get
        Set(ByVal Value As String)
            _Almacen = Value
        End Set
    End Property

    ''' <summary>
    ''' Not derived from Almacen. If Almacen changes, this value keeps its old text until a caller
    ''' sets it too.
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
    ''' Num_Ingreso and Num_Salida are plain Integers that start at 0. This class has no increment
    ''' logic, so any sequencing is up to callers.
    ''' </summary>
    Private _Num_Ingreso As Integer
    ''' <summary>
    ''' The setter accepts negatives as well. A caller that adds past Integer.MaxValue gets an
    ''' OverflowException under Visual Basic's default integer overflow checking, for example
    ''' MaxValue plus 1.
    ''' </summary>
    Public Property Num_Ingreso() As Integer
        Get
            Return _Num_Ingreso
        End Get
        Set(ByVal Value As Integer)
            _Num_Ingreso = Value
        End Set
    End Property

    Private _Num_Salida As Integer
    ''' <summary>
    ''' Independent of Num_Ingreso. Changing one never touches the other.
    ''' </summary>
    Public Property Num_Salida() As Integer
        Get
            Return _Num_Salida
        End Get
        Set(ByVal Value As Integer)
            _Num_Salida = Value
        End Set
    End Property

    Private _Codigo_Estado As String
    ''' <summary>
    ''' Another free string with no list of accepted states in this class, so an unrecognised value
    ''' passes through unchanged.
    ''' </summary>
    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(ByVal Value As String)
            _Codigo_Estado = Value
        End Set
    End Property

    Private _Direccion As String
    ''' <summary>
    ''' Stored as given, with no length limit or formatting applied here.
    ''' </summary>
    Public Property Direccion() As String
        Get
            Return _Direccion
        End Get
        Set(ByVal Value As String)
            _Direccion = Value
        End Set
    End Property

    Private _Flag_Pos As String
    ''' <summary>
    ''' Nothing links this flag to Codigo_Almacen_Sucursal or to the other flags, so any combination
    ''' of values can be stored.
    ''' </summary>
    Public Property Flag_Pos() As String
        Get
            Return _Flag_Pos
        End Get
        Set(ByVal Value As String)
            _Flag_Pos = Value
        End Set
    End Property

    ''' <summary>
    ''' A separate string. Nothing checks it against an existing warehouse code.
    ''' </summary>
    Private _Codigo_Almacen_Sucursal As String
    Public Property Codigo_Almacen_Sucursal() As String
        Get
            Return _Codigo_Almacen_Sucursal
        End Get
        Set(ByVal Value As String)
            _Codigo_Almacen_Sucursal = Value
        End Set
    End Property

    ''' <summary>
    ''' Flag_Bloqueo and the other flags only carry values. This class enforces none of them.
    ''' </summary>
    Private _Flag_Bloqueo As String
    Public Property Flag_Bloqueo() As String
        Get
            Return _Flag_Bloqueo
        End Get
        Set(ByVal Value As String)
            _Flag_Bloqueo = Value
        End Set
    End Property

    Private _Flag_Cero As String
    ''' <summary>
    ''' Read literally. A value of "0" and an empty string are different values to any caller
    ''' comparing them.
    ''' </summary>
    Public Property Flag_Cero() As String
        Get
            Return _Flag_Cero
        End Get
        Set(ByVal Value As String)
            _Flag_Cero = Value
        End Set
    End Property

    Private _Flag_NoReportes As String
    Public Property Flag_NoReportes() As String
        Get
            Return _Flag_NoReportes
        End Get
        Set(ByVal Value As String)
            _Flag_NoReportes = Value
        End Set
    End Property

    Private _Flag_Remoto As String
    Public Property Flag_Remoto() As String
        Get
            Return _Flag_Remoto
        End Get
        Set(ByVal Value As String)
            _Flag_Remoto = Value
        End Set
    End Property

    Private _Flag_Ajuste As String
    Public Property Flag_Ajuste() As String
        Get
            Return _Flag_Ajuste
        End Get
        Set(ByVal Value As String)
            _Flag_Ajuste = Value
        End Set
    End Property

    Private _Flag_Surtido As String
    ''' <summary>
    ''' Like the other flags, it keeps Nothing until assigned, so callers comparing it must allow
    ''' for Nothing.
    ''' </summary>
    Public Property Flag_Surtido() As String
        Get
            Return _Flag_Surtido
        End Get
        Set(ByVal Value As String)
            _Flag_Surtido = Value
        End Set
    End Property

    Private _Flag_NoStock As String
    ''' <summary>
    ''' The last member. Adding a property here needs only a new backing field and a Get/Set pair,
    ''' because no constructor or copy logic lists the members.
    ''' </summary>
    Public Property Flag_NoStock() As String
        Get
            Return _Flag_NoStock
        End Get
        Set(ByVal Value As String)
            _Flag_NoStock = Value
        End Set
    End Property


#End Region

End Class
