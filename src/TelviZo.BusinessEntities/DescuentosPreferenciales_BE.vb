''' <summary>
''' Descuentos preferenciales por marca, por marca y categoria, y las excepciones por
''' caracteristica, item y cliente.
''' </summary>
Public Class DescuentosPreferenciales_BE

    Public Property idpersona As Integer
    Public Property codigo_estado As String
    Public Property flag_por_tienda As String
    Public Property porc_descuento As Decimal
    Public Property marcas As List(Of MarcasBE)
    Public Property marca_categoria As List(Of MarcaCategoriaBE)
    Public Property marca_categoria_item As List(Of MarcasCategoriaItemBE)

    ''' <summary>
    ''' Descuento de una marca.
    ''' </summary>
    Public Class MarcasBE

        Public Property codigo_marca As Integer
        Public Property porc_descuento As Decimal

    End Class

    ''' <summary>
    ''' Descuento de una categoria dentro de una marca.
    ''' </summary>
    Public Class MarcaCategoriaBE

        Public Property codigo_marca As Integer
        Public Property idcategoria As Integer
        Public Property porc_descuento As Decimal

    End Class

    ''' <summary>
    ''' Excepcion: item de una caracteristica que no lleva descuento para un cliente.
    ''' </summary>
    Public Class MarcasCategoriaItemBE

        Public Property IDCARACTERISTICA As Integer
        Public Property IDITEM As Integer
        Public Property IDPERSONA As Integer

    End Class

End Class
