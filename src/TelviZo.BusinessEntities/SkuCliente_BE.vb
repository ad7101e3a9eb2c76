''' <summary>
''' Pairs a product code with the code a client uses for it, keyed by Ruc_cliente and Idempresa. All
''' four values are stored as given, and this class enforces no uniqueness across pairs.
''' </summary>
Public Class SkuCliente_BE

    Private _codigo_producto As String
    Private _sku_cliente As String
    Private _ruc_cliente As String
    Private _idempresa As Int32

    Public Property Codigo_producto() As String
        Get
            Return _codigo_producto
        End Get
        Set(ByVal value As String)
            _codigo_producto = value
        End Set
    End Property
    Public Property Idempresa() As Int32
        Get
            Return _idempresa
        End Get
        Set(ByVal value As Int32)
            _idempresa = value
        End Set
    End Property
    Public Property Ruc_cliente() As String
        Get
            Return _ruc_cliente
        End Get
        Set(ByVal value As String)
            _ruc_cliente = value
        End Set
    End Property
    Public Property Sku_cliente() As String
        Get
            Return _sku_cliente
        End Get
        Set(ByVal value As String)
            _sku_cliente = value
        End Set
    End Property

End Class
