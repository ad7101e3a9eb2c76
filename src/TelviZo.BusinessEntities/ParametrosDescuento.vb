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

    ''' <summary>True when the motor's brand is the item's brand (Codigo_marca, filled from the sale line's codigo_marca).</summary>
    Public Function TieneMarcaParametrizada(ByVal marca As MotorPromociones_BE.MarcasBE) As Boolean
        Return marca IsNot Nothing AndAlso marca.IDMARCA = Codigo_marca
    End Function

End Class
