Imports TelviZo.BusinessEntities

''' <summary>
''' Tests one sale item (oq) against a list of a promotion of the engine, for Any(AddressOf ...): the season
''' characteristic, the category and line, the product (white list and black list) and the brand.
''' </summary>
Public Class bo
    Public Property oq As ParametrosDescuento

    Public Function Buscara(ByVal c As MotorPromociones_BE.CaracteristicasBE) As Boolean
        Return c.IDCARACTERISTICA = oq.TemporadaIdItem
    End Function

    Public Function Buscara(ByVal cl As MotorPromocionesCategoriasLineas_BE) As Boolean
        Return cl.IDCATEGORIA = oq.Idcategoria AndAlso cl.IDLINEA = oq.Idlinea
    End Function

    Public Function BuscaProducto(ByVal p As MotorPromocionesProductos_BE) As Boolean
        Return p.CODIGO_PRODUCTO = oq.Codigo_padre AndAlso p.EsListaBlanca
    End Function

    Public Function BuscaProductoListaNegra(ByVal p As MotorPromocionesProductos_BE) As Boolean
        Return p.CODIGO_PRODUCTO = oq.Codigo_padre AndAlso Not p.EsListaBlanca
    End Function

    Public Function BuscaMarca(ByVal m As MotorPromociones_BE.MarcasBE) As Boolean
        Return oq.TieneMarcaParametrizada(m)
    End Function
End Class
