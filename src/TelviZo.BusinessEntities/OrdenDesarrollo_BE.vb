''' <summary>
''' Orden de desarrollo de un producto (tela, patronista, taller) con sus materiales.
''' </summary>
Public Class OrdenDesarrollo_BE

    Public Property idauditoria As Integer
    Public Property codigo As String
    Public Property descripcion As String
    Public Property unidades As Integer
    Public Property FECHA_CREACION As Date
    Public Property IDCOLECCION As Integer
    ''' <summary>
    ''' CODIGO_MARCA is an Integer, the same type as Marca_BE.Codigo_Marca.
    ''' </summary>
    Public Property CODIGO_MARCA As Integer
    Public Property IDAUDITOR As Integer
    Public Property IDPERSONA As Integer
    Public Property ANCHO_TELA As Decimal
    Public Property CODIGO_TELA As String
    Public Property PROVEEDOR As String
    Public Property EMPAQUE As String
    Public Property PROCESO As String
    Public Property COMPOSICION As String
    ''' <summary>
    ''' CODIGO_PATRONISTA is an Integer here, while Patronistas_BE keeps codigo_patronista as a
    ''' String.
    ''' </summary>
    Public Property CODIGO_PATRONISTA As Integer
    Public Property idod As Integer
    Public Property IDFOTO As Integer
    Public Property codigo_estado As String
    Public Property IDEMPRESA As Integer
    Public Property USUARIO_CREACION As String
    ''' <summary>
    ''' detalles has no initializer, so it stays Nothing until a caller assigns a list. Check it
    ''' before iterating.
    ''' </summary>
    Public Property detalles As List(Of DetalleBE)

    ''' <summary>
    ''' Material de la orden de desarrollo.
    ''' </summary>
    Public Class DetalleBE

        Public Property codigo_producto As String
        Public Property descripcion As String
        ''' <summary>
        ''' cantidad is Decimal, so a material can take fractional amounts, unlike the Integer
        ''' unidades of the order.
        ''' </summary>
        Public Property cantidad As Decimal
        Public Property unimed As String
        Public Property costo_unitario As Decimal
        Public Property idcategoria As Integer

    End Class

End Class
