''' <summary>
''' Two plain data classes with public auto-properties and no logic: a response carrying a success
''' flag, a message and an optional sequence number, and a pending queue row.
''' </summary>
Public Class QueueApiResponse
    Public Property success As Boolean
    Public Property mensaje As String
    Public Property secuencial As Long?
End Class

''' <summary>
''' Property names mirror the queue columns used elsewhere: queue, idorder, txt, MAQUINA, IDHASH,
''' destination and idmessage.
''' </summary>
Public Class QueueMqPendiente
    Public Property IdQueue As Long
    Public Property Queue As String
    Public Property IdMessage As String
    Public Property IdOrder As Long
    Public Property IdEcomerce As Long
    Public Property Fecha As DateTime
    Public Property Destination As String
    Public Property Group As String
    Public Property Tipo As String
    Public Property Txt As String
    Public Property IdPersona As Integer
    Public Property Maquina As String
    Public Property IdHash As String
End Class
