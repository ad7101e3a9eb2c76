''' <summary>
''' Plain record of codes, names, a status, and template and audit identifiers, with no validation
''' or behaviour.
''' </summary>
Public Class Caja_Banco_BE

    Public Property Codigo_Banco As String
    Public Property Caja_Banco As String
    Public Property Abreviado As String
    Public Property Codigo_Estado As String
    Public Property Codigo_AFP As String
    Public Property IdAuditoria As Integer
    Public Property IdPlantilla As Integer

End Class
