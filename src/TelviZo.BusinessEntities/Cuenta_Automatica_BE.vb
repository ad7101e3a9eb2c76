''' <summary>
''' Holds an automatic-account header and its detail rows; each row repeats IdCuentaAuto and pairs
''' it with a plan account's IdPlanContable and Cuenta.
''' </summary>
Public Class Cuenta_Automatica_BE
    Public Property IdCuentaAuto As Integer
    Public Property Cuenta_Automatica As String

    Public Property IdAuditoria As Integer
    Public Property Detalles As List(Of DetalleBE)

    Public Class DetalleBE
        Public Property IdCuentaAuto As Integer
        Public Property IdPlanContable As Integer

        Public Property Cuenta As String

        Public Property IdAuditoria As Integer
        Public Property Codigo_Estado As String
     End Class
End Class
