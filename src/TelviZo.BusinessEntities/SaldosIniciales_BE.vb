''' <summary>
''' Holds an opening stock balance for one product and warehouse code in a given year, with a
''' quantity and cost and price amounts in two currency columns. The properties store and return
''' values unchanged, so no rounding, conversion or sign check happens here.
''' </summary>
Public Class SaldosIniciales_BE

    Private _Codigo_Almacen As String
    Private _Anio As Int32
    Private _Codigo_Producto As String
    ''' <summary>
    ''' Anio and Fecha_Inicial are independent, so an Anio of one year with a Fecha_Inicial in
    ''' another year is accepted as is.
    ''' </summary>
    Private _Fecha_Inicial As DateTime
    Private _Cantidad As Decimal
    ''' <summary>
    ''' The _MN and _ME amounts are four separate Decimals, and nothing converts one currency column
    ''' into the other. Each must be supplied explicitly or it stays 0.
    ''' </summary>
    Private _Costo_MN As Decimal
    Private _Precio_MN As Decimal
    Private _Costo_ME As Decimal
    Private _Precio_ME As Decimal
    Private _Codigo_Estado As String
    ''' <summary>
    ''' Codigo_Estado and Flag_Automatico accept any string, and if never assigned they are Nothing.
    ''' </summary>
    Private _Flag_Automatico As String
    ''' <summary>
    ''' _idalmacen and _idempresa have no property in this class, so code outside it cannot set or
    ''' read them.
    ''' </summary>
    Private _idalmacen As Int32
    Private _idempresa As Int32

    Public Property Codigo_Almacen() As String
        Get
            Return _Codigo_Almacen
        End Get
        Set(ByVal value As String)
            _Codigo_Almacen = value
        End Set
    End Property
    Public Property Anio() As Int32
        Get
            Return _Anio
        End Get
        Set(ByVal value As Int32)
            _Anio = value
        End Set
    End Property
    Public Property Codigo_Producto() As String
        Get
            Return _Codigo_Producto
        End Get
        Set(ByVal value As String)
            _Codigo_Producto = value
        End Set
    End Property
    Public Property Fecha_Inicial() As DateTime
        Get
            Return _Fecha_Inicial
        End Get
        Set(ByVal value As DateTime)
            _Fecha_Inicial = value
        End Set
    End Property
    Public Property Cantidad() As Decimal
        Get
            Return _Cantidad
        End Get
        Set(ByVal value As Decimal)
            _Cantidad = value
        End Set
    End Property
    Public Property Costo_MN() As Decimal
        Get
            Return _Costo_MN
        End Get
        Set(ByVal value As Decimal)
            _Costo_MN = value
        End Set
    End Property
    Public Property Precio_MN() As Decimal
        Get
            Return _Precio_MN
        End Get
        Set(ByVal value As Decimal)
            _Precio_MN = value
        End Set
    End Property
    Public Property Costo_ME() As Decimal
        Get
            Return _Costo_ME
        End Get
        Set(ByVal value As Decimal)
            _Costo_ME = value
        End Set
    End Property
    Public Property Precio_ME() As Decimal
        Get
            Return _Precio_ME
        End Get
        Set(ByVal value As Decimal)
            _Precio_ME = value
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
    Public Property Flag_Automatico() As String
        Get
            Return _Flag_Automatico
        End Get
        Set(ByVal value As String)
            _Flag_Automatico = value
        End Set
    End Property

End Class
