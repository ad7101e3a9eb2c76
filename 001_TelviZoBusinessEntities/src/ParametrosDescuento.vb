''' <summary>
''' Datos de un item de la venta con los que se busca su descuento: precio, producto padre,
''' categoria, linea, marca y caracteristicas.
''' </summary>
Public Class ParametrosDescuento

    Public Property Precio As Decimal
    Public Property Codigo_padre As String
    Public Property Idcategoria As Integer
    Public Property Idlinea As Integer
    Public Property TipoCompraIdItem As Integer
    Public Property TemporadaIdItem As Integer
    Public Property IdTipoCompra As Integer
    Public Property IdMarca As Integer
    Public Property Cantidad As Decimal
    Public Property IdCaracteristica As Integer
    Public Property Codigo_marca As Integer
    Public Property Dscto As Decimal
    Public Property TieneMarcaParametrizada As Boolean

End Class
