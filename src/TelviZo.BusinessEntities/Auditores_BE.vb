''' <summary>
''' Holds one auditor record as plain auto-implemented properties, with no validation or behavior of
''' its own.
''' </summary>
Public Class Auditores_BE

#Region "*** PROPIEDADES ***"

    Property codigo_auditor As Integer

    Property auditor As String
    Property codigo_estado As String
    Property idauditoria As Integer
    Property abreviado As String

#End Region

#Region "*** ATRIBUTOS ***"

#End Region

End Class
