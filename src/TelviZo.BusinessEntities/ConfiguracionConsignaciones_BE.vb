''' <summary>
''' Empty class with no members, so its instances carry no data.
''' </summary>
Public Class ConfiguracionConsignaciones_BE

End Class
