''' <summary>
''' Flat record of bank, account, document and series codes with Numero_Actual and Renglones
''' counters. The integers default to zero and the strings to Nothing.
''' </summary>
Public Class Caja_Banco_Documento_BE
    Public Property Codigo_Banco As String
    Public Property Cuenta_Banco As String
    Public Property Codigo_Documento As String
    Public Property Codigo_Serie As String
    Public Property Serie As String
    Public Property Numero_Actual As Integer
    Public Property Renglones As Integer
    Public Property Predeterminado As String
    Public Property Codigo_Estado As String
End Class
