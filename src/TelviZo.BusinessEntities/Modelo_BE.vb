''' <summary>
''' Plain data holder; Codigo_Modelo defaults to 0 and the String members to Nothing.
''' </summary>
Public Class Modelo_BE
    Public Property Codigo_Modelo As Integer
    Public Property Modelo As String
    Public Property Abreviado As String
    Public Property Codigo_Estado As String
    Public Property Flag_Sicroniza As String
End Class
