''' <summary>
''' Holds one port record as plain auto-implemented properties, with no validation or behavior.
''' </summary>
Public Class Puerto_BE

#Region "*** PROPIEDADES ***"

    Property idpuerto As Integer

    Property concepto As String
    Property abreviado As String
    Property idauditoria As Integer
    Property codigo_estado As String

#End Region

#Region "*** ATRIBUTOS ***"

#End Region

End Class
