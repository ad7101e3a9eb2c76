''' <summary>
''' Flat record holding a Mesa code, name, abbreviation, status code and Codigo_Mozo, with no logic.
''' </summary>
Public Class Mesa_BE
    Public Property Codigo_Mesa As Integer
    Public Property Mesa As String
    Public Property Abreviado As String
    Public Property Codigo_Estado As String
    Public Property Codigo_Mozo As Integer
End Class
