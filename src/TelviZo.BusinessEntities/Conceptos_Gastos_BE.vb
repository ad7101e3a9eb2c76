''' <summary>
''' Pairs an integer identifier with a text value and holds no logic.
''' </summary>
Public Class Conceptos_Gastos_BE
    Public Property IdConcepto As Integer
    Public Property Concepto As String

End Class
