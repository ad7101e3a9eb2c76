''' <summary>
''' Five string properties for one movement type; Ingreso_Egreso is free text.
''' </summary>
Public Class Tipo_Movimiento_Caja_BE
    Public Property Codigo_Tipo_MovimientoCaja As String
    Public Property Tipo_MovimientoCaja As String
    Public Property Abreviado As String
    Public Property Ingreso_Egreso As String
    Public Property Codigo_Estado As String
End Class
