''' <summary>Supply control: each product's available stock against what purchasing has pending to receive.</summary>
Public Class ControlAbastecimientos_BL

    ''' <summary>Products (x: codigo_producto, producto; Filtro is given SQL beginning with "and") with their stock, the
    ''' quantity pending in purchase orders and the balance of both.</summary>
    Public Shared Function Buscar_Detalle(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT x.*, x.STOCK_DISPONIBLE + x.PENDIENTE_COMPRA AS CRUCE_SALDOS FROM (SELECT pr.codigo_producto AS CODIGO_PRODUCTO, pr.producto AS PRODUCTO, " &
                           "pr.categoria AS CATEGORIA, pr.linea AS LINEA, COALESCE((SELECT " & Compra_Orden_BL.Stock & " " &
                           "WHERE d.codigo_producto = pr.codigo_producto AND k.codigo_estado <> '05'), 0) AS STOCK_DISPONIBLE, COALESCE((SELECT SUM(d.cantidad - d.cantidad_atendida) FROM compras_orden_detalle d " &
                           "JOIN compras_orden_cabecera o ON o.idorden = d.idorden WHERE d.codigo_producto = pr.codigo_producto AND o.codigo_estado NOT IN ('05', '10', '15')), 0) AS PENDIENTE_COMPRA " &
                           "FROM producto pr) x WHERE 1 = 1 " & If(Filtro, "") & " ORDER BY x.PRODUCTO")
    End Function

End Class
