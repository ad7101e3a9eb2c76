''' <summary>
''' Models a header with three child collections: scalar header values sit in private fields, and
''' three lists of nested entry types hang off it. Each property is a straight pass-through, so the
''' lists start as Nothing and callers must create and assign them before adding entries. Because
''' List is a reference type, assigning a list stores the caller's own instance, so later changes
''' through either reference are seen by both. The nested classes are declared inside this one, so
''' outside code names them with the PackingList_BE prefix.
''' </summary>
Public Class PackingList_BE

    Private _idpacking As Integer
    Private _idempresa As Integer
    Private _idpersona As Integer
    ''' <summary>
    ''' A Date field defaults to Date.MinValue until set, so an unassigned header reports that value
    ''' rather than Nothing.
    ''' </summary>
    Private _fecha_emision As Date
    Private _glosa As String
    Private _codigo_estado As String
    Private _idauditoria As Integer
    ''' <summary>
    ''' The three list fields start uninitialized; reading any of them before assignment returns
    ''' Nothing, so a For Each over it throws NullReferenceException.
    ''' </summary>
    Private _ComprasPackingListOrdenBE As List(Of ComprasPackingListOrden_BE)
    Private _ComprasPackingListDetalleBE As List(Of ComprasPackingListDetalle_BE)
    Private _ComprasPackingListBultosBE As List(Of ComprasPackingListBultos_BE)

    Public Property IdPacking() As Integer
        Get
            Return _idpacking
        End Get
        Set(ByVal Value As Integer)
            _idpacking = Value
        End Set
    End Property

    Public Property IdPersona() As Integer
        Get
            Return _idpersona
        End Get
        Set(ByVal Value As Integer)
            _idpersona = Value
        End Set
    End Property

    Public Property IdEmpresa() As Integer
        Get
            Return _idempresa
        End Get
        Set(ByVal Value As Integer)
            _idempresa = Value
        End Set
    End Property

    Public Property Fecha_Emision() As Date
        Get
            Return _fecha_emision
        End Get
        Set(ByVal Value As Date)
            _fecha_emision = Value
        End Set
    End Property

    Public Property glosa() As String
        Get
            Return _glosa
        End Get
        Set(ByVal Value As String)
            _glosa = Value
        End Set
    End Property

    Public Property Codigo_estado() As String
        Get
            Return _codigo_estado
        End Get
        Set(ByVal Value As String)
            _codigo_estado = Value
        End Set
    End Property

    Public Property IdAuditoria() As Integer
        Get
            Return _idauditoria
        End Get
        Set(ByVal value As Integer)
            _idauditoria = value
        End Set
    End Property

    Public Property ComprasPackingListOrdenBE() As List(Of ComprasPackingListOrden_BE)
        Get
            ' Returns the stored reference itself, not a copy, so entries added to the returned
            ' list change this header's contents.
            Return _ComprasPackingListOrdenBE
        End Get
        Set(ByVal value As List(Of ComprasPackingListOrden_BE))
            _ComprasPackingListOrdenBE = value
        End Set
    End Property

    Public Property ComprasPackingListDetalleBE() As List(Of ComprasPackingListDetalle_BE)
        Get
            Return _ComprasPackingListDetalleBE
        End Get
        Set(ByVal value As List(Of ComprasPackingListDetalle_BE))
            Me._ComprasPackingListDetalleBE = value
        End Set
    End Property

    Public Property ComprasPackingListBultosBE() As List(Of ComprasPackingListBultos_BE)
        Get
            Return _ComprasPackingListBultosBE
        End Get
        Set(ByVal value As List(Of ComprasPackingListBultos_BE))
            Me._ComprasPackingListBultosBE = value
        End Set
    End Property

    ''' <summary>
    ''' Nested entry type holding a single Integer; an instance created without assignment carries
    ''' 0.
    ''' </summary>
    Public Class ComprasPackingListOrden_BE
        Private _idorden As Integer

        Public Property Idorden() As Integer
            Get
                Return _idorden
            End Get
            Set(ByVal Value As Integer)
                _idorden = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Line entry type; nothing enforces unique Secuencia values within a list, so duplicates are
    ''' stored as given.
    ''' </summary>
    Public Class ComprasPackingListDetalle_BE
        Private _secuencia As Integer
        Private _codigo_producto As String
        ''' <summary>
        ''' Decimal keeps fractional quantities exact, so a value such as 2.5 is stored without
        ''' binary rounding.
        ''' </summary>
        Private _cantidad As Decimal
        Private _codigo_unimed As Decimal

        Public Property Secuencia() As Integer
            Get
                Return _secuencia
            End Get
            Set(ByVal Value As Integer)
                _secuencia = Value
            End Set
        End Property

        Public Property Codigo_Producto() As String
            Get
                Return _codigo_producto
            End Get
            Set(ByVal Value As String)
                _codigo_producto = Value
            End Set
        End Property

        Public Property Cantidad() As Decimal
            Get
                Return _cantidad
            End Get
            Set(ByVal Value As Decimal)
                _cantidad = Value
            End Set
        End Property

        Public Property Codigo_Unimed() As Decimal
            Get
                Return _codigo_unimed
            End Get
            Set(ByVal Value As Decimal)
                _codigo_unimed = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Entry type with a string, an Integer sequence and two Decimals; nothing links its entries to
    ''' the detail list above, so any matching between them is left to calling code.
    ''' </summary>
    Public Class ComprasPackingListBultos_BE
        Private _bulto As String
        Private _secuencia_rollo As Integer
        Private _iditem_color As Decimal
        Private _cantidad As Decimal

        Public Property Bulto() As String
            Get
                Return _bulto
            End Get
            Set(ByVal Value As String)
                _bulto = Value
            End Set
        End Property

        Public Property Secuencia_Rollo() As Integer
            Get
                Return _secuencia_rollo
            End Get
            Set(ByVal Value As Integer)
                _secuencia_rollo = Value
            End Set
        End Property

        Public Property IdItem_Color() As Decimal
            Get
                Return _iditem_color
            End Get
            Set(ByVal Value As Decimal)
                _iditem_color = Value
            End Set
        End Property

        ''' <summary>
        ''' Exposes the _cantidad field under a different name, so code that maps by field name and
        ''' code that maps by property name see different identifiers for the same value.
        ''' </summary>
        Public Property CantidadBultos() As Decimal
            Get
                Return _cantidad
            End Get
            Set(ByVal Value As Decimal)
                _cantidad = Value
            End Set
        End Property


    End Class

End Class
