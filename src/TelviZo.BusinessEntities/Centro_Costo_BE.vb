''' <summary>
''' Carries a cost-center record as plain properties with three child lists: detail rows (which hold
''' their own accounting-destination rows), company links and factors. It has no behavior, and each
''' list stays Nothing until a caller assigns one.
''' </summary>
Public Class Centro_Costo_BE
    Public Property IdCC As Integer
    Public Property Descripcion As String
    Public Property IdAuditoria As Integer
    Public Property Codigo_Estado As String
    Public Property Detalles As List(Of DetalleBE)
    Public Property Empresas As List(Of EmpresaBE)
    Public Property Factores As List(Of FactorBE)
    ''' <summary>
    ''' Detail rows repeat the parent's Integer IdCC but also carry a string Centro_Costo key, and
    ''' name their parent through the string Centro_Costo_Padre rather than through IdCC.
    ''' </summary>
    Public Class DetalleBE
        Public Property IdCC As Integer
        Public Property Centro_Costo As String
        Public Property Descripcion As String
        Public Property Codigo_Alterno As String
        Public Property Centro_Costo_Padre As String
        Public Property IdAuditoria As Integer
        Public Property Codigo_Estado As String
        Public Property DestinosContables As List(Of DetalleDestinoContableBE)
        Public Class DetalleDestinoContableBE
            Public Property IdCC As Integer
            Public Property Centro_Costo As String
            Public Property IdPlanContable As Integer
            Public Property Debe_Auto As String
            Public Property Haber_Auto As String
            Public Property IdAuditoria As Integer
            Public Property Codigo_Estado As String
        End Class
    End Class


    Public Class EmpresaBE
        Public Property IdCC As Integer
        Public Property IdAuditoria As Integer
    End Class

    Public Class FactorBE
        Public Property IdFactor As Integer
        Public Property Factor As String
        Public Property Codigo_Estado As String
        ''' <summary>
        ''' IdAuditoria is a String here but an Integer everywhere else in this file, so copying it
        ''' between these classes needs a conversion.
        ''' </summary>
        Public Property IdAuditoria As String
        Public Property Abreviado As String
    End Class
End Class
