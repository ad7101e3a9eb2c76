''' <summary>
''' Promocion del motor de promociones: su cabecera, sus banderas (PARAMETROS) y las listas que
''' limitan a quien y a que se aplica (categorias y lineas, productos, marcas, caracteristicas,
''' clientes por DNI, convenios por RUC, descuentos manuales y grupos). Las listas empiezan vacias.
''' </summary>
Public Class MotorPromociones_BE

    Public Property IDMOTOR As Integer
    Public Property IDMOTOR2 As Integer
    Public Property IDTIPO_PROMOCION As Integer
    Public Property TIPO_PROMOCION As String
    Public Property GLOSA As String
    Public Property DESCRIPCION As String
    Public Property CODIGO_ESTADO As String
    Public Property ESTADO As Boolean
    Public Property PORC_DESCUENTO_MINIMO As Decimal
    Public Property PRECIO_OFERTA As Decimal
    Public Property TOPEMAXIMO As Decimal
    Public Property CANTIDAD_TICKET As Integer
    Public Property CANTIDAD_TICKET_MAXIMO As Integer
    Public Property CANTIDAD_PAGO As Integer
    Public Property CANTIDAD_COMPRA As Integer
    Public Property CANTIDAD_MINIMA_UNIDADES As Integer
    Public Property ONOMASTICO_CANTIDAD_ITEMS_MAXIMO As Integer
    Public Property CODIGO_PRODUCTO As String
    Public Property FECHA_INICIO As Date
    Public Property FECHA_FIN As Date
    Public Property flag_inafecto As String
    Public Property flag_pago_puntos As String
    ''' <summary>Tickets del cliente con la promocion (Cantidad) y su maximo (MaxCantidad, 0 sin limite).</summary>
    Public Property Cantidad As Integer
    Public Property MaxCantidad As Integer

    Public Property PARAMETROS As New ParametrosBE
    Public Property CATEGORIASLINEAS As New List(Of MotorPromocionesCategoriasLineas_BE)
    Public Property CATEGORIASLINEAS2 As New List(Of MotorPromocionesCategoriasLineas2_BE)
    Public Property PRODUCTO As New List(Of MotorPromocionesProductos_BE)
    Public Property PRODUCTO2 As New List(Of MotorPromocionesProductos2_BE)
    Public Property MARCAS As New List(Of MarcasBE)
    Public Property CARACTERISTICAS As New List(Of CaracteristicasBE)
    Public Property DNI As New List(Of MotorPromocionesDNI_BE)
    Public Property CONVENIO As New List(Of MotorPromocionesConvenio_BE)
    Public Property MANUALES As New List(Of MotorPromocionesManuales_BE)
    Public Property GRUPO As New List(Of MotorPromocionesGrupo_BE)

    ''' <summary>
    ''' Banderas "S"/"N" de la promocion: que listas se revisan y si son blancas o negras.
    ''' </summary>
    Public Class ParametrosBE
        Public Property FLAG_GLOBAL As String
        Public Property FLAG_DNI As String
        Public Property FLAG_CONVENIOS As String
        Public Property FLAG_CATEGORIAS As String
        Public Property FLAG_CATEGORIAS2 As String
        Public Property FLAG_MARCA As String
        Public Property FLAG_TEMPORADAS As String
        Public Property FLAG_TIPOCOMPRA As String
        Public Property FLAG_TIPO_COMPRA As String
        Public Property FLAG_LISTA_PRODUCTOS As String
        Public Property FLAG_LISTA_PRODUCTOS2 As String
        Public Property FLAG_LISTA_NEGRA As String
        Public Property FLAG_LISTA_PRECIO_OFERTA As String
        Public Property FLAG_2DO_PRODUCTO As String
        Public Property FLAG_GRATIS As String
        Public Property FLAG_VALE_GENERICO As String
        Public Property CODIGO_VALE_GENERICO As String
    End Class

    Public Class MarcasBE
        Public Property IDMARCA As Integer
    End Class

    ''' <summary>
    ''' Caracteristica (temporada, tipo de compra ...) que la promocion incluye o excluye.
    ''' </summary>
    Public Class CaracteristicasBE
        Public Property ID As Integer
        Public Property IDCARACTERISTICA As Integer
        Public Property NOMBRE_CARACTERISTICA As String
        Public Property IDLISTAITEMS As Integer
        Public Property IDVALORCARACTERISTICA As String
        Public Property IDLINEA As Integer
    End Class

End Class

''' <summary>
''' Descuento de una promocion para un convenio (empresa por RUC), con su tope.
''' </summary>
Public Class MotorPromocionesConvenio_BE
    Public Property RUC As String
    Public Property DESCUENTO As Decimal
    Public Property TOPEMAXIMO As Decimal
End Class

''' <summary>
''' Categoria y linea a las que se aplica una promocion.
''' </summary>
Public Class MotorPromocionesCategoriasLineas_BE
    Public Property IDCATEGORIA As Integer
    Public Property IDLINEA As Integer
    Public Property DESCUENTO As Decimal
End Class

''' <summary>
''' Linea del segundo producto de una promocion, con su descuento o precio de oferta.
''' </summary>
Public Class MotorPromocionesCategoriasLineas2_BE
    Public Property IDLINEA As Integer
    Public Property DESCUENTO As Decimal
    Public Property PRECIO_OFERTA As Decimal
End Class

''' <summary>
''' Producto de una promocion; EsListaBlanca dice si se incluye (True) o se excluye.
''' </summary>
Public Class MotorPromocionesProductos_BE
    Public Property CODIGO_PRODUCTO As String
    Public Property TIPO_PROMOCION As String
    Public Property DESCUENTO As Decimal
    Public Property PRECIO_OFERTA As Decimal
    Public Property EsListaBlanca As Boolean
End Class

''' <summary>
''' Segundo producto de una promocion, con su descuento o precio de oferta.
''' </summary>
Public Class MotorPromocionesProductos2_BE
    Public Property CODIGO_PRODUCTO As String
    Public Property DESCUENTO As Decimal
    Public Property PRECIO_OFERTA As Decimal
End Class

''' <summary>
''' Cliente (IDPERSONA) al que se limita una promocion.
''' </summary>
Public Class MotorPromocionesDNI_BE
    Public Property IDPERSONA As Integer
    Public Property DESCUENTO As Decimal
End Class

''' <summary>
''' Descuento manual que una promocion autoriza.
''' </summary>
Public Class MotorPromocionesManuales_BE
    Public Property IDMOTOR As Integer
    Public Property DESCRIPCION As String
End Class
