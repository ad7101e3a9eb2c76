''' <summary>
''' Holds one incident record with user, machine and module details, two timestamps, an optional
''' image as a byte array, and the message, stack trace, target site, inner exception and data of an
''' error, all as plain text.
''' </summary>
Public Class Incidencias_BE
    Public Property Idmodulo As Integer
    Public Property Email As String

    Public Property Codigo_estado As String
    Public Property Telefono_usuario As String
    Public Property fecha_atendido As DateTime
    Public Property fecha_emision As DateTime
    Public Property IP As String
    Public Property maquina As String
    Public Property codigo_usuario As String
    Public Property imagen As Byte()

    Property Data As String
    Property inner_exception As String
    Property target_site As String
    Property stack_trace As String
    Property message As String
    Property idincidencia As Integer
End Class
