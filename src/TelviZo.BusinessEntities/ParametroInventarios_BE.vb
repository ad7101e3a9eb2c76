''' <summary>
''' Parametros del modulo de inventarios.
''' </summary>
Public Class ParametroInventarios_BE

    Public Property Audit_costo_valorcoeficiente As String

End Class
