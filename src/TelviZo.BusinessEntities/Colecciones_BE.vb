''' <summary>
''' Holds one collection record as plain auto-implemented properties; nothing here checks or links
''' the values.
''' </summary>
Public Class Colecciones_BE

#Region "*** PROPIEDADES ***"

    Property idcoleccion As Integer
    Property coleccion As String
    Property codigo_estado As String
    Property abreviado As String
    ''' <summary>
    ''' Typed as String here, whereas the sibling entities declare idauditoria as Integer.
    ''' </summary>
    Property idauditoria As String

#End Region

#Region "*** ATRIBUTOS ***"

#End Region

End Class
