''' <summary>
''' One location row: an Integer code and four strings, each unset by default.
''' </summary>
Public Class Ubicacion_BE
    Public Property Codigo_Ubicacion As Integer
    Public Property Ubicacion As String
    Public Property Abreviado As String
    Public Property Codigo_Estado As String
    Public Property Puerto_Impresion As String
End Class
