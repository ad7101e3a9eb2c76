''' <summary>
''' Holds one responsible-party record, linked to a phase through IdFase, as plain properties
''' without logic.
''' </summary>
Public Class Fase_Responsable_BE

#Region "*** PROPIEDADES ***"

    Property idresponsable As Integer

    Property IdFase As Integer
    Property responsable As String

    Property codigo_estado As String
    Property idauditoria As Integer

#End Region

#Region "*** ATRIBUTOS ***"

#End Region

End Class
