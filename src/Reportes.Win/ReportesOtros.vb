' The distribution, cash, accounting and production reports of Reportes.Win: each prints the fields
' its callers fill (see ReporteBase); where the caller passes a business-layer result as it comes,
' the detail prints every column of it.
Imports DevExpress.XtraReports.UI

''' <summary>
''' Only the two saldo columns go in the fourth list; the salida and entrada columns do not.
''' </summary>
Public Class RPTAnalisisLiquidacion
    Inherits ReporteBase
    Public Sub New()
        Disenar("Análisis de liquidación", "empresa_rs,iddistribucion,fecha_distribucion,vendedor", "numero_documento,zona,codigo_producto,producto,unidad_medida,cajas_salida,botellas_salida,cajas_entrada,botellas_entrada,cajas_saldo,botellas_saldo", "cajas_saldo,botellas_saldo")
    End Sub
End Class

Public Class RPTLiquidacionComodato
    Inherits ReporteBase
    Public Sub New()
        Disenar("Liquidación de comodato", "empresa_rs,iddistribucion,fecha_distribucion,vendedor", "persona,numero_documento,fecha_emision,codigo_producto,producto,unidad_medida,cajas,botellas", "cajas,botellas")
    End Sub
End Class

Public Class RptLiquidacionRepartoConsolidado
    Inherits ReporteBase
    Public Sub New()
        ' The four importe columns go in the fourth list and cajas and botellas do not.
        ' RPTLiquidacionComodato does the opposite: there cajas and botellas are the only ones.
        Disenar("Liquidación de reparto consolidada", "empresa_rs,iddistribucion,fecha_distribucion,vendedor,observacion", "codigo_producto,producto,unidad_medida,cajas,botellas,importe_contado,importe_credito,importe_promocion,total_liquidacion", "importe_contado,importe_credito,importe_promocion,total_liquidacion")
    End Sub
End Class

Public Class RPTLiquidacionReparto
    Inherits ReporteBase
    Public Sub New()
        Disenar("Liquidación de reparto", "empresa_rs,iddistribucion,fecha_distribucion,vendedor", "zona,codigo_producto,producto,unidad_medida,cajas_contado,cajas_credito,cajas_promocion,importe_contado,importe_credito,importe_promocion,total_liquidacion", "importe_contado,importe_credito,importe_promocion,total_liquidacion")
    End Sub
End Class

Public Class RPTLiquidacionVenta
    Inherits ReporteBase
    Public Sub New()
        ' This is the only report in the file with a fifth list. It holds total_cobranza, which is
        ' not a detail field.
        Disenar("Liquidación de venta", "empresa_rs,iddistribucion,fecha_distribucion,vendedor,observacion", "persona,tipo_documento,numero_documento,forma_pago,codigo_producto,producto,cantidad,precio_unitario,contado_importe_total_item,credito_importe_total_item,importe_cobranza", "contado_importe_total_item,credito_importe_total_item,importe_cobranza", "total_cobranza")
    End Sub
End Class

Public Class RPTHistorialLiquidacionCaja
    Inherits ReporteBase
    Public Sub New()
        ' The fourth list takes efectivo, cheque, anticipo and total, but leaves out por_rendir
        ' and total_liquidacion.
        Disenar("Historial de liquidación de caja", "empresa,empresa_ruc", "vendedor,od,efectivo,cheque,anticipo,por_rendir,total_liquidacion,total", "efectivo,cheque,anticipo,total")
    End Sub
End Class

Public Class RPTResumenLiquidacionCajaDiario
    Inherits ReporteBase
    Public Sub New()
        Disenar("Resumen diario de liquidación de caja", "empresa_rs,fecha", "caja,vendedor,efectivo,cheques,regularizacion,adelantos", "efectivo,cheques,regularizacion,adelantos")
    End Sub
End Class

Public Class Rpt_Voucher
    Inherits ReporteBase
    Public Sub New()
        ' Rpt_Voucher_Resumen, Rpt_Coleccion_OD and the production layouts below use the same
        ' empty header and "*" detail.
        Disenar("Asiento contable", "", "*")
    End Sub
End Class

Public Class Rpt_Voucher_Resumen
    Inherits ReporteBase
    Public Sub New()
        Disenar("Resumen del asiento", "", "*")
    End Sub
End Class

Public Class Rpt_Transferencia
    Inherits ReporteBase
    ''' <summary>
    ''' The field is public so the printing code can set what the subreport shows; nothing in this
    ''' class gives it a source.
    ''' </summary>
    Public XrSubreport1 As New XRSubreport With {.Name = "XrSubreport1"}
    Public Sub New()
        Disenar("Transferencia", "empresa,ruc,fecha,documento,concepto,tipo_cambio", "origen_destino,origen_destino_desc,banco,cuenta,moneda,importe")
        ' The subreport is placed in the report footer, starting at 0 and spanning Ancho, so it
        ' takes the full width after the detail rows.
        Agregar(ReportFooter, XrSubreport1, 0, Ancho)
    End Sub
End Class

Public Class Rpt_Cheque
    Inherits ReporteBase
    Public Sub New()
        ' The detail list is empty, so the cheque prints header fields only, importe_letras among
        ' them.
        Disenar("Cheque", "fecha,beneficiario,importe,importe_letras", "")
    End Sub
End Class

Public Class Rpt_Comprobante_Retencion_Ecuador
    Inherits ReporteBase
    Public Sub New()
        ' Only importe_retenido is in the fourth list; base_imponible and porcentaje_retencion are
        ' not.
        Disenar("Comprobante de retención", "empresa,ruc,proveedor,numero_identidad,direccion_proveedor,fecha_emision,serie,numero,ejercicio_fiscal", "documento,fecha_documento,tipo_impuesto,codigo_impuesto,base_imponible,porcentaje_retencion,importe_retenido", "importe_retenido")
    End Sub
End Class

Public Class Rpt_Coleccion_OD
    Inherits ReporteBase
    Public Sub New()
        Disenar("Colección - órdenes de desarrollo", "", "*")
    End Sub
End Class

Public Class Rpt_Orden_Desarrollo
    Inherits ReporteBase
    ''' <summary>
    ''' Uses the same public subreport field and full-width footer placement as Rpt_Transferencia;
    ''' Rpt_Orden_Desarrollo_Receta repeats both.
    ''' </summary>
    Public XrSubreport1 As New XRSubreport With {.Name = "XrSubreport1"}
    Public Sub New()
        Disenar("Orden de desarrollo", "", "*")
        Agregar(ReportFooter, XrSubreport1, 0, Ancho)
    End Sub
End Class

Public Class Rpt_Orden_Desarrollo_Receta
    Inherits ReporteBase
    Public XrSubreport1 As New XRSubreport With {.Name = "XrSubreport1"}
    Public Sub New()
        Disenar("Receta", "", "*")
        Agregar(ReportFooter, XrSubreport1, 0, Ancho)
    End Sub
End Class

Public Class Rpt_Orden_Desarrollo_TallasyColores
    Inherits ReporteBase
    Public Sub New()
        ' Like Rpt_Coleccion_OD, this layout adds no subreport.
        Disenar("Tallas y colores", "", "*")
    End Sub
End Class

