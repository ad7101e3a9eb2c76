''' <summary>
''' Holds one lookup row with a code, description, percentage, cap and editability flags, and has no
''' logic; the flags are plain Strings, not Booleans.
''' </summary>
Public Class Detraccion_Tipo_Bien_Servicio_BE
    Public Property Codigo_Detraccion As String
    Public Property Descripcion As String
    Public Property Porcentaje As Decimal
    Public Property Flag_Editar_Porcentaje As String
    Public Property Flag_Editar_Importe As String
    Public Property Codigo_Estado As String
    Public Property IdAuditoria As Integer
    Public Property Tope_Detraccion As Decimal
End Class
