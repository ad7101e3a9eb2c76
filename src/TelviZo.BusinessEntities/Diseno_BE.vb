''' <summary>
''' Plain data holder with three String properties, each Nothing until assigned.
''' </summary>
Public Class Diseno_BE
    Public Property Codigo_Diseno As String
    Public Property Diseno As String
    Public Property Codigo_Estado As String
End Class
