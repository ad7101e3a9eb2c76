''' <summary>
''' Programacion de pago de documentos recibidos, por proyecto.
''' </summary>
Public Class Documento_Recepcion_Programacion_BE

    Public Property Flag_Aprobado As String
    Public Property IdProyecto As Integer
    Public Property IdAuditoria As Integer
    ''' <summary>
    ''' Fecha_Pago and Fecha_Entrega are value-type Date properties, so an unset one holds the
    ''' type's default date rather than Nothing.
    ''' </summary>
    Public Property Fecha_Pago As Date
    Public Property Glosa As String
    Public Property Numeracion_Proyecto As String
    Public Property Flag_Enviado As String
    Public Property Codigo_Estado As String
    Public Property Fecha_Entrega As Date
    Public Property Codigo_Programacion As String

End Class
