' Carries one header record together with two child collections: detail lines in Detalles and
' status entries in kardexEstados. All members are auto-properties with no validation, defaults or
' logic. Numeric and Date fields start at their type defaults and String and List fields start as
' Nothing. No member reads or updates another, so whatever fills the object decides which fields
' are meaningful and keeps related fields consistent.
Imports System

Public Class Kardex_BE

    Private _serie_Documento_Factura As String

    Public Property IDOT As Integer
    Public Property idempresa As Integer
    Public Property comprobante As String
    Public Property idvoucher As Integer
    Public Property idauditoria_voucher As Integer
    Public Property flag_precio_imponible As String
    Public Property idkardex_origen_transito As Integer
    Public Property idkardex_origen_transito_idkardex_origen As Integer
    Public Property idreposicion As Integer
    Public Property idreposicion_origen As Integer
    Public Property folio As String
    ''' <summary>
    ''' The list is never created here and stays Nothing until assigned, so code that appends
    ''' entries must first assign a new List. Each entry holds its own idkardex, and nothing ties it
    ''' to this header's IdKardex.
    ''' </summary>
    Public Property kardexEstados As List(Of DetalleIdKardexEstadosBE)
    Public Property NroSecuencia As Integer
    Public Property IDECOMMERCE As Integer
    Public Property IDORDER As Integer

    ''' <summary>
    ''' FechaStr is stored separately from Fecha, and fecha_trasladoStr separately from
    ''' Fecha_traslado. Setting the Date property does not fill the string, and setting the string
    ''' does not fill the Date, so a consumer reading either form sees only what was set explicitly.
    ''' </summary>
    Public Property FechaStr As String
    Public Property fecha_trasladoStr As String
    Public Property MaquinaCreacion As String
    Public Property UsuarioCreacion As String
    Public Property Numero_Pedido As String
    Public Property Numero_Guia As String

    Public Property flagNoKardexDesc As String

    Public Property Flag_Requiere_Costo As String
    Public Property Flag_Electronico As String

    Public Property PREFIJO_SERIE As String
    Public Property CODIGO_MOTIVO As String

    Public Property CODIGO_UBIGEO_ENTREGA As Integer
    Public Property PESO_BRUTO As Decimal


    Public Property flag_voucher As String
    Public Property idalmacen_origen As Integer

    Public Property idlocal As Integer
    Public Property idpersona_referencia2 As Integer
    Public Property Codigo_guia_alamcen As Integer
    Public Property Codigo_almacen As String
    Public Property Codigo_empresa As String
    Public Property Codigo_punto_emision As Integer
    ''' <summary>
    ''' Date is a value type, so an unset Fecha_traslado or Fecha holds Date.MinValue rather than
    ''' Nothing. A check for a missing date must compare against that value.
    ''' </summary>
    Public Property Fecha_traslado As Date
    Public Property Codigo_documento_destino As String
    Public Property Codigo_produccion As Integer
    Public Property Flag_separacion As String

    Public Property Idinventario As Integer
    Public Property Idkardex_consignacion As Integer


    Public Property Idliqconripley As Integer
    Public Property Idpersona_referencia As Integer
    Public Property Idsucursal_referencia As Integer
    Public Property Idtransformacion As Integer
    Public Property Modo_impresion As Integer

    Public Property Tipo_movimiento As String
    Public Property Usuario_creador As String
    Public Property Idconsignacion As Integer
    Public Property Idvendedor As Integer
    Public Property Codigo_forpag As String
    Public Property Flag_consignacion As String
    Public Property Idobra As Integer
    Public Property Idkardex_destino As Integer
    Public Property Idalmacen_destino As Integer
    Public Property Direccion_entrega As String
    Public Property Glosa As String
    Public Property Idkardex_origen As Integer
    Public Property Idtransaccion As Integer

    Public Property IdKardex() As Integer
    Public Property IdAlmacen() As Integer
    Public Property Codigo_Documento() As String
    Public Property Numero_Serie() As Integer
    Public Property Numero_Documento() As Integer
    Public Property Fecha() As Date

    Public Property Nombre() As String
    Public Property Codigo_Estado() As String
    Public Property Codigo_Estado_Cabecera() As String
    Public Property IdMovimiento() As Integer
    Public Property Tipo_Persona() As Integer
    Public Property IdPersona() As Integer
    Public Property IdAuditoria() As Integer

    Public Property Tipo_Cambio_Almacen() As Decimal
    Public Property Codigo_Moneda() As String
    Public Property Flag_Recepcionado() As String
    Public Property Obs_Recepcionado() As String
    Public Property Codigo_Documento_Factura() As String
    ''' <summary>
    ''' The invoice number is a String while Numero_Documento is an Integer, so matching the two
    ''' needs an explicit conversion. Leading zeros or non-digit text in this field would survive
    ''' here but not in the Integer.
    ''' </summary>
    Public Property Numero_Documento_Factura() As String
    Public Property Codigo_Transportista() As Integer


    ''' <summary>
    ''' Like kardexEstados, this list starts as Nothing and must be assigned before lines are added
    ''' or it is enumerated.
    ''' </summary>
    Public Property Detalles() As List(Of DetalleBE)
    Public Property Idmaquinaria() As Integer
    Public Property Iddistribucion() As String

    ''' <summary>
    ''' Holds one detail line. Its Idkardex is a separate value from the parent's IdKardex, and no
    ''' code here keeps the two equal.
    ''' </summary>
    Public Class DetalleBE

        Public Property IdPersona() As Integer
        Public Property Costo_porcentaje() As Decimal
        Public Property idpedido As Integer
        Public Property iditem_frente As Integer
        Public Property numero_lote As String
        Public Property flag_consignacion As String
        Public Property idtransaccion As Integer

        Public Property flag_gasto_envio As String



        Public Property Codigo_guia_alamcen As Integer
        Public Property Codigo_almacen As String
        Public Property Codigo_empresa As String

        Public Property Codigo_producto_conversion As String
        Public Property Costo_MovimientoD As Decimal

        Public Property Idguia As Integer
        Public Property Idseparacion As Integer

        Public Property Valor_manual As String
        Public Property Glosa_detalle As String
        Public Property Idkardex() As Integer
        Public Property Idkardex_referencia() As Integer
        Public Property Flag_inafecto As String
        Public Property Porc_descuento As Decimal
        ''' <summary>
        ''' Importe_subtotal, Importe_impuesto and Importe_total are stored independently. Nothing
        ''' computes the total from the other two, or any amount from Cantidad, Precio_Unitario or
        ''' Porc_descuento, so whoever sets them must keep them consistent.
        ''' </summary>
        Public Property Importe_subtotal As Decimal
        Public Property Importe_impuesto As Decimal
        Public Property Importe_total As Decimal

        Public Property Idmovimiento() As Integer
        Public Property Idmaquinaria() As Integer
        ''' <summary>
        ''' Precio_venta is a Double while the other amounts are Decimal. Moving it into a Decimal
        ''' field needs an explicit conversion under Option Strict and can carry binary rounding,
        ''' for example 0.1 is not stored exactly as a Double.
        ''' </summary>
        Public Property Precio_venta() As Double

        Public Property Secuencia() As Integer
        Public Property Secuencia_Pedido() As Integer
        Public Property Fecha() As Date
        Public Property Codigo_UniMed() As String
        Public Property Cantidad() As Decimal
        Public Property Precio_Unitario() As Decimal
        Public Property Codigo_Producto() As String
        Public Property Costo_Movimiento() As Decimal
        Public Property Codigo_Estado() As String
        Public Property Codigo_Estado_Pedido() As String
        Public Property IdOrden() As Integer
        Public Property Cantidad_Atendida_Orden_Compra() As Decimal
        Public Property Cantidad_Atendida_Requerimiento() As Decimal
        Public Property IdRequerimiento() As Integer
        Public Property Partida() As String
        Public Property Idsolicitud() As Integer


    End Class

    ''' <summary>
    ''' Holds one status entry that belongs in a header's kardexEstados list, pairing an idkardex
    ''' with its codigo_estado, glosa and idauditoria.
    ''' </summary>
    Public Class DetalleIdKardexEstadosBE

        Public Property idkardex As Integer
        Public Property glosa As String
        Public Property idauditoria As Integer
        Public Property codigo_estado As String

    End Class


End Class
