''' <summary>
''' Holds a list header with three nested row types for detail lines, line discounts and season
''' entries, all as auto-implemented properties with no behavior. Flags are strings, dates default
''' to Date.MinValue and the three lists start as Nothing. The header and DetalleBE both carry
''' Tipo_Costo_Compra, Flag_Precio_Editable and Flag_Descuento_Editable, and nothing here keeps the
''' two levels in step.
''' </summary>
Public Class ListaPrecio_BE
    Public Property Idauditoria As Integer
    Public Property Codigo_Lista As Integer
    Public Property IdLista As Integer
    Public Property Lista As String
    Public Property Obs As String
    Public Property Abreviado As String
    Public Property Fecha_Inicio As Date
    ''' <summary>
    ''' Nothing requires Fecha_Cierre to fall after Fecha_Inicio; an unset value reads as
    ''' Date.MinValue.
    ''' </summary>
    Public Property Fecha_Cierre As Date
    Public Property Codigo_Estado As String
    Public Property Flag_Precio_Imponible As String
    Public Property Codigo_Moneda As String
    Public Property Flag_Vigente As String
    Public Property Tipo_Costo_Compra As Integer
    Public Property Glosa As String
    Public Property Usuario_Autoriza As String
    Public Property Flag_Autorizado As String
    Public Property Flag_Generico As String
    Public Property Flag_Precio_Editable As String
    Public Property Flag_Descuento_Editable As String
    Public Property Flag_PuntoVenta As String
    Public Property Flag_Exportacion As String
    Public Property Flag_Maestro As String
    Public Property Codigo_Almacen As String
    ''' <summary>
    ''' All three lists have no initializer and stay Nothing until assigned, so check them or assign
    ''' them before iterating.
    ''' </summary>
    Public Property Detalles As List(Of DetalleBE)
    Public Property DescuentosLineas As List(Of DescuentoLineaBE)
    Public Property DescuentosTemporadas As List(Of DescuentoTemporadaBE)


#Region "Clases"
    ''' <summary>
    ''' Referenced as ListaPrecio_BE.DetalleBE; it is distinct from Cierre_Caja_BE.DetalleBE.
    ''' </summary>
    Public Class DetalleBE
        Public Property Secuencia As Integer
        Public Property Codigo_Producto As String
        Public Property Codigo_Generico As String
        Public Property Precio_Unitario As Decimal
        Public Property Porc_Descuento As Decimal
        Public Property Codigo_Canal As String
        Public Property Codigo_Giro As Integer
        Public Property Tipo_Auxiliar As String
        Public Property Codigo_Auxiliar As Integer
        ''' <summary>
        ''' The minimum and maximum price and discount bounds are independent Decimals defaulting to
        ''' 0, so a row left unset has both bounds at 0.
        ''' </summary>
        Public Property Precio_Unitario_Minimo As Decimal
        Public Property Precio_Unitario_Maximo As Decimal
        Public Property Porc_Descuento_Minimo As Decimal
        Public Property Porc_Descuento_Maximo As Decimal
        Public Property Flag_Precio_Editable As String
        Public Property Flag_Descuento_Editable As String
        Public Property Costo_Compra As Decimal
        Public Property Costo_Promedio_Kardex As Decimal
        Public Property Costo_Ultima_Compra As Decimal
        Public Property Costo_Compra_Digitado As Decimal
        Public Property Tipo_Costo_Compra As Integer
        Public Property Codigo_Estado As String
        Public Property Precio_Publico As Decimal
        ''' <summary>
        ''' Separate _Me and _MN price fields are stored side by side; this class does no conversion
        ''' between them.
        ''' </summary>
        Public Property Precio_Unitario_Me As Decimal
        Public Property Precio_Unitario_MN As Decimal
        Public Property Porc_Descuento_Publico As Decimal
        Public Property Flag_Precio_Oferta As String

        Public Property Precio_Oferta As Decimal
        Public Property Precio_Oferta_Me As Decimal
        Public Property Precio_Publico_Me As Decimal
        Public Property Flag_Oferta_Distribuidor As String
        Public Property Precio_Oferta_Distribuidor As Decimal
        Public Property Precio_Oferta_Distribuidor_Me As Decimal
        Public Property Flag_Descuento_Publico_Fijo As String
        Public Property Flag_Descuento_Distribuidor_Fijo As String
    End Class

    ''' <summary>
    ''' One discount row holds two separate percentages, each defaulting to 0.
    ''' </summary>
    Public Class DescuentoLineaBE
        Public Property Codigo_Categoria As String
        Public Property Codigo_Linea As String
        Public Property Porc_Descuento As Decimal
        Public Property Porc_Descuento_Publico As Decimal
    End Class

    ''' <summary>
    ''' It holds a single Integer, so an unset entry reads as 0.
    ''' </summary>
    Public Class DescuentoTemporadaBE
        Public Property CodigoTemporada As Integer
    End Class


#End Region

End Class
