''' <summary>
''' Five string properties for one color row, each Nothing until set.
''' </summary>
Public Class Color_Producto_BE
    Public Property Codigo_Color As String
    Public Property Color As String
    Public Property Codigo_Estado As String
    Public Property Color2 As String
    Public Property Filtro As String
End Class
