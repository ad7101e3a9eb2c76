''' <summary>The sales-cost screen's (DMVentasEdit) name for the sales analyses of VentasBI_BL: the companies to choose and the
''' lines sold between two dates with their cost, over the same lines (VentasBI_BL.Lineas).</summary>
Public Class BL_VentasBI

    ''' <summary>The active companies (IDEMPRESA, EMPRESA); IdEmpresa 0 all of them.</summary>
    Public Shared Function DMVentas_Empresa(ByVal IdEmpresa As Object) As DataTable
        Return Datos.Tabla("SELECT idempresa AS IDEMPRESA, empresa AS EMPRESA FROM empresa WHERE codigo_estado = '01' AND (@e = 0 OR idempresa = @e) ORDER BY empresa",
                           "@e", CInt(Val(If(IdEmpresa, 0))))
    End Function

    ''' <summary>Every line sold between the dates with its document, customer, product family, net sale and cost: costo_unitario is
    ''' the stored (average) cost, Costo_Unitario_Cocinado the cost to set (the same until changed), costo_venta2/costo2_x_Q their totals.</summary>
    Public Shared Function DMDetalle(ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        Return Datos.Tabla("SELECT v.anio AS Anio, v.mes AS Mes, v.idempresa, v.empresa, v.fecha_documento, COALESCE(dc.abreviado, v.codigo_documento) AS tipo_doc, " &
            "v.numero_serie AS NUMERO_SERIE, v.numero_documento, v.sucursal, v.persona, v.idpersona, v.origen AS tipo_compra, v.codigo_producto, v.producto, v.secuencia, " &
            "v.idtransaccion, v.unidad_medida AS UND, v.categoria, v.marca, v.linea, v.temporada, v.canal, c.motivo_sunat AS motivo, " &
            "'PROMEDIO' AS TIPO_COSTO, v.cantidad, v.importe_subtotal AS [Vnta Neta], CASE WHEN v.cantidad = 0 THEN 0 ELSE v.importe_subtotal / v.cantidad END AS VentaUnitaria, " &
            "v.costo_venta, v.costo_venta AS conto_venta, v.costo_venta AS costo_venta2, v.costo_unitario, v.costo_unitario AS Costo_Unitario_Cocinado, v.costo_venta AS costo2_x_Q, " &
            "CAST(es.id_color AS varchar(20)) AS id_color FROM (" & VentasBI_BL.Lineas & ") v INNER JOIN cabecera_documento c ON c.idtransaccion = v.idtransaccion " &
            "LEFT JOIN documento dc ON dc.codigo_documento = v.codigo_documento LEFT JOIN estado es ON es.codigo_estado = c.codigo_estado " &
            "ORDER BY v.fecha_documento, v.idtransaccion, v.secuencia", "@d", ConsultasVentasCaja_BL.Dia(Desde), "@h", ConsultasVentasCaja_BL.Dia(Hasta).AddDays(1))
    End Function

End Class
