' The sales reports of Reportes.Win (documents, orders, analyses, current accounts): each prints the
' fields its callers fill (see ReporteBase).
Imports DevExpress.XtraReports.UI

Public Class RptDocumentoVenta
    Inherits ReporteBase
    Public pgVentas As New XRPivotGrid With {.Name = "pgVentas"}
    Public Sub New()
        ' The fourth list is empty and the fifth holds total_afecto through total_letras, the same
        ' split RptOrdenCompra makes.
        Disenar("Documento de venta", "nro_documento,fecha,cliente,cliente_ruc,cliente_direccion,forma_pago,simbolo_moneda,glosa", "codigo_producto,descripcion,unidad_medida,cantidad,pu,importe", "", "total_afecto,total_inafecto,total_igv,total,total_letras")
        ' The first argument names codigo_padre and codigo_color, where RPTGuiaRemision uses
        ' color. The sale's data therefore needs the column name codigo_color, and none of the
        ' three fields is a detail field.
        Cruce(pgVentas, "codigo_padre,codigo_color", "talla", "cantidad")
    End Sub
End Class

Public Class Rpt_Letra_x_Cobrar
    Inherits ReporteBase
    Public Sub New()
        Disenar("Letra de cambio", "persona,persona_ruc,persona_direccion,persona_telefono", "documento,fecha,fecha_vencimiento,importe,importe_letras", "importe")
        ' girador is passed as a parameter, while persona and its ruc, address and phone come as
        ' header fields.
        Parametros("girador")
    End Sub
End Class

''' <summary>The documents exchanged and the letters that replace them, with the project (lbObra) and the voucher summary (XrSubreport1).</summary>
Public Class Rpt_Canje_Letra_x_Cobrar
    Inherits ReporteBase
    ''' <summary>
    ''' A fixed caption with no binding; the value itself is printed by lbObra.
    ''' </summary>
    Public lbProyecto As New XRLabel With {.Name = "lbProyecto", .Text = "Proyecto:"}
    Public lbObra As New XRLabel With {.Name = "lbObra"}
    Public XrSubreport1 As New XRSubreport With {.Name = "XrSubreport1"}
    Public Sub New()
        Disenar("Canje de letras por cobrar", "empresa,ruc,fecha,cliente,cliente_ruc,cliente_direccion,cliente_telefono,moneda,tipo_cambio,total,glosa", "documento_letra,fecha_det,glosa_det,documento_det,importe_soles,importe_dolares")
        Agregar(ReportHeader, lbProyecto, 0, 200)
        ' Bound to Text rather than Html, so proyecto prints as plain text, unlike the approvers
        ' in RptOrdenComprWelrorel.
        lbObra.DataBindings.Add("Text", Nothing, "proyecto")
        ' The label starts where the 200-wide caption ends and is Ancho - 200 wide, so it reaches
        ' the right edge. If Ancho were 700, it would span 200 to 700.
        Agregar(ReportHeader, lbObra, 200, Ancho - 200, True)
        Agregar(ReportFooter, XrSubreport1, 0, Ancho)
    End Sub
End Class

Public Class RptPercepcion
    Inherits ReporteBase
    Public Sub New()
        Disenar("Comprobante de percepción", "", "numero_documento_item,fecha_emision_item,importe_total_item,porc_percepcion_item,importe_percepcion_item,total_cobrado_item", "importe_percepcion_item,total_cobrado_item")
        ' There are no header fields. nombre_rs, numero_documento, numero_serie and direccion come
        ' through Parametros, as in RPTKardexAlmacen, which adds fecha_fin and moneda.
        Parametros("fecha_inicio,nombre_rs,numero_documento,numero_serie,direccion")
    End Sub
End Class

Public Class RPTPedido
    Inherits ReporteBase
    Public Sub New()
        ' IMPORTE_TOTAL is written in upper case in both lists, so the two spellings match.
        Disenar("Pedido", "", "codigo_producto,producto,cantidad,precio_unitario,descuento,IMPORTE_TOTAL", "IMPORTE_TOTAL")
        ' Every order header value, numero_pedido through almacen, is a parameter, since the
        ' header list is empty.
        Parametros("numero_pedido,fecha,persona,vendedor,cajero,forma_pago,moneda,almacen")
    End Sub
End Class

Public Class RPTVentaMayorista
    Inherits ReporteBase
    Public Sub New()
        Disenar("Venta mayorista", "empresa_nombre,fecha_inicio,fecha_fin", "documento,fecha_emision,cliente,codigo_producto,producto,cantidad,importe_total", "cantidad,importe_total")
    End Sub
End Class

Public Class RPTAnalisisVentas
    Inherits ReporteBase
    Public Sub New()
        Disenar("Análisis de ventas", "empresa_nombre,empresa_ruc,fecha_inicio,fecha_fin", "documento,fecha_emision,cliente,producto,cantidad,importe_total", "cantidad,importe_total")
    End Sub
End Class

Public Class RPTComisiones
    Inherits ReporteBase
    Public Sub New()
        Disenar("Comisiones", "empresa_rs,vendedor,fecha_inicio,fecha_fin", "codigo_producto,descripcion,unidad_medida,cajas_total,botellas_total,importe_total,valor_comision,comision_total", "importe_total,comision_total")
    End Sub
End Class

Public Class RPTCuentaCorrienteClientes
    Inherits ReporteBase
    Public Sub New()
        ' The detail list is split over two strings. The comma at the end of the first joins
        ' importe_promocion and importe_total into one list of ten fields. saldo stays out of the
        ' fourth list, and saldo_final goes in the fifth.
        Disenar("Cuenta corriente de clientes", "empresa_rs,empresa_ruc,cliente,fecha_desde,fecha_hasta", "documento,fecha_documento,forma_pago,importe_contado,importe_promocion," &
                "importe_total,fecha_cobranza,recibo_cobranza,importe_acuenta,saldo", "importe_contado,importe_promocion,importe_total,importe_acuenta", "saldo_final")
    End Sub
End Class

Public Class RPTCuentaCorrienteVendedores
    Inherits ReporteBase
    Public Sub New()
        Disenar("Cuenta corriente de vendedores", "empresa_rs,fecha_desde,fecha_hasta", "vendedor,cliente,saldo", "saldo")
    End Sub
End Class

Public Class rptResumenVentas
    Inherits ReporteBase
    Public Sub New()
        Disenar("Resumen de ventas", "empresa,empresa_ruc,fecha_inicio,fecha_fin", "sucursal,fecha_documento,tipo_documento,numero_documento,cliente,subtotal,iva,total", "subtotal,iva,total")
    End Sub
End Class

Public Class RptSeperaciones
    Inherits ReporteBase
    Public Sub New()
        ' There is no fourth list, so stock_disponible, cantidad_atendida and cantidad_devuelta
        ' are not named again.
        Disenar("Separaciones", "empresa_rs,almacen,responsable,fecha,glosa", "codigo,descripcion,unidad_medida,stock_disponible,cantidad_atendida,cantidad_devuelta")
    End Sub
End Class

Public Class Rpt_CheckList
    Inherits ReporteBase
    Public Sub New()
        ' Both cantidad and cantidad_recibida are in the fourth list.
        Disenar("Check list de transferencia", "documento,fecha,almacen_origen,almacen_destino", "codigo_producto,producto,cantidad,cantidad_recibida", "cantidad,cantidad_recibida")
    End Sub
End Class

