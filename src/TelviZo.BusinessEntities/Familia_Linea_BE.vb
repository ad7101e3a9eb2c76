''' <summary>
''' Linea de la familia de productos (categoria > linea > sublinea > grupo), con sus cuentas
''' contables y su comprador.
''' </summary>
Public Class Familia_Linea_BE

    Public Property Linea As String
    Public Property IdAuditoria As Integer
    Public Property Usuario_comprador As String
    Public Property Secuencia_linea As Integer
    Public Property Abreviado As String
    Public Property Codigo_Estado As String
    Public Property IdFamilia_SUNAT As Integer
    Public Property Cuenta_activo As String
    Public Property Cuenta_compra As String
    Public Property Cuenta_venta As String
    Public Property Cuenta_gasto As String
    Public Property Cuenta_costo As String
    Public Property Idplancontable As Integer
    Public Property Idcategoria As Integer
    Public Property Idlinea As Integer

End Class
