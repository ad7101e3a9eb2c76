''' <summary>
''' Carries a header record with two lists of detail rows as plain auto-implemented properties, and
''' declares the row shapes as nested classes; it runs no logic of its own. Callers fill the header,
''' then build and assign the lists. Nothing ties header and detail values together here.
''' </summary>
Public Class Cierre_Caja_BE
    Public Property Codigo_Cierre_Caja As Integer
    ''' <summary>
    ''' An unset Date holds Date.MinValue, so a reader cannot tell "not assigned" from a real value
    ''' without checking for it.
    ''' </summary>
    Public Property Fecha As Date
    Public Property Codigo_Punto_Emision As Integer
    Public Property Codigo_Estado As String
    ''' <summary>
    ''' The flags are strings, not Boolean, so their allowed values are set by whatever code fills
    ''' them, not by this class.
    ''' </summary>
    Public Property Flag_Aprobado As String
    Public Property Flag_Contabilizado As String
    Public Property Anio_Contable As Integer
    Public Property Mes_Contable As Integer
    Public Property Libro_Contable As String
    Public Property Voucher_Contable As Integer
    ''' <summary>
    ''' This list has no initializer, so a new instance holds Nothing here; assign a List(Of
    ''' DetalleBE) before adding rows or reading Count.
    ''' </summary>
    Public Property Detalles As List(Of DetalleBE)
    ''' <summary>
    ''' This list also starts as Nothing and must be assigned before use.
    ''' </summary>
    Public Property Detalles_Cambio_Moneda As List(Of Detalle_CambioMoneda_BE)
    ''' <summary>
    ''' Outside this class it is referenced as Cierre_Caja_BE.DetalleBE, a different type from
    ''' ListaPrecio_BE.DetalleBE despite the shared name.
    ''' </summary>
    Public Class DetalleBE
        Public Property Secuencia As Integer
        Public Property Glosa As String
        Public Property Codigo_Moneda As String
        Public Property Codigo_Tipo_MovimientoCaja As String
        Public Property Codigo_Transaccion As Integer
        Public Property Tipo_Cambio As Decimal
        Public Property Indicador As Integer
        Public Property Importe As Decimal
        Public Property Flag_Automatico As String
        Public Property Flag_Transferencia_Banco As String
        Public Property Transferencia_Codigo_Banco As String
        Public Property Transferencia_Cuenta_Banco As String
    End Class

    Public Class Detalle_CambioMoneda_BE
        Public Property Secuencia As Integer
        Public Property Codigo_Cambio_Pos As Integer
        Public Property Glosa_Pos As String
        Public Property Moneda_Origen As String
        Public Property Moneda_Cambio As String
        Public Property Tipo_Cambio As Decimal
        Public Property Importe_Origen As Decimal
        Public Property Importe_Cambio As Decimal
    End Class

    ''' <summary>
    ''' It has the same members as Detalle_CambioMoneda_BE but is a separate type, so converting one
    ''' to the other means copying each property.
    ''' </summary>
    Public Class Detalle_Cuota_BE
        Public Property Secuencia As Integer
        Public Property Codigo_Cambio_Pos As Integer
        Public Property Glosa_Pos As String
        Public Property Moneda_Origen As String
        Public Property Moneda_Cambio As String
        Public Property Tipo_Cambio As Decimal
        Public Property Importe_Origen As Decimal
        Public Property Importe_Cambio As Decimal
    End Class

End Class
