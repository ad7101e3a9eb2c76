''' <summary>
''' Holds a stock transformation: a header with emission date, warehouse, exchange rate, approval
''' flag, state, note and audit id, and a Detalles list. Each row is marked by Entrada_salida and
''' carries quantities, prices, costs, dates, kardex ids and an order id. No value is derived, so
''' totals, discounts and currency amounts are stored exactly as the caller sets them. Detalles is
''' Nothing on a new instance, and its setter keeps the caller's list reference.
''' </summary>
Public Class TransformacionesBE

    Private _idtransformacion As Int32
    Private _fecha_emision As Date
    Private _obs As String
    Private _idauditoria As Int32
    Private _codigo_estado As String
    Private _idalmacen As Int32
    ''' <summary>
    ''' Tipo_cambio is only stored; no amount in the header or lines is multiplied by it here.
    ''' </summary>
    Private _tipo_cambio As Decimal
    ''' <summary>
    ''' Flag_aprobacion and Codigo_estado are independent strings, so approval and state can
    ''' disagree unless callers keep them aligned.
    ''' </summary>
    Private _flag_aprobacion As String
    Private _detalles As List(Of DetalleBE)


    Public Property Flag_aprobacion() As String
        Get
            Return _flag_aprobacion
        End Get
        Set(ByVal value As String)
            _flag_aprobacion = value
        End Set
    End Property
    Public Property Tipo_cambio() As Decimal
        Get
            Return _tipo_cambio
        End Get
        Set(ByVal value As Decimal)
            _tipo_cambio = value
        End Set
    End Property
    Public Property Codigo_estado() As String
        Get
            Return _codigo_estado
        End Get
        Set(ByVal value As String)
            _codigo_estado = value
        End Set
    End Property
    Public Property Detalles() As List(Of DetalleBE)
        Get
            Return _detalles
        End Get
        Set(ByVal value As List(Of DetalleBE))
            _detalles = value
        End Set
    End Property
    Public Property Fecha_emision() As Date
        Get
            Return _fecha_emision
        End Get
        Set(ByVal value As Date)
            _fecha_emision = value
        End Set
    End Property
    Public Property Idalmacen() As Int32
        Get
            Return _idalmacen
        End Get
        Set(ByVal value As Int32)
            _idalmacen = value
        End Set
    End Property
    Public Property Idauditoria() As Int32
        Get
            Return _idauditoria
        End Get
        Set(ByVal value As Int32)
            _idauditoria = value
        End Set
    End Property
    Public Property Idtransformacion() As Int32
        Get
            Return _idtransformacion
        End Get
        Set(ByVal value As Int32)
            _idtransformacion = value
        End Set
    End Property
    Public Property Obs() As String
        Get
            Return _obs
        End Get
        Set(ByVal value As String)
            _obs = value
        End Set
    End Property

    ''' <summary>
    ''' One line of the transformation. Its direction is carried only by the Entrada_salida string,
    ''' which is not checked against any set of values.
    ''' </summary>
    Public Class DetalleBE
        Private _codigo_producto As String
        Private _entrada_salida As String
        Private _secuencia As Int32
        Private _cantidad As Decimal
        ''' <summary>
        ''' Precio_unitario, Porc_descuento and Importe_total are not tied together. Setting
        ''' Cantidad to 10 and Precio_unitario to 5 on a new line leaves Importe_total at 0 until
        ''' the caller assigns it.
        ''' </summary>
        Private _precio_unitario As Decimal
        Private _porc_descuento As Decimal
        Private _importe_total As Decimal
        ''' <summary>
        ''' A line has both Fecha_entrada and Fecha_salida, and both Idkardex_entrada and
        ''' Idkardex_salida. Nothing fills one of a pair from the other, and any member never
        ''' assigned stays at Date.MinValue or 0.
        ''' </summary>
        Private _fecha_entrada As Date
        Private _fecha_salida As Date
        ''' <summary>
        ''' Costo_unitario is held apart from Precio_unitario, so one line can carry a cost and a
        ''' price that differ.
        ''' </summary>
        Private _costo_unitario As Decimal
        Private _idkardex_entrada As Int32
        Private _idkardex_salida As Int32
        Private _idorden As Int32
        ''' <summary>
        ''' Flag_servicio accepts any string, and it is Nothing if never assigned.
        ''' </summary>
        Private _flag_servicio As String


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
        Public Property Costo_unitario() As Decimal
            Get
                Return _costo_unitario
            End Get
            Set(ByVal value As Decimal)
                _costo_unitario = value
            End Set
        End Property
        Public Property Entrada_salida() As String
            Get
                Return _entrada_salida
            End Get
            Set(ByVal value As String)
                _entrada_salida = value
            End Set
        End Property
        Public Property Fecha_entrada() As Date
            Get
                Return _fecha_entrada
            End Get
            Set(ByVal value As Date)
                _fecha_entrada = value
            End Set
        End Property
        Public Property Fecha_salida() As Date
            Get
                Return _fecha_salida
            End Get
            Set(ByVal value As Date)
                _fecha_salida = value
            End Set
        End Property
        Public Property Flag_servicio() As String
            Get
                Return _flag_servicio
            End Get
            Set(ByVal value As String)
                _flag_servicio = value
            End Set
        End Property
        Public Property Idkardex_entrada() As Int32
            Get
                Return _idkardex_entrada
            End Get
            Set(ByVal value As Int32)
                _idkardex_entrada = value
            End Set
        End Property
        Public Property Idkardex_salida() As Int32
            Get
                Return _idkardex_salida
            End Get
            Set(ByVal value As Int32)
                _idkardex_salida = value
            End Set
        End Property
        Public Property Idorden() As Int32
            Get
                Return _idorden
            End Get
            Set(ByVal value As Int32)
                _idorden = value
            End Set
        End Property
        Public Property Importe_total() As Decimal
            Get
                Return _importe_total
            End Get
            Set(ByVal value As Decimal)
                _importe_total = value
            End Set
        End Property
        Public Property Porc_descuento() As Decimal
            Get
                Return _porc_descuento
            End Get
            Set(ByVal value As Decimal)
                _porc_descuento = value
            End Set
        End Property
        Public Property Precio_unitario() As Decimal
            Get
                Return _precio_unitario
            End Get
            Set(ByVal value As Decimal)
                _precio_unitario = value
            End Set
        End Property
        Public Property Secuencia() As Int32
            Get
                Return _secuencia
            End Get
            Set(ByVal value As Int32)
                _secuencia = value
            End Set
        End Property
    End Class

End Class
