''' <summary>
''' Holds a location type's identifier, text name and integer level, with no validation.
''' </summary>
Public Class TipoLocalizacion_BE

    Public Property IdTipo_Localizacion As Integer
    Public Property Tipo_Localizacion As String
    Public Property Nivel As Integer
End Class
