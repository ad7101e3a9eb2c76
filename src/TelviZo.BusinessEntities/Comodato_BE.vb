''' <summary>
''' Holds one record's header values plus its line items in the nested detalleBE class, as plain
''' storage with no logic or validation. Each property reads and writes its own private field, and
''' the value it returns is the one assigned. The fields are declared near the bottom of the class,
''' which VB permits regardless of order. Until set, values stay at their defaults: 0 for Integer,
''' Nothing for String and the list, and DateTime.MinValue for the dates.
''' </summary>
Public Class Comodato_BE
    Private _idcomodato As Integer
    ''' <summary>
    ''' Codigo_documento is a String while Numero_documento and Serie are Integer, so a code such as
    ''' "007" keeps its leading zeros here, but the same digits stored in either Integer property
    ''' read back as 7.
    ''' </summary>
    Property Codigo_documento() As String
        Get
            Return _codigo_documento
        End Get
        Set(value As String)
            _codigo_documento = value
        End Set
    End Property
    Property IdOrdenDistribucion() As Integer
        Get
            Return _idOrdenDistribucion
        End Get
        Set(value As Integer)
            _idOrdenDistribucion = value
        End Set
    End Property

    Property Idcomodato() As Integer
        Get
            Return _idcomodato
        End Get
        Set(ByVal value As Integer)
            _idcomodato = value
        End Set
    End Property
    Property Idtransaccion() As Integer
        Get
            Return _idtransaccion
        End Get
        Set(value As Integer)
            _idtransaccion = value
        End Set
    End Property
    Property Numero_documento() As Integer
        Get
            Return _numero_documento
        End Get
        Set(value As Integer)
            _numero_documento = value
        End Set
    End Property
    Property Referencia() As String
        Get
            Return _referencia
        End Get
        Set(value As String)
            _referencia = value
        End Set
    End Property
    Property Ruc() As String
        Get
            Return _ruc
        End Get
        Set(value As String)
            _ruc = value
        End Set
    End Property

    Property Direccion() As String
        Get
            Return _direccion
        End Get
        Set(value As String)
            _direccion = value
        End Set
    End Property

    ''' <summary>
    ''' Fecha_cierre and Fecha_emision are independent values; nothing here checks their order, and
    ''' an unset one reads as DateTime.MinValue.
    ''' </summary>
    Property Fecha_cierre() As DateTime
        Get
            Return _fecha_cierre
        End Get
        Set(ByVal value As DateTime)
            _fecha_cierre = value
        End Set
    End Property

    Property Fecha_emision() As DateTime
        Get
            Return _fecha_emision
        End Get
        Set(ByVal value As DateTime)
            _fecha_emision = value
        End Set
    End Property

    Property Idauditoria() As Integer
        Get
            Return _idauditoria
        End Get
        Set(ByVal value As Integer)
            _idauditoria = value
        End Set
    End Property

    Property Idempresa() As Integer
        Get
            Return _idempresa
        End Get
        Set(ByVal value As Integer)
            _idempresa = value
        End Set
    End Property

    Property Idpersona() As Integer
        Get
            Return _idpersona
        End Get
        Set(ByVal value As Integer)
            _idpersona = value
        End Set
    End Property


    Property Idvendedor() As Integer
        Get
            Return _idvendedor
        End Get
        Set(ByVal value As Integer)
            _idvendedor = value
        End Set
    End Property

    Property Observacion() As String
        Get
            Return _observacion
        End Get
        Set(ByVal value As String)
            _observacion = value
        End Set
    End Property

    ''' <summary>
    ''' Detalles returns the assigned list object itself, so adding to the returned list changes
    ''' this record. It is Nothing until a list is assigned, so callers must set one before calling
    ''' Add.
    ''' </summary>
    Property Detalles() As List(Of detalleBE)
        Get
            Return _detalles
        End Get
        Set(ByVal value As List(Of detalleBE))
            _detalles = value
        End Set
    End Property
    Property Serie() As Integer
        Get
            Return _serie
        End Get
        Set(value As Integer)
            _serie = value
        End Set
    End Property
    ''' <summary>
    ''' These backing fields come after the properties that use them; VB resolves members anywhere
    ''' in the class, so this order has no effect.
    ''' </summary>
    Private _idempresa As Integer
    Private _idauditoria As Integer
    Private _idpersona As Integer
    Private _direccion As String
    Private _fecha_cierre As DateTime
    Private _fecha_emision As DateTime
    Private _idvendedor As Integer
    Private _observacion As String
    Private _ruc As String
    Private _referencia As String
    Private _idOrdenDistribucion As Integer
    Private _serie As Integer
    Private _numero_documento As Integer
    Private _codigo_documento As String
    Private _idtransaccion As Integer

    Private _detalles As List(Of detalleBE)

    ''' <summary>
    ''' detalleBE is a single line item, which outside code names as Comodato_BE.detalleBE. It holds
    ''' no reference back to its parent, so its Idempresa is stored separately from the header's
    ''' Idempresa, and nothing here keeps the two equal.
    ''' </summary>
    Public Class detalleBE
        Private _codigo_producto As String

        Property Iddistribucion() As Integer
            Get
                Return _iddistribucion
            End Get
            Set(ByVal value As Integer)
                _iddistribucion = value
            End Set
        End Property

        Property Idempresa() As Integer
            Get
                Return _idempresa
            End Get
            Set(ByVal value As Integer)
                _idempresa = value
            End Set
        End Property

        Property codigo_producto() As String
            Get
                Return _codigo_producto
            End Get
            Set(ByVal value As String)
                _codigo_producto = value
            End Set
        End Property

        Property Secuencia() As Integer
            Get
                Return _secuencia
            End Get
            Set(ByVal value As Integer)
                _secuencia = value
            End Set
        End Property

        Property Codigo_unimed() As String
            Get
                Return _codigo_unimed
            End Get
            Set(ByVal value As String)
                _codigo_unimed = value
            End Set
        End Property

        Property Descripcion() As String
            Get
                Return _descripcion
            End Get
            Set(ByVal value As String)
                _descripcion = value
            End Set
        End Property

        ''' <summary>
        ''' Cantidad is Decimal, so a fractional quantity such as 2.5 is stored exactly, unlike the
        ''' Integer Cantidad in Despachos_BE.DetelleBE.
        ''' </summary>
        Property Cantidad() As Decimal
            Get
                Return _cantidad
            End Get
            Set(ByVal value As Decimal)
                _cantidad = value
            End Set
        End Property
        Private _iddistribucion As Integer
        Private _idempresa As Integer
        Private _secuencia As Integer
        Private _codigo_unimed As String
        Private _descripcion As String
        Private _cantidad As Decimal

    End Class

End Class
