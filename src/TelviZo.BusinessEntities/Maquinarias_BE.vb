''' <summary>
''' Maquina registrada (codigo, marca, modelo y serie).
''' </summary>
Public Class Maquinarias_BE

    Public Property Descripcion As String
    Public Property Modelo As String
    Public Property Codigo_estado As String
    Public Property Codigo As String
    Public Property Marca As String
    Public Property Serie As String
    Public Property Idauditoria As Integer
    Public Property Idmaquinaria As Integer

End Class
