''' <summary>
''' Holds one inventory count for a warehouse code: a header with date, note, state and audit id,
''' and a Detalles list of counted lines. Each line carries both Cantidad and Cantidad_Sistema, and
''' the difference between them is not computed here, so callers compare them. Properties store
''' values without checks, and Detalles is Nothing until assigned.
''' </summary>
Public Class TomaInventario_BE

    ''' <summary>
    ''' Codigo_Inventario is an Int32 despite its name, while Codigo_Almacen is a String, so the two
    ''' identifiers are not interchangeable.
    ''' </summary>
    Private _Codigo_Inventario As Int32
    Private _Codigo_Almacen As String
    Private _Fecha As Date
    Private _Glosa As String
    Private _Codigo_Estado As String
    Private _idauditoria As Int32
    Private _Detalles As List(Of DetalleBE)

    Public Property Codigo_Inventario() As Int32
        Get
            Return _Codigo_Inventario
        End Get
        Set(ByVal value As Int32)
            _Codigo_Inventario = value
        End Set
    End Property
    Public Property Codigo_Almacen() As String 
        Get
            Return _Codigo_Almacen
        End Get
        Set(ByVal value As String )
            _Codigo_Almacen = value
        End Set
    End Property
    Public Property Fecha() As Date
        Get
            Return _Fecha
        End Get
        Set(ByVal value As Date)
            _Fecha = value
        End Set
    End Property
    Public Property Glosa() As String
        Get
            Return _Glosa
        End Get
        Set(ByVal value As String)
            _Glosa = value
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
    ''' <summary>
    ''' The getter returns the stored list and the setter keeps the caller's reference, so rows
    ''' added through either side belong to this count.
    ''' </summary>
    Public Property Detalles() As List(Of DetalleBE)
        Get
            Return _Detalles
        End Get
        Set(ByVal value As List(Of DetalleBE))
            _Detalles = value 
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

    ''' <summary>
    ''' One counted product line. It is a separate type from the other DetalleBE classes in this
    ''' project and cannot be assigned to them.
    ''' </summary>
    Public Class DetalleBE

        Private _Secuencia As Int32
        Private _Codigo_Producto As String
        Private _Cantidad As Decimal
        Private _Codigo_Estado As String
        ''' <summary>
        ''' With Cantidad 8 and Cantidad_Sistema 10, the object simply keeps both values, and any
        ''' shortage of 2 has to be worked out by the code that reads it.
        ''' </summary>
        Private _Cantidad_Sistema As Decimal
        Private _Codigo_Guia_Almacen As Int32
        ''' <summary>
        ''' The field is _Id_Zona but its property is IdZona, so a search by the field's spelling
        ''' will not find the property.
        ''' </summary>
        Private _Id_Zona As Int32

        Public Property Secuencia() As Int32
            Get
                Return _Secuencia
            End Get
            Set(ByVal value As Int32)
                _Secuencia = value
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
        Public Property Cantidad() As Decimal
            Get
                Return _Cantidad
            End Get
            Set(ByVal value As Decimal)
                _Cantidad = value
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
        Public Property Cantidad_Sistema() As Decimal
            Get
                Return _Cantidad_Sistema
            End Get
            Set(ByVal value As Decimal)
                _Cantidad_Sistema = value
            End Set
        End Property
        Public Property Codigo_Guia_Almacen() As Int32
            Get
                Return _Codigo_Guia_Almacen
            End Get
            Set(ByVal value As Int32)
                _Codigo_Guia_Almacen = value
            End Set
        End Property
        Public Property IdZona() As Int32
            Get
                Return _Id_Zona
            End Get
            Set(ByVal value As Int32)
                _Id_Zona = value
            End Set
        End Property
    End Class

End Class
