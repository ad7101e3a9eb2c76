''' <summary>
''' Holds a parameter row in which both the flag and the maximum count are text.
''' </summary>
Public Class Parametro_Operaciones_BE
    Public Property IdParametro As Integer
    Public Property Flag_Cant_Max_Inc_Dia As String
    ''' <summary>
    ''' This is stored as String, so numeric use needs parsing.
    ''' </summary>
    Public Property Cant_Max_Incidentes_Dia As String
End Class
