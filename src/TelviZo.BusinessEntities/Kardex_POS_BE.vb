''' <summary>
''' Carries one warehouse movement document for the point-of-sale flow. The header holds warehouse,
''' document type, series and number, date, counterparty, gloss, state and several POS-side fields.
''' The DetalleBE lines hold product, unit, quantity, price and stock and cost values. Every
''' property is a bare stored field with no validation or derived logic, so any relation between
''' fields, such as a line's cost from its quantity and price, must be computed by the caller before
''' the object is passed on. The nested DetalleBE is a distinct type from the same-named classes in
''' the other entities.
''' </summary>
Public Class Kardex_POS_BE

#Region "Propiedades"

#Region "Principal"

    ''' <summary>
    ''' Integer key of the guide; it is 0 until set, so 0 is what an unassigned document reports.
    ''' </summary>
    Private _Codigo_Guia_Almacen As Integer
    Public Property Codigo_Guia_Almacen() As Integer
        Get
            Return _Codigo_Guia_Almacen
        End Get
        Set(value As Integer)
            _Codigo_Guia_Almacen = value
        End Set
    End Property

    ''' <summary>
    ''' Codigo_Almacen, Almacen, Almacen_Pos and Alm_Pos are four independent string fields. Setting
    ''' one never changes the others, so callers must fill whichever ones the consumer reads.
    ''' </summary>
    Private _Codigo_Almacen As String
    Public Property Codigo_Almacen() As String
        Get
            Return _Codigo_Almacen
        End Get
        Set(value As String)
            _Codigo_Almacen = value
        End Set
    End Property

    Private _Codigo_Documento As String
    Public Property Codigo_Documento() As String
        Get
            Return _Codigo_Documento
        End Get
        Set(value As String)
            _Codigo_Documento = value
        End Set
    End Property

    ''' <summary>
    ''' Kept apart from Codigo_Documento and from Codigo_Almacen_Transferencia; nothing copies one
    ''' to another or checks one against another.
    ''' </summary>
    Private _Codigo_Documento_Tranferencia As String
    Public Property Codigo_Documento_Tranferencia() As String
        Get
            Return _Codigo_Documento_Tranferencia
        End Get
        Set(value As String)
            _Codigo_Documento_Tranferencia = value
        End Set
    End Property

    ''' <summary>
    ''' Series and number are both Integer, so leading zeros are not kept: assigning 001 stores 1.
    ''' Formatting them back to a fixed width is up to the caller.
    ''' </summary>
    Private _Numero_Serie As Integer
    Public Property Numero_Serie() As Integer
        Get
            Return _Numero_Serie
        End Get
        Set(value As Integer)
            _Numero_Serie = value
        End Set
    End Property

    Private _Numero_Documento As Integer
    Public Property Numero_Documento() As Integer
        Get
            Return _Numero_Documento
        End Get
        Set(value As Integer)
            _Numero_Documento = value
        End Set
    End Property

    ''' <summary>
    ''' An unassigned Date holds Date.MinValue, which is the only way to tell that Fecha was never
    ''' set. It is independent of Fecha_Pos and of each line's Fecha.
    ''' </summary>
    Private _Fecha As Date
    Public Property Fecha() As Date
        Get
            Return _Fecha
        End Get
        Set(value As Date)
            _Fecha = value
        End Set
    End Property

    ''' <summary>
    ''' Tipo_Auxiliar and the integer Codigo_Auxiliar are stored independently; no check ties the
    ''' pair together or to Nombre.
    ''' </summary>
    Private _Tipo_Auxiliar As String
    Public Property Tipo_Auxiliar() As String
        Get
            Return _Tipo_Auxiliar
        End Get
        Set(value As String)
            _Tipo_Auxiliar = value
        End Set
    End Property

    Private _Codigo_Auxiliar As Integer
    Public Property Codigo_Auxiliar() As Integer
        Get
            Return _Codigo_Auxiliar
        End Get
        Set(value As Integer)
            _Codigo_Auxiliar = value
        End Set
    End Property

    Private _Nombre As String
    Public Property Nombre() As String
        Get
            Return _Nombre
        End Get
        Set(value As String)
            _Nombre = value
        End Set
    End Property

    Private _Glosa As String
    Public Property Glosa() As String
        Get
            Return _Glosa
        End Get
        Set(value As String)
            _Glosa = value
        End Set
    End Property

    ''' <summary>
    ''' Header state as a string. Each line has its own Codigo_Estado, and neither is copied to the
    ''' other.
    ''' </summary>
    Private _Codigo_Estado As String
    Public Property Codigo_Estado() As String
        Get
            Return _Codigo_Estado
        End Get
        Set(value As String)
            _Codigo_Estado = value
        End Set
    End Property

    ''' <summary>
    ''' Integer code that is 0 when unset. Its type matches
    ''' Movimiento_Caja_Venta_BE.Codigo_Movimiento_Caja, but nothing here enforces a link between
    ''' the two.
    ''' </summary>
    Private _Codigo_Movimiento_Caja As Integer
    Public Property Codigo_Movimiento_Caja() As Integer
        Get
            Return _Codigo_Movimiento_Caja
        End Get
        Set(value As Integer)
            _Codigo_Movimiento_Caja = value
        End Set
    End Property

    ''' <summary>
    ''' Flag_Pos and Flag_Diferido are strings, not Boolean, so any text is accepted. An unset flag
    ''' is Nothing rather than a false value, so readers must agree on the expected values.
    ''' </summary>
    Private _Flag_Pos As String
    Public Property Flag_Pos() As String
        Get
            Return _Flag_Pos
        End Get
        Set(value As String)
            _Flag_Pos = value
        End Set
    End Property

    ''' <summary>
    ''' Header movement code. Each line also carries its own Codigo_Movimiento, and the two are not
    ''' kept in step.
    ''' </summary>
    Private _Codigo_Movimiento As String
    Public Property Codigo_Movimiento() As String
        Get
            Return _Codigo_Movimiento
        End Get
        Set(value As String)
            _Codigo_Movimiento = value
        End Set
    End Property

    Private _Flag_Diferido As String
    Public Property Flag_Diferido() As String
        Get
            Return _Flag_Diferido
        End Get
        Set(value As String)
            _Flag_Diferido = value
        End Set
    End Property


    Private _Documento_Pos As String
    Public Property Documento_Pos() As String
        Get
            Return _Documento_Pos
        End Get
        Set(value As String)
            _Documento_Pos = value
        End Set
    End Property

    ''' <summary>
    ''' A second date, kept apart from Fecha; it is also Date.MinValue until assigned.
    ''' </summary>
    Private _Fecha_Pos As Date
    Public Property Fecha_Pos() As Date
        Get
            Return _Fecha_Pos
        End Get
        Set(value As Date)
            _Fecha_Pos = value
        End Set
    End Property

    Private _Almacen_Pos As String
    Public Property Almacen_Pos() As String
        Get
            Return _Almacen_Pos
        End Get
        Set(value As String)
            _Almacen_Pos = value
        End Set
    End Property

    ''' <summary>
    ''' Integer id for the POS side; it is 0 when unset and is not checked against any other field.
    ''' </summary>
    Private _Id_Pos As Integer
    Public Property Id_Pos() As Integer
        Get
            Return _Id_Pos
        End Get
        Set(value As Integer)
            _Id_Pos = value
        End Set
    End Property

    Private _Alm_Pos As String
    Public Property Alm_Pos() As String
        Get
            Return _Alm_Pos
        End Get
        Set(value As String)
            _Alm_Pos = value
        End Set
    End Property


    ''' <summary>
    ''' Branch text for the POS side; like the other *_Pos fields, it is only stored.
    ''' </summary>
    Private _Sucursal_Pos As String
    Public Property Sucursal_Pos() As String
        Get
            Return _Sucursal_Pos
        End Get
        Set(value As String)
            _Sucursal_Pos = value
        End Set
    End Property

