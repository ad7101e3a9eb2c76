''' <summary>
''' Groups four card values; the last three are unparsed Strings.
''' </summary>
Public Class Puntos_Chic_BE
    Property idtarjeta As Integer
    Property porcentaje As String
    Property factor As String
    Property puntos_consumidos As String
End Class
