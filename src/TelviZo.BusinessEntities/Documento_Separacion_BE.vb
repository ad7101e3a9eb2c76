''' <summary>
''' Holds a document header with date, document, auxiliary, currency, tax, discount, total and
''' separation amounts, plus bank and pickup-date fields, along with two child lists. Detalles holds
''' per-product rows with quantity, price, discount and amounts, keeping a real price and discount
''' next to the applied ones. Movimientos holds rows that each carry their own date, exchange rate,
''' currency, total and a Codigo_Movimiento_Caja. No property computes or checks anything, so header
''' totals match the row sums only if callers keep them in step. Both lists are Nothing until
''' assigned, and unset Date properties hold Date.MinValue.
''' </summary>
Public Class Documento_Separacion_BE

    ' Encabezado Venta
    Public Property Codigo_Movimiento_Sep As Integer
    Public Property Fecha As Date
    Public Property Codigo_Documento As String
    Public Property Documento As String
    Public Property Tipo_Auxiliar As String
    Public Property Codigo_Auxiliar As Integer
    Public Property Descripcíon_Auxiliar As String
    Public Property Codigo_Moneda As String
    Public Property Porcentaje_Impuesto As Decimal
    Public Property Importe_SubTotal As Decimal
    Public Property Importe_Impuesto As Decimal
    Public Property Importe_Descuento As Decimal
    Public Property Importe_Total As Decimal
    Public Property Importe_Separacion As Decimal
    Public Property Codigo_Estado As String
    Public Property Codigo_Cajero_Venta As Integer
    Public Property Tipo_Cambio As Decimal
    Public Property Porcentaje_Descuento As Decimal
    Public Property Codigo_Guia_Almacen As Integer
    Public Property Codigo_Almacen As String
    Public Property Motivo_Anulacion As String
    Public Property Codigo_Banco As String
    Public Property Cuenta_Banco As String
    Public Property Fecha_Recojo As Date
    Public Property IdAuditoria As Integer

    ' BE REalacionado
    Public Property Detalles As List(Of DetalleBE)
    Public Property Movimientos As List(Of MovimientoBE)

    Public Class DetalleBE
        Public Property Secuencia As Integer
        Public Property Codigo_Detalle As Integer
        Public Property Codigo_Producto As String
        Public Property Cantidad As Decimal
        Public Property Precio_Unitario As Decimal
        Public Property Porcentaje_Descuento As Decimal
        Public Property Importe_SubTotal As Decimal
        Public Property Importe_Impuesto As Decimal
        Public Property Importe_Total As Decimal

        Public Property Codigo_Vendedor As Integer
        Public Property Cantidad_Regalo As Decimal
        Public Property Precio_Unitario_Real As Decimal
        Public Property Porc_Descuento_Real As Decimal
        Public Property Glosa_Descuento As String
    End Class

    Public Class MovimientoBE
        Public Property Secuencia_Movimiento As Integer
        Public Property Fecha As Date
        Public Property Tipo_Cambio As Decimal
        Public Property Codigo_Forma_PagoVenta As String
        Public Property Codigo_Moneda As String
        Public Property Importe_Total As Decimal
        Public Property Codigo_Documento As String
        Public Property Documento As String
        Public Property Codigo_Movimiento_Caja As Integer
    End Class

End Class
