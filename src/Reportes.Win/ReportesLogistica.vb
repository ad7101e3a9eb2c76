' The purchasing and warehouse reports of Reportes.Win (orders, requests, parts, guides, kardex,
' rankings): each prints the fields its callers fill (see ReporteBase).
Imports DevExpress.XtraReports.UI

''' <summary>
''' RptOrdenCompraSyrator and RptOrdenCompraGaldabex inherit this layout unchanged, so any change to
''' the lists below reaches all three reports.
''' </summary>
Public Class RptOrdenCompra
    Inherits ReporteBase
    Public Sub New()
        ' usuario_aprobador sits here as a plain header field, where RptOrdenComprWelrorel shows
        ' it through a rich text instead. The fourth list is empty, and the fifth names
        ' cab_importe_subtotal through cab_observacion, none of which is a detail field.
        Disenar("Orden de compra", "documento,fecha,fecha_entrega,proveedor,proveedor_representante_ruc,proveedor_direccion,forma_pago,condicion_pago,moneda_oc,almacen_abreviado,solicitante,usuario_aprobador", "item,codigo_producto,producto,um,cantidad,precio_unitario,det_importe_total", "", "cab_importe_subtotal,cab_importe_descuento,cab_importe_impuesto,cab_importe_total,numeros_letras,cab_observacion")
    End Sub
End Class

''' <summary>
''' Compared with RptOrdenCompra, the header list swaps solicitante and usuario_aprobador for
''' comprador, and the approvers are added to the report header as a caption plus a bound rich text.
''' </summary>
Public Class RptOrdenComprWelrorel
    Inherits ReporteBase
    Public Sub New()
        Disenar("Orden de compra", "documento,fecha,fecha_entrega,proveedor,proveedor_representante_ruc,proveedor_direccion,forma_pago,condicion_pago,moneda_oc,almacen_abreviado,comprador", "item,codigo_producto,producto,um,cantidad,precio_unitario,det_importe_total", "", "cab_importe_subtotal,cab_importe_descuento,cab_importe_impuesto,cab_importe_total,numeros_letras,cab_observacion")
        ' The route's approvers: under Presupuestos a block of HTML (one name a line), which a rich text shows as such.
        Agregar(ReportHeader, New XRLabel With {.Text = "Usuario aprobador:"}, 0, 200)
        Dim aprobadores As New XRRichText With {.Name = "lb_usuario_aprobador"}
        ' A Nothing data source binds Html to the usuario_aprobador field of the report's own
        ' data. lbObra in Rpt_Canje_Letra_x_Cobrar binds proyecto the same way, but to Text.
        aprobadores.DataBindings.Add("Html", Nothing, "usuario_aprobador")
        ' The offsets follow the caption on the line above: the caption starts at 0 with 200, and
        ' this value starts at 200, so the two sit side by side.
        Agregar(ReportHeader, aprobadores, 200, 450, True)
    End Sub
End Class

''' <summary>Orden de compra, as RptOrdenCompra prints it.</summary>
Public Class RptOrdenCompraSyrator
    Inherits RptOrdenCompra
End Class

''' <summary>Orden de compra, as RptOrdenCompra prints it.</summary>
Public Class RptOrdenCompraGaldabex
    Inherits RptOrdenCompra
End Class

''' <summary>
''' Adds cajas and botellas between cantidad and precio_unitario. It drops moneda_oc from the header
''' and, like RptOrdenComprWelrorel, lists comprador rather than solicitante and usuario_aprobador.
''' </summary>
Public Class RptOrdenCompraTalratro
    Inherits ReporteBase
    Public Sub New()
        Disenar("Orden de compra", "documento,fecha,fecha_entrega,proveedor,proveedor_representante_ruc,proveedor_direccion,forma_pago,condicion_pago,almacen_abreviado,comprador", "item,codigo_producto,producto,um,cantidad,cajas,botellas,precio_unitario,det_importe_total", "", "cab_importe_subtotal,cab_importe_descuento,cab_importe_impuesto,cab_importe_total,numeros_letras,cab_observacion")
    End Sub
