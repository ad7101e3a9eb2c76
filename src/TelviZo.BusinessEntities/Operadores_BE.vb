''' <summary>
''' Pairs an integer operator id with its name in a property-only record.
''' </summary>
Public Class Operadores_BE
    Property IdOperador As Integer

    Property Operador As String
End Class
