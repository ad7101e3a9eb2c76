''' <summary>
''' Stock minimo y maximo de un producto en un local, para las reposiciones.
''' </summary>
Public Class ParametroMaximo_BE

    Public Property ParametroMaximo As Decimal
    Public Property IdLocal As Integer
    Public Property Codigo_Producto As String
    Public Property ParametroMinimo As Decimal

End Class
