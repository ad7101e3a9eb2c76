''' <summary>
''' Opening balance of one product in one warehouse. The fields are independent: nothing checks that
''' Fecha_Inicial falls in Anio. The MN and ME amounts are stored separately, with no conversion
''' between them.
''' </summary>
Public Class Saldos_Iniciales_BE

#Region "Propiedades"
    Private _Codigo_Almacen As String
    ''' <summary>
    ''' A bare string. Nothing here ties it to an Almacen_POS_BE instance or checks that such a
    ''' warehouse exists.
    ''' </summary>
    Public Property Codigo_Almacen() As String
        Get
            Return _Codigo_Almacen
        End Get
        Set(value As String)
            _Codigo_Almacen = value
        End Set
    End Property

    Private _Anio As Integer
    ''' <summary>
    ''' Defaults to 0 and accepts any Integer, including negatives or 0 itself, so a year of 0 is
    ''' indistinguishable from unset.
    ''' </summary>
    Public Property Anio() As Integer
        Get
            Return _Anio
        End Get
        Set(value As Integer)
            _Anio = value
        End Set
    End Property

    Private _Codigo_Producto As String
    ''' <summary>
    ''' Two instances may hold the same product, warehouse and year, because no uniqueness is
    ''' checked here.
    ''' </summary>
    Public Property Codigo_Producto() As String
        Get
            Return _Codigo_Producto
        End Get
        Set(value As String)
            _Codigo_Producto = value
        End Set
    End Property

    ''' <summary>
    ''' When unset this holds Date.MinValue, not Nothing.
    ''' </summary>
    Private _Fecha_Inicial As Date
    Public Property Fecha_Inicial() As Date
        Get
            Return _Fecha_Inicial
        End Get
        Set(value As Date)
            _Fecha_Inicial = value
        End Set
    End Property

    Private _Cantidad As Decimal
    ''' <summary>
    ''' Decimal keeps fractional quantities such as 2.5 exactly, with no binary rounding. It
    ''' defaults to 0 and may be set negative.
    ''' </summary>
    Public Property Cantidad() As Decimal
        Get
            Return _Cantidad
        End Get
        Set(value As Decimal)
            _Cantidad = value
        End Set
    End Property

    Private _Costo_MN As Decimal
    ''' <summary>
    ''' Setting the cost never changes the price. For example, Costo_MN 10 with Precio_MN 8 is
    ''' accepted, and no margin is computed.
    ''' </summary>
    Public Property Costo_MN() As Decimal
        Get
            Return _Costo_MN
        End Get
        Set(value As Decimal)
            _Costo_MN = value
        End Set
    End Property

    Private _Precio_MN As Decimal
    Public Property Precio_MN() As Decimal
        Get
            Return _Precio_MN
        End Get
        Set(value As Decimal)
            _Precio_MN = value
        End Set
    End Property

    Private _Costo_ME As Decimal
    ''' <summary>
    ''' Defaults to 0 like Costo_MN, so an amount left unset reads as zero, not as missing.
    ''' </summary>
    Public Property Costo_ME() As Decimal
        Get
            Return _Costo_ME
        End Get
        Set(value As Decimal)
            _Costo_ME = value
        End Set
    End Property

    Private _Precio_ME As Decimal
    Public Property Precio_ME() As Decimal
        Get
            Return _Precio_ME
        End Get
        Set(value As Decimal)
            _Precio_ME = value
        End Set
    End Property

    Private _Codigo_Estado As String
    ''' <summary>
    ''' A free string with no accepted list, defaulting to Nothing.
    ''' </summary>
    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(value As String)
            _Codigo_Estado = value
        End Set
    End Property

    ''' <summary>
    ''' A free string. Callers decide which values are accepted.
    ''' </summary>
    Private _Flag_Automatico As String
    Public Property Flag_Automatico() As String
        Get
            Return _Flag_Automatico
        End Get
        Set(value As String)
            _Flag_Automatico = value
        End Set
    End Property

#End Region


End Class