End Class

''' <summary>
''' Only three arguments are passed, so the quote request has neither a fourth nor a fifth list.
''' </summary>
Public Class RptProforma
    Inherits ReporteBase
    Public Sub New()
        Disenar("Solicitud de proforma", "idproforma,fecha_emision,proveedor,nombre_solicitante,correo_solicitante,telefono_solicitante,lugar_entrega,forma_pago,condiciones_pago,tiempo_entrega,deadline", "secuencia,codigo_producto,producto,unidad_medida,cantidad,obs")
    End Sub
End Class

Public Class RptCuadroComparativo
    Inherits ReporteBase
    Public XrPivotGrid1 As New XRPivotGrid With {.Name = "XrPivotGrid1"}
    Public Sub New()
        Disenar("Cuadro comparativo", "cuadro_numero,numero_proforma,usuario_solicitante,fecha_emision,glosa", "proveedor,codigo_producto,producto,unidad_medida,cantidad,simbolo_moneda,importe_total_item", "", "importe_total")
        ' The grid is given producto, proveedor_abreviado and importe_total_item.
        ' proveedor_abreviado is not among the detail fields above, so the bound data needs it in
        ' addition to proveedor.
        Cruce(XrPivotGrid1, "producto", "proveedor_abreviado", "importe_total_item")
    End Sub
End Class

Public Class Rpt_Solicitud
    Inherits ReporteBase
    Public Sub New()
        ' Unlike the purchase order, the fourth list is used here: it names importe_total_item,
        ' which is also the seventh detail field.
        Disenar("Solicitud de compra", "documento,fecha,fecha_entrega,titulo_uso,area_trabajo,almacen,solicitado_por,aprobado_por", "item,codigo_producto,producto,um,cantidad,precio_unitario,importe_total_item,obs_det", "importe_total_item")
    End Sub
End Class

Public Class Rpt_Requerimiento_Kardex
    Inherits ReporteBase
    Public Sub New()
        Disenar("Requerimiento", "documento,fecha,fecha_entrega,area_trabajo,almacen,proyecto,centro_costo,glosa", "item,codigo_producto,codigo_compra,producto,partida_nombre,cantidad", "cantidad")
    End Sub
End Class

Public Class RPTGuiaRemision
    Inherits ReporteBase
    Public XrPivotGrid1 As New XRPivotGrid With {.Name = "XrPivotGrid1"}
    Public Sub New()
        Disenar("Guía de remisión", "numero_guia,fecha_emision,fecha_traslado,destinatario,ruc,direccion_salida,direccion_entrega,motivo_traslado,transportista,ruc_transportista,placa_transportista", "codigo_producto,descripcion,unidad_medida,cantidad", "cantidad")
        ' The first argument holds two comma-separated fields, codigo_padre and color, and the
        ' second holds talla. None of the three is a detail field, so the guide's data carries
        ' them beside codigo_producto.
        Cruce(XrPivotGrid1, "codigo_padre,color", "talla", "cantidad")
    End Sub
End Class

Public Class Rpt_Parte_Cantidad
    Inherits ReporteBase
    Public Sub New()
        Disenar("Parte de almacén", "documento,movimiento,fecha,almacen,razon_social,usuario_referencia,glosa", "item,codigo_producto,producto,um,cantidad", "cantidad")
    End Sub
End Class

''' <summary>
''' Uses the same header as Rpt_Parte_Cantidad plus moneda, and adds pu_soles and total_soles to the
''' detail. Both cantidad and total_soles go in the fourth list; Rpt_ParteCosto inherits this layout
''' unchanged.
''' </summary>
Public Class Rpt_Parte_Costo
    Inherits ReporteBase
    Public Sub New()
        Disenar("Parte de almacén valorizado", "documento,movimiento,fecha,almacen,razon_social,usuario_referencia,moneda,glosa", "item,codigo_producto,producto,um,cantidad,pu_soles,total_soles", "cantidad,total_soles")
    End Sub
End Class

