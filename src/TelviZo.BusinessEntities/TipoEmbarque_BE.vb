''' <summary>
''' Holds one shipment-type record as plain auto-implemented properties, with no validation or
''' behavior.
''' </summary>
Public Class TipoEmbarque_BE

#Region "*** PROPIEDADES ***"

    Property idTipo_Embarque As Integer

    Property concepto As String
    Property abreviado As String
    Property idauditoria As Integer
    Property codigo_estado As String

#End Region

#Region "*** ATRIBUTOS ***"

#End Region

End Class
