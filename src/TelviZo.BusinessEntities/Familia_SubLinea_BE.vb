''' <summary>
''' Sublinea de la familia de productos, con sus cuentas contables y su comprador.
''' </summary>
Public Class Familia_SubLinea_BE

    Public Property Usuario_comprador As String
    Public Property IdAuditoria As Integer
    Public Property SubLinea As String
    Public Property Secuencia_sublinea As Integer
    Public Property Abreviado As String
    Public Property Codigo_Estado As String
    ''' <summary>
    ''' Idcategoria, Idlinea and IdsubLinea are separate Integers with no link checked here; each
    ''' reads 0 when never set.
    ''' </summary>
    Public Property Idcategoria As Integer
    Public Property Idlinea As Integer
    Public Property IdsubLinea As Integer
    Public Property IdClase_SUNAT As Integer
    ''' <summary>
    ''' The Cuenta_ texts are not tied to Idplancontable by this class.
    ''' </summary>
    Public Property Cuenta_activo As String
    Public Property Cuenta_compra As String
    Public Property Cuenta_venta As String
    Public Property Cuenta_gasto As String
    Public Property Cuenta_costo As String
    Public Property Idplancontable As Integer

End Class
