''' <summary>
''' Importes de cabecera de una venta, sobre el documento de caja. DocumentoVenta_BE lo hereda, y
''' los formularios de venta lo leen con DirectCast(BE, Venta).
''' </summary>
Public Class Venta
    Inherits Documento_Caja_BE

    Public Property IMPORTE_ICBPER As Decimal
    Public Property Importe_Residuo As Decimal

End Class

''' <summary>
''' Documento de venta del punto de venta: el documento de caja (Venta) con los datos propios de la
''' venta rapida. Sus lineas y movimientos son Documento_Caja_BE.DetalleBE y MovimientoBE.
''' </summary>
Public Class DocumentoVenta_BE
    Inherits Venta

    Public Property idcanal As Integer
    Public Property tipo_notacredito As Integer
    Public Property Flag_notacredito As String
    Public Property PuntosAplicados As Decimal
    Public Property Tipo_Identidad_Sunat As String
    Public Property flag_ventaRapida As String
    Public Property Motivo_Sunat As String
    Public Property Flag_pos As String
    Public Property flag_matricial As String
    Public Property Puntos_ganados As Decimal
    Public Property IdMotivo_Manual As Integer
    Public Property Tipo_Cambio_Venta As Decimal
    Public Property Codigo_documento_pos As String
    Public Property Fecha_Cancelacion As Date
    Public Property Codigo_punto_emision As Integer
    Public Property tipo_doc As String
    Public Property Importe_Total2 As Decimal
    Public Property Direccion_Entrega As String
    Public Property IDPROMOCION As Integer
    Public Property flag_precio_imponible As String
    Public Property Abreviado_documento As String
    Public Property TipoVenta As String
    Public Property documento_Ref_fecha As String
    Public Property sucursal_origen As Integer
    Public Property documento_ref_sucursal As String
    Public Property Numero_Serie_ref As Integer
    Public Property Referencia As String
    Public Property Nombre_Vendedor As String
    Public Property Descuentos As List(Of CabeceraDocumentoDetalleDescuento)
    Public Property valesconsumidos As List(Of ValesConsumidosBE)

    ''' <summary>
    ''' Descuento aplicado a un item del documento por una campania o promocion (idmotor).
    ''' </summary>
    Public Class CabeceraDocumentoDetalleDescuento

        Public Property idcampania As Integer
        Public Property importe_descuento As Decimal
        Public Property codigo_producto As String
        Public Property cantidad As Decimal
        Public Property idmotor As Integer
        Public Property idmotor2 As Integer
        Public Property PROCENTAJE1 As Decimal
        Public Property PROCENTAJE2 As Decimal
        Public Property importe_descuento1 As Decimal
        Public Property importe_descuento2 As Decimal

    End Class

    ''' <summary>
    ''' Vale de consumo aplicado en el documento.
    ''' </summary>
    Public Class ValesConsumidosBE

        Public Property idvale As Integer
        Public Property numero_vale As String
        Public Property valesaplicados As Decimal

    End Class

End Class
