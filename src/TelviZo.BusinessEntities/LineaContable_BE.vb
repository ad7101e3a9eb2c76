''' <summary>
''' Linea contable: agrupa las cuentas de venta, compra, costo ... que toman los productos, por plan contable.
''' </summary>
Public Class LineaContable_BE

    Public Property descripcion As String
    Public Property abreviado As String
    Public Property codigo_tributario As String
    Public Property flag_contable As String
    Public Property flag_predeterminado As String
    Public Property codigo_estado As String
    Public Property detalles As List(Of DetalleBE)

    ''' <summary>
    ''' Cuentas de la linea para un plan contable.
    ''' </summary>
    Public Class DetalleBE

        Public Property idplancontable As Integer
        Public Property cuenta_vta As String
        Public Property cuenta_dvta As String
        Public Property cuenta_dscto As String
        Public Property cuenta_compra As String
        Public Property cuenta_activo As String
        Public Property cuenta_gasto As String
        Public Property cuenta_costo As String
        Public Property cuenta_consumo As String

    End Class

End Class
