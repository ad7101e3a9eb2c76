''' <summary>
''' Grupo de la familia de productos (ultimo nivel, bajo la sublinea).
''' </summary>
Public Class Familia_Grupo_BE

    Public Property Usuario_comprador As String
    Public Property Secuencia_grupo As Integer
    Public Property Grupo As String
    Public Property Abreviado As String
    Public Property Codigo_Estado As String
    Public Property IdAuditoria As Integer
    Public Property Idcategoria As Integer
    Public Property Idlinea As Integer
    Public Property IdsubLinea As Integer
    Public Property Idgrupo As Integer

End Class
