' The typed DataSets of Reportes.Win: their tables and columns as the callers fill them (the
' columns hold any value; the callers set text, numbers, dates and the company logo alike).

Public Class DT_Logistica
    Inherits DataSet

    ''' <summary>
    ''' Two tables are added. RANKING_PRODUCTOS comes through its nested class, and
    ''' RANKING_PROVEEDORES is a plain TablaReporte built inline. In both, TablaReporte gives every
    ''' column the type Object.
    ''' </summary>
    Public Sub New()
        DataSetName = "DT_Logistica"
        Tables.Add(New RANKING_PRODUCTOSDataTable())
        ' The column list is split on commas, so each joined piece must keep a comma at its end.
        ' For example, "proveedor," & "fecha_inicio" gives two columns; without that comma they
        ' would become one column, "proveedorfecha_inicio".
        Tables.Add(New TablaReporte("RANKING_PROVEEDORES", "empresa_nombre,empresa_ruc,empresa_telefono,empresa_direccion,empresa_logo,top,proveedor," &
                                    "fecha_inicio,fecha_fin,importe_soles,porc_importe_soles,acumulado_soles,porc_acumulado_soles"))
    End Sub

    Public Class RANKING_PRODUCTOSDataTable
        Inherits TablaReporte
        Public Sub New()
            ' The company fields are repeated on every row, because ReporteBase reads its header
            ' fields from the first row.
            MyBase.New("RANKING_PRODUCTOS", "empresa_nombre,empresa_ruc,empresa_telefono,empresa_direccion,empresa_logo,importe_cantidad,mas_menos_comprado,top," &
                       "codigo_producto,fecha_inicio,fecha_fin,descripcion,cantidad,categoria,linea,sublinea,importe_soles,porc_importe_soles,acumulado_soles,porc_acumulado_soles")
        End Sub
    End Class
End Class

Public Class DTInventarios
    Inherits DataSet

    Public Sub New()
        DataSetName = "DTInventarios"
        ' The order of adding sets the indexes: BINDCARD is Tables(0) and KARDEX_ALMACEN is
        ' Tables(1). ReporteBase falls back to Tables(0) when DataMember names no table here.
        Tables.Add(New BINDCARDDataTable())
        Tables.Add(New KARDEX_ALMACENDataTable())
    End Sub

    Public Class BINDCARDDataTable
        Inherits TablaReporte
        Public Sub New()
            MyBase.New("BINDCARD", "empresa_nombre,empresa_ruc,empresa_telefono,empresa_direccion,empresa_logo,fecha_inicio,fecha_fin,codigo_producto,producto," &
                       "unidad_medida,categoria,linea,marca,temporada,inicial,entradas,salidas,stock_final,costo_unitario,costo_inicial,costo_entrada,costo_salida,costo_final,costo_total")
        End Sub
    End Class

    Public Class KARDEX_ALMACENDataTable
        Inherits TablaReporte
        Public Sub New()
            ' The mixed-case names are kept as written. ReporteBase only swaps underscores for
            ' spaces and raises the first letter. For example, "precio_promedio" becomes "Precio
            ' promedio" and "COSTO_COMPRA_UNITARIO" becomes "COSTO COMPRA UNITARIO".
            MyBase.New("KARDEX_ALMACEN", "fecha,movimiento_almacen,guia,Codigo,Producto,almacen,razon_social,glosa,Ingresos,Salidas,saldo,COSTO_COMPRA_UNITARIO," &
                       "precio_promedio,cIngresos,cSalidas,Costo,OC,OT,pedido,DocVenta,DocOrigen,AlmOrigen,AlmTrans,iddistribucion,vendedor")
        End Sub
    End Class
End Class

Public Class DTVentas
    Inherits DataSet

    Public Sub New()
        DataSetName = "DTVentas"
        Tables.Add(New VentaMayoristaDataTable())
        Tables.Add(New PERCEPCIONESDataTable())
        Tables.Add(New PEDIDIODataTable())
    End Sub

    Public Class VentaMayoristaDataTable
        Inherits TablaReporte
        Public Sub New()
            MyBase.New("VentaMayorista", "empresa_nombre,fecha_inicio,fecha_fin,documento,fecha_emision,cliente,codigo_producto,producto,cantidad,importe_total")
        End Sub
    End Class

    Public Class PERCEPCIONESDataTable
        Inherits TablaReporte
        Public Sub New()
            MyBase.New("PERCEPCIONES", "numero_documento_item,fecha_emision_item,importe_total_item,porc_percepcion_item,importe_percepcion_item,total_cobrado_item")
        End Sub
    End Class

    Public Class PEDIDIODataTable
        Inherits TablaReporte
        Public Sub New()
            MyBase.New("PEDIDIO", "codigo_producto,sku_cliente,producto,cantidad,precio_unitario,porcentaje_descuento,descuento,importes,IMPORTE_IMPUESTO,IMPORTE_TOTAL,obs")
        End Sub
    End Class
End Class

Public Class DTPOS_ONLINE
    Inherits DataSet

    Public Sub New()
        DataSetName = "DTPOS_ONLINE"
        ' This is the only table, so it is also the Tables(0) fallback that ReporteBase uses for a
        ' "*" detail list.
        Tables.Add(New CHECKLIST_TRANSFERENCIADataTable())
    End Sub

    Public Class CHECKLIST_TRANSFERENCIADataTable
        Inherits TablaReporte
        Public Sub New()
            MyBase.New("CHECKLIST_TRANSFERENCIA", "documento,fecha,almacen_origen,almacen_destino,codigo_producto,producto,cantidad,cantidad_recibida")
        End Sub
    End Class
End Class

Public Class DT_Cuentas_Por_Pagar
    Inherits DataSet

    Public Sub New()
        DataSetName = "DT_Cuentas_Por_Pagar"
        ' There is no nested class for this table, so callers can reach it only through the name
        ' string "TB_DOCUMENTOS_FONDO_GARANTIA".
        Tables.Add(New TablaReporte("TB_DOCUMENTOS_FONDO_GARANTIA", "empresa,ruc,proyecto,persona,doc,fecha,mon,estado,total_soles,total_dolares," &
                                    "porcentaje_fondo_garantia_soles,porcentaje_fondo_garantia_dolares,fondo_garantia_soles,fondo_garantia_dolares,neto_pagar_soles,neto_pagar_dolares"))
    End Sub
End Class

''' <summary>Held by the distribution screens' designers; they bind nothing to it.</summary>
Public Class DSDistribucion
    Inherits DataSet
    ''' <summary>
    ''' No tables are added, so Tables.Count stays at 0. A ReporteBase bound to this set with a "*"
    ''' detail list finds no table and adds no columns.
    ''' </summary>
    Public Sub New()
        DataSetName = "DSDistribucion"
    End Sub
End Class

''' <summary>Held by the accounting screens' designers; they bind nothing to it.</summary>
Public Class DT_Contabilidad
    Inherits DataSet
    ''' <summary>
    ''' Like DSDistribucion, this set stays without tables, and ReporteBase's automatic columns have
    ''' nothing to read from it.
    ''' </summary>
    Public Sub New()
        DataSetName = "DT_Contabilidad"
    End Sub
End Class
