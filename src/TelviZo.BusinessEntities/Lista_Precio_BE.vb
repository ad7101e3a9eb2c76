''' <summary>
''' Describes a price list as header properties plus three nested collections: per-product detail
''' rows, discounts by category and line, and seasons referenced by code. The nested classes are
''' plain data holders scoped inside Lista_Precio_BE, so outside code names them as
''' Lista_Precio_BE.DetalleBE and so on. No property computes or checks anything, and rows are tied
''' to this header only by sitting in its lists.
''' </summary>
Public Class Lista_Precio_BE

#Region "[Propiedades]"

	Public Property Codigo_Lista As Integer
	Public Property Lista As String
	Public Property Abreviado As String
	Public Property Fecha_Inicio As Date
	Public Property Fecha_Cierre As Date
	Public Property Codigo_Estado As String
	Public Property Flag_Precio_Imponible As String
	Public Property Codigo_Moneda As String
	Public Property Flag_Vigente As String
	''' <summary>
	''' Tipo_Costo_Compra also appears on each DetalleBE; the two Integer values are independent and
	''' nothing copies one into the other.
	''' </summary>
	Public Property Tipo_Costo_Compra As Integer
	Public Property Glosa As String
	Public Property Usuario_Autoriza As String
	Public Property Flag_Autorizado As String
	Public Property Flag_Generico As String
	Public Property Flag_Precio_Editable As String
	Public Property Flag_Descuento_Editable As String
	Public Property Flag_PuntoVenta As String
	Public Property Flag_Exportacion As String
	Public Property Codigo_Almacen As String

#End Region

#Region "[Listas de Detalles]"

	''' <summary>
	''' Declared without an initializer, so Detalles is Nothing until a list is assigned; callers
	''' must create it before adding rows.
	''' </summary>
	Public Property Detalles As List(Of DetalleBE)

	Public Class DetalleBE

#Region "[Propiedades]"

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
		''' The minimum and maximum bounds sit beside Precio_Unitario and Porc_Descuento but are not
		''' enforced here, so a value outside them is accepted.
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


#End Region

	End Class

#End Region

#Region "[Listas de Descuentos]"

	Public Property DescuentosLineas As List(Of DescuentoLineaBE)
	Public Property DescuentosTemporadas As List(Of DescuentoTemporadaBE)

	Public Class DescuentoLineaBE

		Public Property Codigo_Categoria As String
		Public Property Codigo_Linea As String
		Public Property Porc_Descuento As Decimal
		Public Property Porc_Descuento_Publico As Decimal

	End Class

	Public Class DescuentoTemporadaBE

		Public Property CodigoTemporada As Integer

	End Class

#End Region


End Class
