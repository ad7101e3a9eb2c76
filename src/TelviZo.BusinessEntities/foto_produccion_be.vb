''' <summary>
''' Holds one photo as raw image bytes with its id and audit id.
''' </summary>
Public Class foto_produccion_be
#Region "*** PROPIEDADES ***"
    Property idfoto As Integer

    Property image As Byte()
    Property idauditoria As Integer

#End Region

#Region "*** ATRIBUTOS ***"


#End Region


End Class
