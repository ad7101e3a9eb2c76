''' <summary>
''' Stores one header record and its lines in the nested DetelleBE class. Every property is a plain
''' get and set over a private field declared just above it, so any value is kept exactly as given,
''' including Nothing or a negative number. The object has no behavior of its own: callers fill it
''' and read it back.
''' </summary>
Public Class Despachos_BE
    Private _codigo_despacho As Integer
    Property Codigo_despacho() As Integer
        Get
            Return _codigo_despacho
        End Get
        Set(ByVal value As Integer)
            _codigo_despacho = value
        End Set
    End Property

    Private _detalles As List(Of DetelleBE)
    ''' <summary>
    ''' Detalles returns the assigned list itself, so changes made to it show through this object.
    ''' It starts as Nothing, so a list must be assigned before any lines are added.
    ''' </summary>
    Property Detalles() As List(Of DetelleBE)
        Get
            Return _detalles
        End Get
        Set(ByVal value As List(Of DetelleBE))
            _detalles = value
        End Set
    End Property

    Private _fecha As DateTime
    Property Fecha() As DateTime
        Get
            Return _fecha
        End Get
        Set(ByVal value As DateTime)
            _fecha = value
        End Set
    End Property

    Private _codigo_estado As String
    Property Codigo_estado() As String
        Get
            Return _codigo_estado
        End Get
        Set(ByVal value As String)
            _codigo_estado = value
        End Set
    End Property

    Private _glosa As String
    Property Glosa() As String
        Get
            Return _glosa
        End Get
        Set(ByVal value As String)
            _glosa = value
        End Set
    End Property

    Private _idempresa As Integer
    Property Idempresa() As Integer
        Get
            Return _idempresa
        End Get
        Set(ByVal value As Integer)
            _idempresa = value
        End Set
    End Property


    Private _idauditoria As Integer
    Property Idauditoria() As Integer
        Get
            Return _idauditoria
        End Get
        Set(ByVal value As Integer)
            _idauditoria = value
        End Set
    End Property

    ''' <summary>
    ''' DetelleBE is a line item, which outside code names as Despachos_BE.DetelleBE. It mixes
    ''' explicit backing fields with auto-implemented properties, and both kinds behave the same way
    ''' to callers.
    ''' </summary>
    Public Class DetelleBE

        Private _codigo_producto As String
        Property Codigo_producto() As String
            Get
                Return _codigo_producto
            End Get
            Set(ByVal value As String)
                _codigo_producto = value
            End Set
        End Property

        Private _producto As String
        Property Producto() As String
            Get
                Return _producto
            End Get
            Set(ByVal value As String)
                _producto = value
            End Set
        End Property

        Private _secuencia As Integer
        Property Secuencia() As Integer
            Get
                Return _secuencia
            End Get
            Set(ByVal value As Integer)
                _secuencia = value
            End Set
        End Property

        Private _tienda As String
        Property Tienda() As String
            Get
                Return _tienda
            End Get
            Set(ByVal value As String)
                _tienda = value
            End Set
        End Property

        ''' <summary>
        ''' Cantidad is Integer here, so only whole quantities are held, unlike the Decimal Cantidad
        ''' in Comodato_BE.detalleBE.
        ''' </summary>
        Private _cantidad As Integer
        Property Cantidad() As Integer
            Get
                Return _cantidad
            End Get
            Set(ByVal value As Integer)
                _cantidad = value
            End Set
        End Property

        ''' <summary>
        ''' The compiler creates hidden backing fields for these two auto-implemented properties.
        ''' This idempresa is stored separately from the header's Idempresa, and nothing here copies
        ''' one into the other.
        ''' </summary>
        Property idempresa As Integer
        Property glosa_detalle As String

    End Class

End Class
