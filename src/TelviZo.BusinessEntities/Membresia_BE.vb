''' <summary>
''' Carries one membership record: dates, document and currency data, tax, discount and total
''' amounts, bank details, schedule and an audit id. Two nested classes describe attendance rows and
''' payment movements, held in the Asistencias and Movimientos lists. The class only stores values
''' and computes no amount from another, so any relation between subtotal, tax, discount and total
''' is up to the code that fills them.
''' </summary>
Public Class Membresia_BE

    Public Property Codigo_Admision As Int32
    Public Property Codigo_Membresia As Int32
    Public Property Fecha_Inicio As Date
    Public Property Fecha_Fin As Date
    Public Property Codigo_Matricula As Int32
    Public Property Fecha As Date
    Public Property Codigo_Documento As String
    Public Property Codigo_Moneda As String
    Public Property Porcentaje_Impuesto As Decimal
    Public Property Importe_SubTotal As Decimal
    Public Property Importe_Impuesto As Decimal
    Public Property Importe_Descuento As Decimal
    Public Property Importe_Total As Decimal
    Public Property Importe_ACuenta As Decimal
    Public Property Codigo_Estado As String
    Public Property Tipo_Cambio As Decimal
    Public Property Porcentaje_Descuento As Decimal
    Public Property Motivo_Anulacion As String
    ''' <summary>
    ''' [Boolean] is the bracket-escaped keyword and names the same type as Boolean.
    ''' </summary>
    Public Property Flag_DocManual As [Boolean]
    Public Property Numero_Serie As Int32
    Public Property Numero_Documento As Int32
    Public Property Codigo_Banco As String
    Public Property Cuenta_Banco As String
    Public Property Descripcion_Auxiliar As String
    Public Property Identidad_Auxiliar As String

    Public Property Codigo_Horario As Int32
    ''' <summary>
    ''' This is typed Date, so an unset value is Date.MinValue rather than Nothing, and the same
    ''' holds for every Date property in this class.
    ''' </summary>
    Public Property Horario_Inicio As Date
    Public Property Horario_Fin As Date
    Public Property Clases_Mes As Int32
    Public Property IdAuditoria As Int32

    ''' <summary>
    ''' This is a String, unlike the Boolean flags, so its allowed values are whatever text callers
    ''' use.
    ''' </summary>
    Public Property Flag_Dscto_Precio As String

    ''' <summary>
    ''' Attendance row where the scheduled and rescheduled start and end dates are kept as separate
    ''' pairs, next to Flag_Reprogramo.
    ''' </summary>
    Public Class AsistenciaBE

        Public Property Clase As Int32
        Public Property Codigo_Matricula As Int32

        Public Property Fecha_Inicio As Date
        Public Property Fecha_Fin As Date

        Public Property Flag_Asistio As Boolean
        Public Property Fecha_Reprogramo_Inicio As Date
        Public Property Fecha_Reprogramo_Fin As Date
        Public Property Flag_Reprogramo As Boolean

        Public Property IdProfesor As Int32
        Public Property Nivel As Int32

    End Class
    ''' <summary>
    ''' Movement row with its own currency and exchange rate, which this class does not tie to the
    ''' parent's Codigo_Moneda or Tipo_Cambio.
    ''' </summary>
    Public Class MovimientoBE
        Public Property Secuencia_Membresia As Int32
        Public Property Fecha As Date
        Public Property Tipo_Cambio As Decimal

        Public Property Codigo_Forma_PagoVenta As String

        Public Property Codigo_Moneda As String
        Public Property Importe_Total As Decimal

    End Class

    ''' <summary>
    ''' Neither list is initialized, so both are Nothing until a caller assigns them.
    ''' </summary>
    Public Property Asistencias As List(Of AsistenciaBE)
    Public Property Movimientos As List(Of MovimientoBE)

End Class
