''' <summary>
''' Holds a sustento type keyed by the string Codigo_Sustento.
''' </summary>
Public Class SRI_Sustento_Comprobante_BE
    Public Property Codigo_Sustento As String
    Public Property Tipo_Sustento As String
    Public Property Codigo_Estado As String
    Public Property IdAuditoria As Integer
End Class
