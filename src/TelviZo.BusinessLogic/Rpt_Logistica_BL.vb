''' <summary>The data sets of the logistics reports: each one empty, with one table whose columns are the fields its screen fills
''' (row by row) before handing it to the report.</summary>
Public Class Rpt_Logistica_BL

    ''' <summary>
    ''' Builds each report below from one space-separated list of names. The data set and its only
    ''' table share the report's name. Every column is typed Object, so a screen can store text,
    ''' numbers or dates without conversion.
    ''' </summary>
    Private Shared Function Reporte(Nombre As String, Columnas As String) As DataSet
        Dim ds As New DataSet(Nombre)
        ' Tables.Add(name) creates the table and returns it, so the columns go straight onto the
        ' table the data set holds.
        Dim t = ds.Tables.Add(Nombre)
        ' Split keeps empty entries, so names must be separated by exactly one space; a repeated
        ' name makes Columns.Add throw.
        For Each c In Columnas.Split(" "c)
            t.Columns.Add(c, GetType(Object))
        Next
        Return ds
    End Function

    Public Shared Function Listar_Parte() As DataSet
        ' A stock movement slip, with amounts in soles and dollars. Each string piece ends in a
        ' space, because without it the last name of one piece would fuse with the first of the
        ' next.
        Return Reporte("Parte", "almacen botellas cajas cantidad codigo_producto codigo_referencia documento documento_factura documento_referencia empresa entregado fecha firma glosa " &
                       "importe_descuento_global_dolares importe_descuento_global_soles importe_impuesto_dolares importe_impuesto_soles importe_subtotal_dolares " &
                       "importe_subtotal_item importe_subtotal_soles importe_total importe_total_dolares importe_total_item importe_total_soles item linea maquinaria moneda movimiento orden_compra partida porc_descuento precio_unitario producto " &
                       "pu_dolares pu_soles razon_social recibido ruc ruc_auxiliar serie tipo_cambio total_dolares total_soles um usuario_referencia")
    End Function

    Public Shared Function Listar_Orden_Compra() As DataSet
        ' The purchase order print: cab_ fields come from the order's header and det_ fields from
        ' its lines, plus the supplier's contact and bank fields and the signatures.
        Return Reporte("OrdenCompra", "almacen_abreviado area_trabajo botellas cab_importe_descuento cab_importe_impuesto cab_importe_inafecto cab_importe_neto cab_importe_percepcion " &
                       "cab_importe_retencion cab_importe_subtotal cab_importe_total cab_observacion cab_porc_retencion cajas cantidad codigo_compra codigo_producto comprador condicion_pago " &
                       "det_importe_total det_porc_descuento documento empresa empresa_direccion empresa_logo empresa_telefono fecha fecha_entrega fecha_entrega_item fecha_vencimiento " &
                       "flag_agente_retencion flag_gran_comprador forma_pago importe_descuento_global importe_subtotal_item item lista_almacenes moneda_abreviado moneda_oc numeros_letras " &
                       "obs_det oc_origen partida partida_nombre porc_impuesto precio_unitario producto proveedor proveedor_celular proveedor_contacto proveedor_cuenta " &
                       "proveedor_cuenta_banco proveedor_cuenta_moneda proveedor_direccion proveedor_email proveedor_representante_legal proveedor_representante_ruc proveedor_telefono " &
                       "referencia ruc solicitante tipo_cambio tipo_compra tipo_documento titulo_uso um usuario_aprobador " &
                       "centro_costo compra_directa criterios_exterior cuenta descripcion_tecnica equipo firma1 firma2 mes_gasto porcentaje_descuento porcentaje_igv proyecto")
    End Function

    Public Shared Function Listar_Solicitud() As DataSet
        ' The purchase request print, with who requested and who approved it and one item per
        ' line.
        Return Reporte("Solicitud", "almacen aprobado_por area_trabajo cantidad codigo_compra codigo_producto documento empresa fecha fecha_entrega importe_total_item item linea " &
                       "obs_det observacion partida_nombre precio_unitario producto ruc secuencia solicitado_por titulo_uso um")
    End Function

    Public Shared Function Listar_Requerimiento_Kardex() As DataSet
        ' A requirement as printed from the kardex side: warehouse, cost centre, project and the
        ' requested products.
        Return Reporte("RequerimientoKardex", "almacen area_trabajo cantidad centro_costo codigo_producto documento empresa fecha fecha_entrega glosa item partida_nombre producto proyecto ruc")
    End Function

    Public Shared Function Listar_Rotulo_Impresion() As DataSet
        ' Label printing; these names stay in upper case as written, unlike the other reports.
        Return Reporte("Rotulo", "CANTIDAD CODIGO_BARRAS CODIGO_PADRE CODIGO_PRODUCTO DOCUMENTO EMPRESA FECHA_GR FECHA_IMPRESION GUIA PRODUCTO SERIE")
    End Function

    Public Shared Function ComisionesTalratro() As DataSet
        ' Commissions per product and seller, with quantities and amounts split into contado,
        ' credito and promocion plus their totals.
        Return Reporte("Comisiones", "botellas_contado botellas_credito botellas_promocion botellas_total cajas_contado cajas_credito cajas_promocion cajas_total codigo_producto " &
                       "comision_auxiliar comision_bruta comision_credito comision_neta comision_total comision_venta_contado descripcion empresa_rs empresa_ruc fecha_fin fecha_inicio " &
                       "importe_contado importe_credito importe_promocion importe_total unidad_medida valor_comision vendedor")
    End Function

    Public Shared Function CuentaCorrienteCliente() As DataSet
        ' The customer's current account: documents, collections, amount on account and running
        ' balances between fecha_desde and fecha_hasta.
        Return Reporte("CuentaCorriente", "cliente documento empresa_rs empresa_ruc fecha_cobranza fecha_desde fecha_documento fecha_hasta forma_pago idtransaccion importe_acuenta " &
                       "importe_contado importe_promocion importe_total recibo_cobranza saldo saldo_final tipo_documento vendedor")
    End Function

    Public Shared Function Separaciones() As DataSet
        ' Separations with attended, returned and available quantities per product and warehouse.
        Return Reporte("Separaciones", "almacen cantidad_atendida cantidad_devuelta codigo descripcion empresa_rs empresa_ruc fecha glosa responsable stock_disponible unidad_medida")
    End Function

    Public Shared Function analisisLiquidacion() As DataSet
        ' Distribution settlement: box and bottle entries, exits and balances per product, seller
        ' and zone.
        Return Reporte("AnalisisLiquidacion", "botellas_entrada botellas_saldo botellas_salida cajas_entrada cajas_saldo cajas_salida categoria codigo_barras codigo_producto empresa_rs " &
                       "empresa_ruc fecha_distribucion iddistribucion linea numero_documento observacion producto unidad_medida vendedor zona")
    End Function

    Public Shared Function consumoPartidas() As DataSet
        ' Consumption per budget item, with movement cost in both cost columns, over a date range.
        Return Reporte("ConsumoPartidas", "almacen cantidad categoria codigo_producto costo_movimiento costo_movimientod empresa_logo empresa_nombre empresa_ruc fecha_fin fecha_inicio " &
                       "linea partida partida_nombre producto sublinea tipoproducto unidad_medida")
    End Function

    Public Shared Function cuadroComparativo() As DataSet
        ' Quotation comparison: one row per product and supplier quote.
        Return Reporte("CuadroComparativo", "cantidad codigo_producto cuadro_numero empresa_direccion empresa_nombre empresa_ruc empresa_telefono fecha_emision glosa importe_total " &
                       "importe_total_item numero_proforma producto proveedor proveedor_abreviado simbolo_moneda unidad_medida usuario_solicitante")
    End Function

    Public Shared Function reporteStock() As DataSet
        ' A stock listing per warehouse and product under a title.
        Return Reporte("Stock", "almacen cantidad categoria codigo_producto descripcion fecha linea titulo unidad_medida")
    End Function

    Public Shared Function resumenCompras() As DataSet
        ' Purchases per order and product between two dates.
        Return Reporte("ResumenCompras", "cantidad categoria codigo_producto descripcion descuento empresa_direccion empresa_nombre empresa_telefono fecha_desde fecha_emision fecha_hasta " &
                       "forma_pago linea numero_orden precio_total precio_unitario proveedor unidad_medida")
    End Function

    Public Shared Function detalleMovimientos() As DataSet
        ' This list is not alphabetical. Column order is the string's order, so a screen that
        ' fills by position must follow it.
        Return Reporte("DetalleMovimientos", "fecha almacen almacen_destino movimiento_almacen doc_alm glosa proveedor codigo_producto producto categoria linea marca unidad_medida " &
                       "ingresos salidas saldo costo_movimiento")
    End Function

End Class
