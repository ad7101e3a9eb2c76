' Pairs a status and message with a list of untyped items that callers must cast.
Namespace API.EC
    Public Class RespuestaRoot
        Public Property status As String
        Public Property message As String
        Public Property data As List(Of Object)
    End Class
End Namespace
