''' <summary>
''' Pairs an integer state key with its text label, with no logic.
''' </summary>
Public Class Auditoria_Estado_BE

    ' propiedades
    Public Property IdEstado As Integer

    Public Property Estado As String

End Class
