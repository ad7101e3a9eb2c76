''' <summary>
''' Groups the code, description and optional column names for a lookup, their matching Valor*
''' values, an Encontrado flag, a heading, table, condition, order and SQL text, and a
''' Definiciones.eBusqueda kind. Nothing here fills or checks these fields, so callers set every one
''' of them.
''' </summary>
Public Class Busqueda_BE

    Public Property TipoCodigoInteger As Boolean
    Public Property Codigo As String
    Public Property Descripcion As String
    Public Property Opcional As String

    Public Property Encontrado As Boolean
    Public Property Encabezado As String

    Public Property ValorCodigo As String
    Public Property ValorDescripcion As String
    Public Property ValorOpcional As String

    Public Property Tabla As String
    Public Property Condicion As String
    Public Property Orden As String

    Public Property Valor As String
    Public Property TituloBusqueda As String
    Public Property Formulario As String
    Public Property TipoBusqueda As Definiciones.eBusqueda

    Public Property SQL As String

End Class