''' <summary>Parte de almacén valorizado, as Rpt_Parte_Costo prints it.</summary>
Public Class Rpt_ParteCosto
    Inherits Rpt_Parte_Costo
End Class

Public Class Rpt_Imprimir_Rotulo
    Inherits ReporteBase
    Public Sub New()
        ' The header list is empty, so every field of the label, EMPRESA and GUIA included, is
        ' named in the detail list, in upper case unlike most lists here.
        Disenar("Rótulo", "", "EMPRESA,GUIA,FECHA_GR,CODIGO_BARRAS,CODIGO_PADRE,CODIGO_PRODUCTO,PRODUCTO,CANTIDAD")
    End Sub
End Class

Public Class RPTBindCard
    Inherits ReporteBase
    Public Sub New()
        Disenar("Bind card", "empresa_nombre,fecha_inicio,fecha_fin", "codigo_producto,producto,unidad_medida,inicial,entradas,salidas,stock_final", "entradas,salidas")
    End Sub
End Class

Public Class RPTKardexAlmacen
    Inherits ReporteBase
    Public Sub New()
        ' The header list is empty. Values such as fecha_inicio and nombre_rs are named in
        ' Parametros below rather than in any field list.
        Disenar("Kárdex de almacén", "", "fecha,movimiento_almacen,guia,Codigo,Producto,Ingresos,Salidas,saldo", "Ingresos,Salidas")
        Parametros("fecha_inicio,fecha_fin,moneda,nombre_rs,numero_documento,numero_serie,direccion")
    End Sub
End Class

Public Class RPTInventarios
    Inherits ReporteBase
    Public Sub New()
        Disenar("Inventario", "titulo,fecha,almacen", "codigo_producto,descripcion,categoria,linea,unidad_medida,cantidad", "cantidad")
    End Sub
End Class

Public Class RPTConsumoPartidas
    Inherits ReporteBase
    Public Sub New()
        Disenar("Consumo de partidas", "empresa_nombre,almacen,fecha_inicio,fecha_fin", "partida,partida_nombre,codigo_producto,producto,unidad_medida,cantidad,costo_movimiento", "cantidad,costo_movimiento")
    End Sub
End Class

Public Class RPTDetalleMovimientos
    Inherits ReporteBase
    Public Sub New()
        ' ingresos and salidas are in the fourth list and saldo is not, the same split
        ' RPTKardexAlmacen makes with Ingresos, Salidas and saldo.
        Disenar("Detalle de movimientos", "almacen", "fecha,movimiento_almacen,doc_alm,codigo_producto,producto,unidad_medida,ingresos,salidas,saldo", "ingresos,salidas")
    End Sub
End Class

Public Class RPTRankingProducto
    Inherits ReporteBase
    Public Sub New()
        Disenar("Ranking de productos", "empresa_nombre,fecha_inicio,fecha_fin,mas_menos_comprado,importe_cantidad,top", "codigo_producto,descripcion,categoria,linea,cantidad,importe_soles,porc_importe_soles,acumulado_soles,porc_acumulado_soles")
    End Sub
End Class

Public Class RPTRankingProveedores
    Inherits ReporteBase
    Public Sub New()
        Disenar("Ranking de proveedores", "empresa_nombre,fecha_inicio,fecha_fin,top", "proveedor,importe_soles,porc_importe_soles,acumulado_soles,porc_acumulado_soles")
    End Sub
End Class

Public Class RPTResumenOC
    Inherits ReporteBase
    Public Sub New()
        Disenar("Resumen de órdenes de compra", "empresa_nombre,fecha_desde,fecha_hasta", "numero_orden,fecha_emision,proveedor,codigo_producto,descripcion,unidad_medida,cantidad,precio_unitario,descuento,precio_total", "precio_total")
    End Sub
End Class

Public Class RPTZona
    Inherits ReporteBase
    Public Sub New()
        ' Combines an empty header list with the "*" detail list, the pattern the cash and
        ' production reports use for results passed as they come.
        Disenar("Zona", "", "*")
    End Sub
End Class

