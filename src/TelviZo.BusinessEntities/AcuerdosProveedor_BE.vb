''' <summary>
''' Holds one header record and its list of line records, as plain state with no logic. The outer
''' class carries identifiers, a start date and an expiry date, status and currency codes, a title
''' and a note. Detalles holds nested DetalleBE instances, and each one repeats the header key in
''' IdAcuerdo. Every property reads and writes its private field directly, so nothing checks ranges,
''' keeps Fecha_caducidad after Fecha_inicio, or keeps each DetalleBE.IdAcuerdo equal to the
''' header's idacuerdo; callers that fill these objects must do that. Fields start at their type
''' defaults: 0 for numbers, Nothing for strings and the list, and DateTime.MinValue for dates.
''' </summary>
Public Class AcuerdosProveedor_BE

    Private _idAcuerdo As Integer
    Private _idEmpresa As Integer
    Private _idProveedor As Integer
    Private _fecha_inicio As DateTime
    Private _fecha_caducidad As DateTime
    Private _codigo_Estado As String
    Private _codigo_moneda As String
    Private _observacion As String
    Private _titulo As String
    Private _idAuditoria As Integer

    ''' <summary>
    ''' Stays at DateTime.MinValue when never assigned, and the class keeps no separate flag for an
    ''' unset date.
    ''' </summary>
    Private _fecha_registro As DateTime


    Public Property Fecha_registro() As DateTime
        Get
            Return _fecha_registro
        End Get
        Set(ByVal value As DateTime)
            _fecha_registro = value
        End Set
    End Property

    Public Property idacuerdo() As Integer
        Get
            Return _idAcuerdo
        End Get
        Set(ByVal value As Integer)
            _idAcuerdo = value
        End Set
    End Property

    Public Property IdEmpresa() As Integer
        Get
            Return _idEmpresa
        End Get
        Set(ByVal value As Integer)
            _idEmpresa = value
        End Set
    End Property

    Public Property IdProveedor() As Integer
        Get
            Return _idProveedor
        End Get
        Set(ByVal value As Integer)
            _idProveedor = value
        End Set
    End Property

    Public Property Fecha_inicio() As DateTime
        Get
            Return _fecha_inicio
        End Get
        Set(ByVal value As DateTime)
            _fecha_inicio = value
        End Set
    End Property

    Public Property Fecha_caducidad() As DateTime
        Get
            Return _fecha_caducidad
        End Get
        Set(ByVal value As DateTime)
            _fecha_caducidad = value
        End Set
    End Property

    Public Property Codigo_Estado() As String
        Get
            Return _codigo_Estado
        End Get
        Set(ByVal value As String)
            _codigo_Estado = value
        End Set
    End Property

    Public Property Observacion() As String
        Get
            Return _observacion
        End Get
        Set(ByVal value As String)
            _observacion = value
        End Set
    End Property

    Public Property Titulo() As String
        Get
            Return _titulo
        End Get
        Set(ByVal value As String)
            _titulo = value
        End Set
    End Property

    Public Property IdAuditoria() As Integer
        Get
            Return _idAuditoria
        End Get
        Set(ByVal value As Integer)
            _idAuditoria = value
        End Set
    End Property

    Public Property Codigo_moneda() As String
        Get
            Return _codigo_moneda
        End Get
        Set(ByVal value As String)
            _codigo_moneda = value
        End Set
    End Property

    ''' <summary>
    ''' Starts as Nothing, so callers must assign a list before calling Add, or the first Add throws
    ''' NullReferenceException.
    ''' </summary>
    Private _detalles As List(Of DetalleBE)

    ''' <summary>
    ''' The setter stores the caller's list reference, not a copy, so later changes to that list
    ''' show through this property.
    ''' </summary>
    Public Property Detalles() As List(Of DetalleBE)
        Get
            Return _detalles
        End Get
        Set(ByVal Value As List(Of DetalleBE))
            _detalles = Value
        End Set
    End Property


    ''' <summary>
    ''' Nested type, named from outside as AcuerdosProveedor_BE.DetalleBE; it holds no link back to
    ''' a parent object, only the IdAcuerdo value.
    ''' </summary>
    Public Class DetalleBE
        Private _idAcuerdo As Integer
        Private _codigo_producto As String
        Private _codigo_unimed As String
        Private _importe As Double
        Private _porc_descuento As Double

        ''' <summary>
        ''' Kept as free text; no format is checked here.
        ''' </summary>
        Private _let_time As String

        Private _producto As String

        Public Property IdAcuerdo() As Integer
            Get
                Return _idAcuerdo
            End Get
            Set(ByVal value As Integer)
                _idAcuerdo = value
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

        Public Property Codigo_unimed() As String
            Get
                Return _codigo_unimed
            End Get
            Set(ByVal value As String)
                _codigo_unimed = value
            End Set
        End Property


        ''' <summary>
        ''' Any Double is accepted, including zero and negative values.
        ''' </summary>
        Public Property Importe() As Double
            Get
                Return _importe
            End Get
            Set(ByVal value As Double)
                _importe = value
            End Set
        End Property


        Public Property Let_time() As String
            Get
                Return _let_time
            End Get
            Set(ByVal value As String)
                _let_time = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing here fixes whether the value is a fraction or a whole percentage, or keeps it
        ''' within bounds.
        ''' </summary>
        Public Property Porc_descuento() As Double
            Get
                Return _porc_descuento
            End Get
            Set(ByVal value As Double)
                _porc_descuento = value
            End Set
        End Property


        ''' <summary>
        ''' Stored separately from Codigo_producto; setting one never updates the other.
        ''' </summary>
        Public Property Producto() As String
            Get
                Return _producto
            End Get
            Set(ByVal Value As String)
                _producto = Value
            End Set
        End Property
    End Class


End Class
