''' <summary>
''' Holds an identifier, a text type and an integer day estimate as plain properties.
''' </summary>
Public Class Incidentes_BE

    Public Property IdIncidentes As Integer
    Public Property Tipo_incidente As String
    Public Property Dias_estimados As Integer

End Class
