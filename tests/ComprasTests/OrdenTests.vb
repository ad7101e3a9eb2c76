''' <summary>Purchase orders as the order trays (Tran_Orden_Compra, Tran_Orden_Compra_List, Tran_Orden_Compra_Edit) and the
''' approval trays keep them.</summary>
Public Class OrdenTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>
    ''' Other test classes call this to get an order id. The detail line carries the request id (0
    ''' for none). Delivery five days out gives dias_restantes 5 in the order list.
    ''' </summary>
    Friend Shared Function Orden(ByVal IdSolicitud As Integer, ByVal Producto As String, Optional ByVal Local_Exterior As String = "L") As Integer
        Dim BE As New Compra_Orden_BE With {.IdPersona = 2, .Fecha_Emision = Today, .Fecha_Entrega = Today.AddDays(5), .Codigo_Moneda = "01", .Tipo_Cambio = 3.5D,
                                            .Importe_Total = 118, .Importe_Impuesto = 18, .Codigo_Estado = "03", .titulo_uso = "PRUEBA", .Local_Exterior = Local_Exterior}
        BE.Detalles = New List(Of Compra_Orden_BE.DetalleBE) From {New Compra_Orden_BE.DetalleBE With {.Codigo_Producto = Producto, .Descripcion_Articulo = "PAPEL BOND A4",
                      .Cantidad = 10, .Precio_Unitario = 10, .Precio_Total = 100, .Codigo_UniMed = "01", .idalmacen = 1, .IdSolicitud = IdSolicitud, .fecha_entrega = Today.AddDays(5)}}
        Return Compra_Orden_BL.Nuevo(BE, Nothing, Nothing)
    End Function

    <Fact>
    Public Sub Orden_desde_solicitud_se_cierra_revierte_y_anula()
        ' A product code built from the clock ties the request and order lines to this run only.
        Dim producto = "P" & Now.Ticks
        Dim sc = SolicitudTests.Registrar(producto)
        Dim id = Orden(sc, producto)
        Dim TB = Compra_Orden_BL.Listar_Todos_Detalles(id)
        ' The entry from the order (ProductosOC_Ventas) takes the supplier from each line.
        Assert.Equal(2, CInt(TB.Rows(0)("idpersona")))
        ' The order's detail table marks the request lines, and actualizaEstadoSC then sets the
        ' request header's state from them.
        Assert.True(Compra_Solicitud_BL.cambiaEstadoItemSC(TB))
        Assert.True(Compra_Solicitud_BL.actualizaEstadoSC(sc))
        Assert.Equal("36", Compra_Solicitud_BL.Obtener_Cabecera(sc).Codigo_Estado)

        ' The filter text is SQL added to the list's query. The row's computed columns are checked
        ' below, for example importe_sin_igv 100 = 118 total minus 18 tax.
        Dim fila = Compra_Orden_BL.Listar_Todos_Cabecera(Today, Today, "a.codigo_estado<>'05' and am.usuario = 'ADMIN'").Select("idorden=" & id)(0)
        Assert.Equal("PROVEEDOR DEMO S.A.C.", fila("persona"))
        Assert.Equal(100D, CDec(fila("importe_sin_igv")))
        Assert.Equal(5, CInt(fila("dias_restantes")))
        Assert.Equal(10D, CDec(fila("cantidad")))

        ' The last argument of cambiaEstadoOC is a fragment of extra assignments that ends with a
        ' comma. It is empty here, clears the approval fields when reverting, and sets
        ' flag_aprobado when approving.
        Assert.True(Compra_Orden_BL.cambiaEstadoOC(id, fila("idauditoria"), "15", "CAMBIO AL ESTADO CERRADO", ""))
        Assert.True(Compra_Orden_BL.glosaCerrado(id, "SIN SALDO"))
        Dim BE = Compra_Orden_BL.Obtener_Cabecera(id)
        Assert.Equal("15", BE.Codigo_Estado)
        ' Closing keeps the line's link to its request.
        Assert.Equal(sc, BE.Detalles(0).IdSolicitud)
        Assert.True(Compra_Orden_BL.cambiaEstadoOC(id, BE.IdAuditoria, "03", "CAMBIO AL ESTADO GENERADO",
                                                   " flag_aprobado='N',flag_ppto='N', usuario_aprobacion='',usuario_aprobador_ppto='',idbandeja=NULL, "))
        Assert.Equal("03", Compra_Orden_BL.Obtener_Cabecera(id).Codigo_Estado)

        Assert.True(Compra_Orden_BL.Anula(id, BE.IdAuditoria, fila("documento")))
        ' A second annulment of the same order returns False.
        Assert.False(Compra_Orden_BL.Anula(id, BE.IdAuditoria, fila("documento")))
        Assert.Empty(Compra_Orden_BL.Listar_Todos_Cabecera(Today, Today, "a.codigo_estado<>'05'").Select("idorden=" & id))
        Dim auditoria = Auditoria_BL.Listar_Todos_Movimientos(BE.IdAuditoria)
        ' The audit trail lists each state change in the order it was made.
        Assert.Equal({"CREACION", "CAMBIO AL ESTADO CERRADO", "CAMBIO AL ESTADO GENERADO", "ANULACION"}, auditoria.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("estado"))))
    End Sub

    <Fact>
    Public Sub Aprobacion_multiple_espera_a_todos_los_niveles()
        Dim id = Orden(0, "P" & Now.Ticks)
        Dim usuarios As New DataTable
        usuarios.Columns.Add("codigo_usuario") : usuarios.Columns.Add("requerido") : usuarios.Columns.Add("nivel")
        ' ADMIN is required at level 1 and VENTAS at level 2.
        usuarios.Rows.Add("ADMIN", "S", 1) : usuarios.Rows.Add("VENTAS", "S", 2)
        Assert.True(Compra_Orden_BL.envioAprobacionMultiple("013", id, 1, 0, usuarios))

        Dim fila = Compra_Orden_BL.aprobacionesMultiplesPorUsuario("ADMIN", "013", False).Select("idorden=" & id)(0)
        ' From ADMIN's tray row at level 1, the next approver found is VENTAS at level 2.
        Dim superior = Compra_Orden_BL.buscaAprobadorSuperior(fila("idbandeja"), fila("nivel"), False)
        Assert.Equal(2, superior("VENTAS"))
        ' Approval by level 1 alone leaves Flag_Aprobado at "N" and takes the order out of ADMIN's
        ' tray.
        Compra_Orden_BL.aprobacionPorUsuarioOC(fila("idbandeja"), id, fila("idauditoria"), Nothing)
        Assert.Equal("N", Compra_Orden_BL.Obtener_Cabecera(id).Flag_Aprobado)
        Assert.Empty(Compra_Orden_BL.aprobacionesMultiplesPorUsuario("ADMIN", "013", False).Select("idorden=" & id))
        ' There is no approver above level 2, so the lookup gives Nothing.
        Assert.Null(Compra_Orden_BL.buscaAprobadorSuperior(fila("idbandeja"), 2, False))
    End Sub

    <Fact>
    Public Sub Compras_por_familia_suman_las_ordenes_aprobadas()
        Dim filtro = "idcategoria=1 AND idlinea=1 AND idsublinea=1 AND persona='PROVEEDOR DEMO S.A.C.'"
        ' Compute returns DBNull when no row matches. Its ToString is empty, and Val turns that
        ' into 0, so the sum starts from 0 when there are no earlier purchases.
        Dim importe = Function() Val(Compra_Orden_BL.ComprasPorFamilia(Today, Today).Compute("SUM(importe)", filtro).ToString())
        Dim antes = importe()
        ' The product belongs to the category, line and subline in the filter, so the order counts
        ' in this family's sum.
        Dim id = Orden(0, "1000100001")
        ' An order that is only generated is not summed yet.
        Assert.Equal(antes, importe())
        Assert.True(Compra_Orden_BL.cambiaEstadoOC(id, 0, "04", "APROBADA", " flag_aprobado='S', "))
        ' After approval, the sum grows by the order's untaxed 100.
        Assert.Equal(antes + 100, importe())
    End Sub

End Class
