''' <summary>
''' Holds a record of values as read/write auto-properties with no logic. Codigo_Sucursal is 0 and
''' each String property is Nothing until assigned.
''' </summary>
Public Class Sucursal_Empresa_BE

    Public Property Codigo_Sucursal As Integer
    Public Property Sucursal As String
    Public Property Server As String
    Public Property Usuario As String
    Public Property PWD As String
    Public Property DB As String
    Public Property Flag_Pos As String
    Public Property Codigo_Estado As String
    Public Property Flag_Conecto As String
    Public Property Version_SQL As String
End Class
