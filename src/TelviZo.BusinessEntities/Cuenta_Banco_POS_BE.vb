''' <summary>
''' Plain data holder with settable properties and no logic or validation: unassigned String members
''' stay Nothing, while Idauditoria and Numero_Actual start at 0.
''' </summary>
Public Class Cuenta_Banco_POS_BE
    Public Property Idauditoria As Integer
    Public Property Codigo_Banco As String
    Public Property Cuenta_Banco As String
    Public Property Descripcion As String
    Public Property Serie_Impresora As String
    Public Property Serie_Documento As String
    Public Property Numero_Actual As Integer
    Public Property Nombre_PC_Caja As String
    Public Property Codigo_Estado As String
    Public Property Puerto_Impresion As String
    Public Property Flag_Touch_Panel As String
End Class
