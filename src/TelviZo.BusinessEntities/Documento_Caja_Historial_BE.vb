''' <summary>
''' Holds one cash document as a flat set of header properties: document, auxiliary, currency, tax,
''' discount, bank, gift and flag values. It also holds a list of nested movement rows, each with
''' its own date, currency, amount and reference fields. The class has no behaviour. Each property
''' keeps its language default until a caller sets it: 0 for numbers, Nothing for strings and the
''' list, and DateTime.MinValue for dates.
''' </summary>
Public Class Documento_Caja_Historial_BE

    Public Property Codigo_Movimiento_Caja As Integer
    Public Property Historial As Integer
    ''' <summary>
    ''' Codigo_Movimiento_Caja_Ref has the same Integer type as Codigo_Movimiento_Caja, so one row
    ''' can carry another row's code; it stays 0 when unset.
    ''' </summary>
    Public Property Codigo_Movimiento_Caja_Ref As Integer
    Public Property Fecha As DateTime
    Public Property Codigo_Documento As String
    Public Property Documento As String
    Public Property Tipo_Auxiliar As String
    Public Property Codigo_Auxiliar As Integer
    Public Property Descripcion_Auxiliar As String
    Public Property Codigo_Moneda As String
    Public Property Porcentaje_Impuesto As Decimal
    Public Property Importe_SubTotal As Decimal
    Public Property Importe_Impuesto As Decimal
    Public Property Importe_Descuento As Decimal
    Public Property Importe_Total As Decimal
    Public Property Importe_ACuenta As Decimal
    Public Property Codigo_Estado As String
    Public Property Codigo_Banco As String
    Public Property Cuenta_Banco As String
    Public Property Codigo_Cajero_Venta As Integer
    ''' <summary>
    ''' Tipo_Cambio is 0 unless assigned, so any code that divides by it must check for that first.
    ''' </summary>
    Public Property Tipo_Cambio As Decimal
    Public Property Porcentaje_Descuento As Decimal
    Public Property Motivo_Anulacion As String
    Public Property Codigo_Documento_Ref As String
    Public Property Documento_Ref As String
    ''' <summary>
    ''' Every Flag_ property here is a String rather than a Boolean. It holds whatever text the
    ''' source supplies, or Nothing when unset, and must be compared as text.
    ''' </summary>
    Public Property Flag_OtroLocal As String
    Public Property Flag_DocManual As String
    Public Property Total_Afecto As Decimal
    Public Property Total_InAfecto As Decimal
    Public Property Importe_InAfecto As Decimal
    Public Property Importe_Afecto As Decimal
    Public Property Codigo_Vendedor_Caja As Integer
    Public Property Codigo_Gift As Integer
    Public Property Flag_Adelanto As String
    Public Property Flag_Venta_Personal As String
    Public Property Flag_Enviado As String
    Public Property Documento_Venta_Gift As Integer
    Public Property Documento_Aplicacion_Gift As Integer
    Public Property Numero_Gift_Referencia As String
    Public Property Identidad_Auxiliar As String
    Public Property Codigo_Transaccion As Integer
    Public Property IGV_Adelantado As Decimal
    Public Property Flag_Delivery As String
    Public Property Codigo_Transaccion_Ref As Integer
    Public Property Flag_Modificado As String
    Public Property Flag_ReImpreso As String
    Public Property Flag_Anulado As String
    Public Property Flag_Eliminado As String
    ''' <summary>
    ''' Nothing until a caller assigns a list. Readers should check for Nothing before looping over
    ''' it.
    ''' </summary>
    Public Property Movimientos_Historial As List(Of MovimientoHistorialBE)

    ''' <summary>
    ''' The nested movement row repeats Fecha, Tipo_Cambio, Codigo_Moneda, Importe_Total and the
    ''' reference codes from the parent. Its values are kept separately from the parent's and are
    ''' not synchronised with them.
    ''' </summary>
    Public Class MovimientoHistorialBE
        Public Property Secuencia_Movimiento As Integer
        Public Property Fecha As DateTime
        Public Property Tipo_Cambio As Decimal
        Public Property Codigo_Forma_PagoVenta As String
        Public Property Codigo_Moneda As String
        Public Property Importe_Total As Decimal
        Public Property Codigo_Movimiento_Caja_Ref As Integer
        Public Property Flag_NC_Otro_Pos As String
        Public Property Documento_Ref_Otro_Pos As String
        Public Property Codigo_Vale As Integer
        Public Property Codigo_Devolucion As Integer
        Public Property Gift_Card As String
        Public Property Flag_Enviado As String
        Public Property Importe_Descuento_Planilla As Decimal
        Public Property DNI As String
        Public Property Cuotas As Integer
        Public Property Nombre_Trabajador As String
        Public Property Gift_Saldo As Decimal
        Public Property Codigo_Gift As Integer
        Public Property NC_Saldo As Decimal
        Public Property Codigo_Transaccion_Ref As Integer
        Public Property NC_Documento As String
        ''' <summary>
        ''' NC_Fecha and Gift_Fecha are non-nullable DateTime values, so an unset date reads as
        ''' DateTime.MinValue, not as Nothing.
        ''' </summary>
        Public Property NC_Fecha As DateTime
        Public Property NC_Origen As String
        Public Property NC_Punto_Emision As Integer
        Public Property Gift_Fecha As DateTime
        Public Property Flag_Actualizado As String
        Public Property Tarjeta_Cuotas As Integer
    End Class

End Class
