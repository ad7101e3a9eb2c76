''' <summary>
''' Minimo y maximo de un producto en un local para la reposicion automatica.
''' </summary>
Public Class ReposicionesParametrosAuto_BE

    Public Property IdParametro_Auto As Integer
    Public Property Codigo As String
    Public Property Codigo_Producto As String
    Public Property Metodo As String
    Public Property Min As Decimal
    Public Property Max As Decimal
    Public Property Observaciones As String
    Public Property IdLocal As Integer

End Class
