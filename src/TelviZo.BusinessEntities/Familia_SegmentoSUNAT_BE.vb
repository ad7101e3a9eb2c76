''' <summary>
''' Segmento SUNAT al que se asocia una categoria de productos.
''' </summary>
Public Class Familia_SegmentoSUNAT_BE

    Public Property Codigo_Segmento As String
    Public Property Segmento_SUNAT As String
    Public Property Codigo_Estado As String
    Public Property IdAuditoria As Integer

End Class
