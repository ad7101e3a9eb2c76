''' <summary>
''' Categoria de la familia de productos, con sus cuentas contables y su comprador.
''' </summary>
Public Class Familia_Categoria_BE

    ''' <summary>
    ''' IdAuditoria and the other Integer ids read 0 when never set, since Integer is a value type.
    ''' </summary>
    Public Property IdAuditoria As Integer
    Public Property Usuario_comprador As String
    Public Property Categoria As String
    Public Property Codigo_Ubicacion As Integer
    Public Property Secuencia_categoria As Integer
    ''' <summary>
    ''' Flag_Predeterminado and Flag_Existencia are Strings, not Booleans, so this class accepts any
    ''' text in them.
    ''' </summary>
    Public Property Flag_Predeterminado As String
    Public Property Flag_Existencia As String
    Public Property Codigo_Estado As String
    Public Property Abreviado As String
    Public Property IdSegmento_Sunat As Integer
    ''' <summary>
    ''' Cuenta_activo to Cuenta_costo are free text, and Idplancontable is a separate Integer;
    ''' nothing here checks that the accounts belong to that plan.
    ''' </summary>
    Public Property Cuenta_activo As String
    Public Property Cuenta_compra As String
    Public Property Cuenta_venta As String
    Public Property Cuenta_gasto As String
    Public Property Cuenta_costo As String
    Public Property Idplancontable As Integer
    Public Property Codigo_Categoria As String

End Class
