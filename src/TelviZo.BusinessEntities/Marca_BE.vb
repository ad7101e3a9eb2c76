''' <summary>
''' Marca de productos.
''' </summary>
Public Class Marca_BE

    Public Property Marca As String
    Public Property Abreviado As String
    Public Property Codigo_Estado As String
    Public Property IdAuditoria As Integer
    ''' <summary>
    ''' Codigo_Marca is an Integer, while Codigo_Estado is kept as a String.
    ''' </summary>
    Public Property Codigo_Marca As Integer

End Class
