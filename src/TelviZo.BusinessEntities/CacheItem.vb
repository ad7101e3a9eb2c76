''' <summary>
''' Exposes the text "MARCAS" through a Shared field that any code can reassign.
''' </summary>
Public Class CacheItem
    Public Shared Marcas As String = "MARCAS"
End Class
