''' <summary>
''' Flat row that combines a stock separation, the order it belongs to and one product line in a
''' single object, using auto-implemented properties with no logic. CANTIDAD is Int32 here, so
''' fractional quantities cannot be held.
''' </summary>
Public Class SeparacionStock_BE

    Public Property IDSEPARACION As Int32
    Public Property IDSEPARACION_TIPO As Int32
    Public Property SEPARACION As Int32
    Public Property GLOSA As String

    Public property IDORDEN As Int32
    Public property NUMERO_ORDEN As Int32
    Public property CODIGO_ESTADO As String
    Public property ESTADO As String
    Public property FECHA_EMISION As DateTime
    Public property IDAUDITORIA As Int32

    Public property IDSECUENCIA as Int32
    Public Property CODIGO_PRODUCTO As String
    Public Property PRODUCTO As String
    Public Property CANTIDAD As Int32

End Class
