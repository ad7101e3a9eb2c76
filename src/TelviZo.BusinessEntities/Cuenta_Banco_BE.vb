''' <summary>
''' Describes a bank account together with the cash-register, printing and document-numbering
''' settings attached to it, plus detail rows linking it to plan accounts. Flags are strings, not
''' Booleans, so the values they accept are set by whatever code reads and writes them.
''' </summary>
Public Class Cuenta_Banco_BE
    Public Property Puerto_Impresion As String
    Public Property Flag_Touch_Panel As String
    Public Property Serie_Impresora As String
    Public Property observacion_documentos As String
    ''' <summary>
    ''' The electronic series and current number are kept apart from the plain Numero_serie and
    ''' Numero_actual pair further down.
    ''' </summary>
    Public Property Serie_documento_electronico As Integer
    Public Property Numero_actual_electronico As Integer

    Public Property Idsucursal As Integer

    Public Property Flag_ticket As String
    Public Property Codigo_Banco As String
    Public Property Cuenta_Banco As String
    Public Property Descripcion As String
    Public Property Codigo_Moneda As String
    Public Property Flag_Recibo As String
    Public Property Flag_Chequera As String
    Public Property Flag_Pos As String
    Public Property Flag_Caja_Chica As String
    Public Property Nombre_PC_Caja As String
    Public Property Flag_Cheque_Gerencia As String
    Public Property IdAuditoria As Integer
    Public Property Codigo_Estado As String
    Public Property Flag_Pago_Masivo As String
    Public Property Detalles As List(Of DetalleBE)
    Public Property Numero_actual As Integer
    Public Property Numero_serie As Integer
    ''' <summary>
    ''' Details key on Codigo_Banco plus Cuenta_Banco rather than on a numeric id, and carry both
    ''' Cuenta and Cuenta_ME.
    ''' </summary>
    Public Class DetalleBE
        Public Property Codigo_Banco As String
        Public Property Cuenta_Banco As String
        Public Property IdPlanContable As Integer
        Public Property Cuenta As String
        Public Property Cuenta_ME As String
        Public Property IdAuditoria As Integer
        Public Property Codigo_Estado As String

     End Class
End Class
