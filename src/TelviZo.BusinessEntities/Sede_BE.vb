''' <summary>
''' Holds a Sede with its status and a Detalles list of DetalleBE location rows. Each row carries
''' its own Codigo_Estado, separate from the parent's. The list starts as Nothing.
''' </summary>
Public Class Sede_BE
    Public Property Codigo_Sede As Integer
    Public Property Sede As String
    Public Property Codigo_Estado As String
    Public Property Detalles As List(Of DetalleBE)

    Public Class DetalleBE
        Public Property Codigo_Ubicacion As Integer
        Public Property Ubicacion As String
        Public Property Abreviado As String
        Public Property Codigo_Estado As String
    End Class

End Class
