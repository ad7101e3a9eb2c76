''' <summary>Purchase requests: recorded (Solicitud_Edit), sent to the approver Aprobaciones_BL names and approved from
''' the approver's tray (bandejaAprobacionSC).</summary>
Public Class SolicitudTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>
    ''' Other test classes use this to get a saved request id: one line of 10 units worth 500, in
    ''' state "03".
    ''' </summary>
    Friend Shared Function Registrar(ByVal Producto As String) As Integer
        Dim BE As New Compra_Solicitud_BE With {.Fecha_Solicitud = Today, .Fecha_entrega = Today.AddDays(3), .Codigo_moneda = "01", .Tipo_cambio = 3.5D,
                                                .Titulo_uso = "PRUEBA COMPRAS", .Codigo_Estado = "03"}
        BE.Detalles = New List(Of Compra_Solicitud_BE.DetalleBE) From {New Compra_Solicitud_BE.DetalleBE With {.Codigo_Producto = Producto, .Descripcion_Articulo = "PAPEL BOND A4",
                      .IdAlmacen = 1, .Cantidad_Solicitada = 10, .Codigo_UniMed = "01", .Importe_total = 500}}
        Return Compra_Solicitud_BL.Nuevo(BE, Nothing)
    End Function

    <Fact>
    Public Sub Solicitud_registrada_se_envia_y_se_aprueba()
        Dim id = Registrar("P" & Now.Ticks)
        ' The filter text is SQL. A newly saved request is listed as not approved.
        Dim fila = Compra_Solicitud_BL.Listar_Todos_Cabecera(Today, Today, "a.codigo_estado<>'05'").Select("idsolicitud=" & id)(0)
        Assert.Equal(500D, CDec(fila("importe_total")))
        Assert.Equal("N", fila("flag_aprobado"))

        ' For 500 in currency "01", ADMIN is among the approvers. For 50000 in the same currency,
        ' no approver is returned.
        Dim aprobadores = Aprobaciones_BL.traerAprobadores(500, "01")
        Assert.Contains("ADMIN", aprobadores.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("codigo_usuario"))))
        Assert.Empty(Aprobaciones_BL.traerAprobadores(50000, "01").Rows)

        ' Saved, it is in the tray of the approver of the rule for requests.
        Dim pendiente = Compra_Solicitud_BL.aprobacionesPedientesPorUsuario("ADMIN").Select("idsolicitud=" & id)
        Assert.Single(pendiente)
        ' Approving uses the idauditoria of the tray row. It sets Flag_Aprobado to "S" and the
        ' state to "25", keeps the quantities, and takes the request out of the tray.
        Assert.True(Compra_Solicitud_BL.aprobarSC(id, pendiente(0)("idauditoria")))
        Dim BE = Compra_Solicitud_BL.Obtener_Cabecera(id)
        Assert.Equal("S", BE.Flag_Aprobado)
        Assert.Equal("25", BE.Codigo_Estado)
        Assert.Equal(10D, BE.Detalles(0).Cantidad_Solicitada)
        Assert.Empty(Compra_Solicitud_BL.aprobacionesPedientesPorUsuario("ADMIN").Select("idsolicitud=" & id))
    End Sub

    ''' <summary>Seguimiento de SC: each request line shows its document; Ver Resumen gives the line with the order it went into.</summary>
    <Fact>
    Public Sub Seguimiento_muestra_documento_y_orden_de_cada_linea()
        Dim producto = "P" & Now.Ticks
        Dim sc = Registrar(producto)
        Dim oc = OrdenTests.Orden(sc, producto)
        ' Single throws unless exactly one row matches, which the product code unique to this run
        ' ensures. With False, each request line shows its document as "SC-" plus the request
        ' number.
        Dim linea = Compra_Solicitud_BL.traerSolicitudesPorCodigo(Today, Today, producto, False).Select("idsolicitud=" & sc).Single()
        Assert.Equal("SC-" & Compra_Solicitud_BL.Obtener_Cabecera(sc).Numero_Solicitud, linea("documento"))
        ' With True, the same line comes back joined to the order that took it, with the order's
        ' number and its quantity of 10.
        Dim resumen = Compra_Solicitud_BL.traerSolicitudesPorCodigo(Today, Today, producto, True).Select("idsolicitud=" & sc).Single()
        Assert.Equal(Compra_Orden_BL.Obtener_Cabecera(oc).Numero_Orden, CInt(resumen("numero_orden")))
        Assert.Equal(10D, CDec(resumen("cantidad_oc")))
        Assert.Equal(producto, resumen("codigo_producto"))
    End Sub

    ''' <summary>Solicitudes (Tran_Solicitud_Edit) keeps each line's warehouse and delivery date on its distribution: the line and
    ''' the header are saved with them.</summary>
    <Fact>
    Public Sub Linea_toma_almacen_y_entrega_de_su_distribucion()
        ' Neither the header's delivery date nor the line's warehouse and delivery date is set
        ' here. Only the distribution carries them.
        Dim BE As New Compra_Solicitud_BE With {.Fecha_Solicitud = Today, .Codigo_moneda = "01", .Codigo_Estado = "03"}
        BE.Detalles = New List(Of Compra_Solicitud_BE.DetalleBE) From {New Compra_Solicitud_BE.DetalleBE With {.Codigo_Producto = "P" & Now.Ticks, .Descripcion_Articulo = "PAPEL",
                      .Cantidad_Solicitada = 2, .Codigo_UniMed = "01", .Distribuciones = New List(Of Compra_Solicitud_BE.DetalleBE.DetalleDistribucionBE) From {
                      New Compra_Solicitud_BE.DetalleBE.DetalleDistribucionBE With {.IdAlmacen = 1, .Cantidad_Solicitada = 2, .Fecha_Entrega = Today.AddDays(5)}}}}
        Dim guardado = Compra_Solicitud_BL.Obtener_Cabecera(Compra_Solicitud_BL.Nuevo(BE, Nothing))
        ' The header's delivery date is taken from the distribution's date, five days out.
        Assert.Equal(Today.AddDays(5), guardado.Fecha_entrega)
        Assert.Equal(1, guardado.Detalles(0).IdAlmacen)
        Assert.Equal(Today.AddDays(5), guardado.Detalles(0).Fecha_Entrega)
    End Sub

End Class
