''' <summary>
''' Documento de proveedor recibido y su programacion de pago. Es una provision (Provision_BE), y sus
''' lineas son Provision_BE.DetalleBE.
''' </summary>
Public Class Documento_Recepcion_BE
    Inherits Provision_BE

    Public Property Fecha_Emision As Date
    Public Property Flag_Anulado As String
    Public Property Flag_Programado As String
    Public Property Flag_Procesado As String
    Public Property Flag_Cancelado As String
    Public Property Flag_Rechazado As String
    Public Property Fecha_Vencimiento As Date
    Public Property Fecha_Recepcion As Date
    Public Property Codigo_ForPag As String
    Public Property Partida As String
    Public Property Fecha_Programacion As Date

End Class