#End Region

#Region "Detalle"

    ''' <summary>
    ''' Nothing until assigned, so a caller must create the list before adding lines. The list order
    ''' is the only line order kept unless Secuencia is filled.
    ''' </summary>
    Private _Detalles As List(Of DetalleBE)
    Public Property Detalles() As List(Of DetalleBE)
        Get
            Return _Detalles
        End Get
        Set(value As List(Of DetalleBE))
            _Detalles = value
        End Set
    End Property

#End Region

#Region "Propiedades Sistema"

    ''' <summary>
    ''' Tipo_Mov_I_S is a free string; the class restricts it to no set of values.
    ''' </summary>
    Private _Tipo_Mov_I_S As String
    Public Property Tipo_Mov_I_S() As String
        Get
            Return _Tipo_Mov_I_S
        End Get
        Set(value As String)
            _Tipo_Mov_I_S = value
        End Set
    End Property

    Private _Almacen As String
    Public Property Almacen() As String
        Get
            Return _Almacen
        End Get
        Set(value As String)
            _Almacen = value
        End Set
    End Property

    Private _Codigo_Almacen_Transferencia As String
    Public Property Codigo_Almacen_Transferencia() As String
        Get
            Return _Codigo_Almacen_Transferencia
        End Get
        Set(value As String)
            _Codigo_Almacen_Transferencia = value
        End Set
    End Property

    ''' <summary>
    ''' Integer code that is 0 when unset; it is stored without any link to the other warehouse
    ''' fields.
    ''' </summary>
    Private _Codigo_Inventario As Integer
    Public Property Codigo_Inventario() As Integer
        Get
            Return _Codigo_Inventario
        End Get
        Set(value As Integer)
            _Codigo_Inventario = value
        End Set
    End Property

#End Region
#End Region

#Region "Clases Internas"

#Region "Detalle"

    ''' <summary>
    ''' One document line. All Decimal fields start at 0 and are stored exactly as assigned, with no
    ''' rounding, and none is computed from another.
    ''' </summary>
    Public Class DetalleBE

#Region "Propiedades Principales"

        ''' <summary>
        ''' Stored as given. The class does not number lines or check that sequences are unique or
        ''' contiguous, so two lines can both hold 1.
        ''' </summary>
        Private _Secuencia As Integer
        Public Property Secuencia() As Integer
            Get
                Return _Secuencia
            End Get
            Set(ByVal value As Integer)
                _Secuencia = value
            End Set
        End Property

        Private _Codigo_Movimiento As String
        Public Property Codigo_Movimiento() As String
            Get
                Return _Codigo_Movimiento
            End Get
            Set(ByVal value As String)
                _Codigo_Movimiento = value
            End Set
        End Property

        Private _Fecha As Date
        Public Property Fecha() As Date
            Get
                Return _Fecha
            End Get
            Set(ByVal value As Date)
                _Fecha = value
            End Set
        End Property

        ''' <summary>
        ''' Unit code as a string. Its type matches Unidad_Medida_BE.Codigo_UniMed, but the class
        ''' does not resolve it.
        ''' </summary>
        Private _Codigo_UniMed As String
        Public Property Codigo_UniMed() As String
            Get
                Return _Codigo_UniMed
            End Get
            Set(ByVal value As String)
                _Codigo_UniMed = value
            End Set
        End Property

        ''' <summary>
        ''' Cantidad times Precio_Unitario is not computed anywhere here. With Cantidad 3 and
        ''' Precio_Unitario 2.50, Costo_Movimiento stays 0 until a caller assigns 7.50.
        ''' </summary>
        Private _Cantidad As Decimal
        Public Property Cantidad() As Decimal
            Get
                Return _Cantidad
            End Get
            Set(ByVal value As Decimal)
                _Cantidad = value
            End Set
        End Property

        Private _Precio_Unitario As Decimal
        Public Property Precio_Unitario() As Decimal
            Get
                Return _Precio_Unitario
            End Get
            Set(ByVal value As Decimal)
                _Precio_Unitario = value
            End Set
        End Property

        Private _Codigo_Producto As String
        Public Property Codigo_Producto() As String
            Get
                Return _Codigo_Producto
            End Get
            Set(ByVal value As String)
                _Codigo_Producto = value
            End Set
        End Property

        Private _Costo_Movimiento As Decimal
        Public Property Costo_Movimiento() As Decimal
            Get
                Return _Costo_Movimiento
            End Get
            Set(ByVal value As Decimal)
                _Costo_Movimiento = value
            End Set
        End Property

        ''' <summary>
        ''' Stock_Anterior, Stock_Fecha and the *_Anterior and *_Fecha price and cost fields are
        ''' slots a caller fills. The class never updates them when Cantidad or the prices change.
        ''' </summary>
        Private _Stock_Anterior As Decimal
        Public Property Stock_Anterior() As Decimal
            Get
                Return _Stock_Anterior
            End Get
            Set(ByVal value As Decimal)
                _Stock_Anterior = value
            End Set
        End Property

        ''' <summary>
        ''' Each field ending in D is a separate Decimal from its counterpart without the D, for
        ''' example Costo_Movimiento and Costo_MovimientoD. No conversion links the pair, so both
        ''' must be set.
        ''' </summary>
        Private _Costo_MovimientoD As Decimal
        Public Property Costo_MovimientoD() As Decimal
            Get
                Return _Costo_MovimientoD
            End Get
            Set(ByVal value As Decimal)
                _Costo_MovimientoD = value
            End Set
        End Property

        Private _Precio_Anterior As Decimal
        Public Property Precio_Anterior() As Decimal
            Get
                Return _Precio_Anterior
            End Get
            Set(ByVal value As Decimal)
                _Precio_Anterior = value
            End Set
        End Property

        Private _Precio_AnteriorD As Decimal
        Public Property Precio_AnteriorD() As Decimal
            Get
                Return _Precio_AnteriorD
            End Get
            Set(ByVal value As Decimal)
                _Precio_AnteriorD = value
            End Set
        End Property

        Private _Costo_Anterior As Decimal
        Public Property Costo_Anterior() As Decimal
            Get
                Return _Costo_Anterior
            End Get
            Set(ByVal value As Decimal)
                _Costo_Anterior = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_PormedioD pairs with Precio_Promedio below under a different spelling. Code that
        ''' looks up properties by name must use each spelling as it stands.
        ''' </summary>
        Private _Precio_PormedioD As Decimal
        Public Property Precio_PormedioD() As Decimal
            Get
                Return _Precio_PormedioD
            End Get
            Set(ByVal value As Decimal)
                _Precio_PormedioD = value
            End Set
        End Property

        Private _Costo_AnteriorD As Decimal
        Public Property Costo_AnteriorD() As Decimal
            Get
                Return _Costo_AnteriorD
            End Get
            Set(ByVal value As Decimal)
                _Costo_AnteriorD = value
            End Set
        End Property

        Private _Stock_Fecha As Decimal
        Public Property Stock_Fecha() As Decimal
            Get
                Return _Stock_Fecha
            End Get
            Set(ByVal value As Decimal)
                _Stock_Fecha = value
            End Set
        End Property

        Private _Costo_FechaD As Decimal
        Public Property Costo_FechaD() As Decimal
            Get
                Return _Costo_FechaD
            End Get
            Set(ByVal value As Decimal)
                _Costo_FechaD = value
            End Set
        End Property

        Private _Costo_Fecha As Decimal
        Public Property Costo_Fecha() As Decimal
            Get
                Return _Costo_Fecha
            End Get
            Set(ByVal value As Decimal)
                _Costo_Fecha = value
            End Set
        End Property

        ''' <summary>
        ''' String value with no fixed set of allowed values; an unset value is Nothing.
        ''' </summary>
        Private _Valor_Manual As String
        Public Property Valor_Manual() As String
            Get
                Return _Valor_Manual
            End Get
            Set(ByVal value As String)
                _Valor_Manual = value
            End Set
        End Property

        Private _Precio_Promedio As Decimal
        Public Property Precio_Promedio() As Decimal
            Get
                Return _Precio_Promedio
            End Get
            Set(ByVal value As Decimal)
                _Precio_Promedio = value
            End Set
        End Property

        ''' <summary>
        ''' Line state, independent of the header's Codigo_Estado.
        ''' </summary>
        Private _Codigo_Estado As String
        Public Property Codigo_Estado() As String
            Get
                Return _Codigo_Estado
            End Get
            Set(ByVal value As String)
                _Codigo_Estado = value
            End Set
        End Property

#End Region

    End Class

#End Region

#End Region

End Class
