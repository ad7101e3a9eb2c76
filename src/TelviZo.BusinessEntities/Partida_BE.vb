''' <summary>
''' Represents a partida identified by the string Partida, with a Partida_Padre code and an Integer
''' Nivel, plus detail rows tying it to plan accounts.
''' </summary>
Public Class Partida_BE
    Public Property Partida As String
    Public Property Partida_Padre As String
    Public Property Partida_Nombre As String
    Public Property Nivel As Integer
    Public Property Ingreso_Egreso As String
    Public Property Codigo_Estado As String
    Public Property Flag_SubContrato As String
    Public Property Flag_Obra As String
    Public Property IdAuditoria As Integer
    Public Property Flag_Detraccion As String
    Public Property Codigo_Equivalente As String
    ''' <summary>
    ''' The partida itself holds one IdPlanContable, separate from the IdPlanContable and Cuenta
    ''' values carried by each detail row.
    ''' </summary>
    Public Property IdPlanContable As Integer

    Public Property Detalles As List(Of DetalleBE)
    Public Class DetalleBE
        Public Property Partida As String
        Public Property IdPlanContable As Integer
        Public Property Cuenta As String
        Public Property IdAuditoria As Integer
        Public Property Codigo_Estado As String
    End Class
End Class
