''' <summary>
''' Holds a stock separation header for one warehouse and company, with its date, note, state, audit
''' id and responsible person, plus product quantities in Detalles. Properties pass values straight
''' through to their fields without checks. Detalles is Nothing until a caller assigns a list.
''' </summary>
Public Class Separaciones_BE
    Private _IDSEPARACION As Int32
    ''' <summary>
    ''' FECHA is a Date and stays at Date.MinValue if never assigned.
    ''' </summary>
    Private _FECHA As Date
    Private _GLOSA As String
    Private _IDALMACEN As Int32
    Private _IDEMPRESA As Int32
    Private _CODIGO_ESTADO As String
    Private _IDAUDITORIA As Int32
    Private _responsable As String
    ''' <summary>
    ''' The list passed to Detalles is stored by reference, so the header and the caller share one
    ''' list and an edit through either is seen by both.
    ''' </summary>
    Private _detalles As List(Of DetallesBE)
    Public Property Responsable() As String
        Get
            Return _responsable
        End Get
        Set(ByVal value As String)
            _responsable = value
        End Set
    End Property
    Public Property Detalles() As List(Of DetallesBE)
        Get
            Return _detalles
        End Get
        Set(ByVal value As List(Of DetallesBE))
            _detalles = value
        End Set
    End Property
    Public Property IDAUDITORIA() As Int32
        Get
            Return _IDAUDITORIA
        End Get
        Set(ByVal value As Int32)
            _IDAUDITORIA = value
        End Set
    End Property
    Public Property CODIGO_ESTADO() As String
        Get
            Return _CODIGO_ESTADO
        End Get
        Set(ByVal value As String)
            _CODIGO_ESTADO = value
        End Set
    End Property
    Public Property IDEMPRESA() As Int32
        Get
            Return _IDEMPRESA
        End Get
        Set(ByVal value As Int32)
            _IDEMPRESA = value
        End Set
    End Property
    Public Property IDALMACEN() As Int32
        Get
            Return _IDALMACEN
        End Get
        Set(ByVal value As Int32)
            _IDALMACEN = value
        End Set
    End Property
    Public Property GLOSA() As String
        Get
            Return _GLOSA
        End Get
        Set(ByVal value As String)
            _GLOSA = value
        End Set
    End Property
    Public Property FECHA() As Date
        Get
            Return _FECHA
        End Get
        Set(ByVal value As Date)
            _FECHA = value
        End Set
    End Property
    Public Property IDSEPARACION() As Int32
        Get
            Return _IDSEPARACION
        End Get
        Set(ByVal value As Int32)
            _IDSEPARACION = value
        End Set
    End Property
    ''' <summary>
    ''' One separated product quantity. Its IDSEPARACION is its own field and is not filled from the
    ''' header, so after the header's IDSEPARACION is set to 42, each line still reads 0 until it is
    ''' set too.
    ''' </summary>
    Public Class DetallesBE
        Private _IDSEPARACION As Int32
        Private _codigo_producto As String
        ''' <summary>
        ''' Cantidad is Decimal, unlike the Int32 CANTIDAD in SeparacionStock_BE, so a line of 2.5
        ''' units is held here exactly but cannot be held as 2.5 there.
        ''' </summary>
        Private _cantidad As Decimal
        Public Property Cantidad() As Decimal
            Get
                Return _cantidad
            End Get
            Set(ByVal value As Decimal)
                _cantidad = value
            End Set
        End Property
        Public Property Codigo_producto() As String
            Get
                Return _codigo_producto
            End Get
            Set(ByVal value As String)
                _codigo_producto = value
            End Set
        End Property
        Public Property IDSEPARACION() As Int32
            Get
                Return _IDSEPARACION
            End Get
            Set(ByVal value As Int32)
                _IDSEPARACION = value
            End Set
        End Property
    End Class
End Class
