''' <summary>
''' Patronista de produccion.
''' </summary>
Public Class Patronistas_BE

    Public Property patronista As String
    Public Property abreviado As String
    Public Property codigo_estado As String
    Public Property idauditoria As Integer
    ''' <summary>
    ''' codigo_patronista is a String here; OrdenDesarrollo_BE stores CODIGO_PATRONISTA as an
    ''' Integer.
    ''' </summary>
    Public Property codigo_patronista As String

End Class
