''' <summary>
''' Holds a retention concept keyed by a string code, with Porcentaje as a Decimal so the rate is
''' exact.
''' </summary>
Public Class SRI_Concepto_Retencion_BE
    Public Property Codigo_Concepto_Retencion As String
    Public Property Concepto_Retencion As String
    Public Property Porcentaje As Decimal
    Public Property IdAuditoria As Integer
    Public Property Codigo_Estado As String
End Class
