''' <summary>
''' Cantidad que cabe en un local por marca y linea.
''' </summary>
Public Class ReposicionesCubicajeLocal_BE

    Public Property IdLocal As Integer
    Public Property IdMarca As Integer
    Public Property IdLinea As Integer
    Public Property Cantidad As Decimal
    Public Property IdLocal_Cubicaje As Integer

End Class
