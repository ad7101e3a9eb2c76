''' <summary>
''' Carries a cross promotion's settings together with purchase and consumption fields, and has no
''' logic of its own. Rows for each branch and each category live in the nested classes and are
''' reached through the sucursales and categorias lists.
''' </summary>
Public Class PromocionesCruzadas_BE
    Public Property idpromocion_cruzada As Integer
    Public Property nom_promocion As String
    Public Property fecha_inicio As Date
    Public Property fecha_fin As Date
    Public Property titulo As String
    Public Property importe_minimo As Decimal
    Public Property flag_stock_max As String
    Public Property stock_max As Integer
    Public Property vigencia_inicio As Date
    Public Property vigencia_fin As Date
    Public Property idPersona As Integer
    Public Property idTransaccion As Integer
    Public Property idSucursal As Integer
    Public Property Fecha_Compra As Date
    Public Property Importe As Decimal
    Public Property Consumo_Actual As Integer
    ''' <summary>
    ''' Starts as Nothing until assigned, so callers must create the list before adding items to it.
    ''' </summary>
    Public Property sucursales As List(Of SucursalesBE)
    Public Property categorias As List(Of CategoriasBE)
    Public Property condiciones As String
    Public Property flag_entre_empresas As String
    Public Property flag_genera_vale As String
    Public Property importe_vale As Decimal
    Public Property cliente_opciones As Integer
    Public Property idmotivo_vale As Integer
    Public Property porc_vale As Decimal


    ''' <summary>
    ''' Each branch row keeps its own stock_max and consumo_actual, separate from the
    ''' promotion-level properties of the same names.
    ''' </summary>
    Public Class SucursalesBE
        Public Property idpromocion_sucursal As Integer
        Public Property idsucursal As Integer
        Public Property stock_max As Integer
        Public Property consumo_actual As Integer
    End Class

    Public Class CategoriasBE
        Public Property idpromocion_categoria As Integer
        Public Property idcategoria As Integer
    End Class
End Class
