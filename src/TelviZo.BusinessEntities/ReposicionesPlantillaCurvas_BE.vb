''' <summary>
''' Curva de tallas: cantidad por talla para una marca y linea.
''' </summary>
Public Class ReposicionesPlantillaCurvas_BE

    Public Property IdMarca As Integer
    Public Property IdLinea As Integer
    Public Property IdTalla As Integer
    Public Property Cantidad As Decimal
    Public Property IdCurva As Integer

End Class
