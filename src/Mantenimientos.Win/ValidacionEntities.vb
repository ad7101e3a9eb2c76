''' <summary>
''' DatosValidacion holds person fields (dni, names) and company fields (ruc, razonSocial) side by
''' side as Strings, and Validacion pairs one of them with a message.
''' </summary>
Public Class DatosValidacion
    Public Property dni As String
    Public Property nombres As String
    Public Property apellidoPaterno As String
    Public Property apellidoMaterno As String
    Public Property ruc As String
    Public Property razonSocial As String
    Public Property nombreComercial As String
    Public Property tipo As String
    Public Property estado As String
    Public Property condicion As String
    Public Property direccion As String
    Public Property departamento As String
    Public Property provincia As String
    Public Property distrito As String
End Class

Public Class Validacion
    Public Property message As String
    ''' <summary>
    ''' This stays Nothing unless assigned, so callers must check it before reading fields.
    ''' </summary>
    Public Property data As DatosValidacion
End Class
