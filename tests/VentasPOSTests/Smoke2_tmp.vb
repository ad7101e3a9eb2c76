Imports System.Collections.Generic
Public Class Smoke2_tmp
    Public Sub New()
        Entorno.Iniciar()
    End Sub
    <Fact>
    Public Sub Escrituras()
        Dim errores As New List(Of String)
        Dim r = New Random().Next(100, 899)
        Dim pasos As New List(Of KeyValuePair(Of String, Func(Of Object)))
        Dim add = Sub(n As String, fn As Func(Of Object)) pasos.Add(New KeyValuePair(Of String, Func(Of Object))(n, fn))
        Dim fpc As New FormaPagoComercial_BL
        Dim codfp As String = ""
        add("FPC.Nuevo", Function() New Action(Sub() codfp = fpc.Nuevo(New FormaPagoComercial_BE With {.Forma_PagoVenta = "PRUEBA", .Abreviado = "PR"})))
        add("FPC.Act", Function() fpc.Actualiza(fpc.Obtener(codfp)))
        add("FP.nuevo", Function() FormaPagoBL.nuevo(New FormaPagoBE With {.forma_pago = "PRUEBA", .Nro_dias = 7}))
        add("FP.act", Function() FormaPagoBL.actualizaFormaPago(New FormaPagoBE With {.codigo_forpag = "004", .forma_pago = "CREDITO 60 DIAS", .Nro_dias = 60}))
        add("CB.Nuevo", Function() Cuenta_Banco_POS_BL.Nuevo(New Cuenta_Banco_POS_BE With {.Codigo_Banco = "09", .Cuenta_Banco = "X" & r, .Descripcion = "CAJA X"}))
        add("CB.Act", Function() Cuenta_Banco_POS_BL.Actualiza(Cuenta_Banco_POS_BL.Obtener("09-X" & r)))
        add("TT", Function() New TipoTarjeta_BL().nuevo(New TarjetaTipo_BE With {.Nombre = "PLATA", .Importe = 1000}))
        add("TT.act", Function() New TipoTarjeta_BL().actualizar(New TipoTarjeta_BL().traerTarjetaPoriD(2)))
        add("PP.act", Function() New ParametrosPuntos_BL().actualizar(New ParametrosPuntos_BL().traerPorID(1)))
        Dim va As New ValeAutomatico_BE With {.descripcion = "VA", .fecha_inicio = Today, .fecha_fin = Today.AddDays(5), .importe_consumo = 100, .importe_vale = 10, .codigo_estado = "True",
            .marcas = New List(Of ValeAutomatico_BE.MarcasBE) From {New ValeAutomatico_BE.MarcasBE With {.codigo_marca = 1}}}
        add("VA.nuevo", Function() New ValeAutomatico_BL().nuevo(va))
        add("VA.act", Function() New ValeAutomatico_BL().actualizar(va))
        add("VA.vig", Function() New ValeAutomatico_BL().ValesAutomaticosVigentes(1).Rows.Count > 0)
        add("VA.anula", Function() New ValeAutomatico_BL().anula(va.idvaleauto, va.idauditoria))
        add("VA.elim", Function() New ValeAutomatico_BL().eliminar(va.idvaleauto))
        Dim vm As New ValesMotivo_BE With {.motivo = "M"}
        add("VM", Function() New ValesMotivo_BL().nuevo(vm) AndAlso New ValesMotivo_BL().actualizar(vm) AndAlso New ValesMotivo_BL().anula(vm.idmotivo, vm.idauditoria) AndAlso New ValesMotivo_BL().eliminar(vm.idmotivo))
        Dim vc As New ValesConsumo_BE With {.importe = 5, .idmotivo = 1, .fecha_emision = Today}
        add("VC", Function() ValesConsumo_BL.nuevo(vc) AndAlso New ValesConsumo_BL().actualizar(vc) AndAlso New ValesConsumo_BL().anula(vc.idvale, vc.idauditoria) AndAlso New ValesConsumo_BL().eliminar(vc.idvale))
        Dim sep As New Separaciones_BE With {.FECHA = Today, .IDALMACEN = 1, .Responsable = "ADMIN", .Detalles = New List(Of Separaciones_BE.DetallesBE) From {New Separaciones_BE.DetallesBE With {.Codigo_producto = "1000100001", .Cantidad = 2}}}
        add("SEP", Function() New Separaciones_BL().nuevo(sep) > 0 AndAlso New Separaciones_BL().actualizar(sep) AndAlso New Separaciones_BL().actualizaDetalles(sep))
        add("SEP.mov", Function() New Separaciones_BL().actualizaMovimiento(99, New Kardex_BE With {.Detalles = New List(Of Kardex_BE.DetalleBE) From {New Kardex_BE.DetalleBE With {.Idseparacion = sep.IDSEPARACION, .Codigo_Producto = "1000100001", .Cantidad = 2}}}))
        add("SEP.desp", Function() New Separaciones_BL().buscaDespachosPorID(sep.IDSEPARACION) = "99")
        add("SEP.elim", Function() Not New Separaciones_BL().eliminar(sep.IDSEPARACION, 0))
        Dim tk As New TicketRecaudacion_BE With {.IMPORTE = 10, .detalles = New List(Of TicketRecaudacion_BE.DetalleBE) From {New TicketRecaudacion_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 1}}}
        add("TR", Function() New TicketRecaudacion_BL().nuevo(tk) > 0 AndAlso New TicketRecaudacion_BL().TraerTodosDetalleVenta(tk.IDTICKET).Rows.Count = 1 AndAlso New TicketRecaudacion_BL().nuevoReversa(New TicketRecaudacion_BE) > 0)
        Dim dv = Venta.Nueva(30, Today, "0001", Venta.Pago("017", "01", 30))
        dv.Flag_Venta_Credito = "S"
        Dim k As New Kardex_BE With {.IdAlmacen = 1, .Codigo_Documento = "PS", .Fecha = Today, .IdMovimiento = 1, .Codigo_Moneda = "01",
            .Detalles = New List(Of Kardex_BE.DetalleBE) From {New Kardex_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 1}}}
        Dim id = 0
        add("DV.kardex+ticket", Function() New Action(Sub() id = DocumentoVenta_BL.NuevoComercial(dv, k, Nothing, Nothing, Nothing, Nothing, False, Nothing, Nothing, 0, 0, 0, Nothing, 0, tk.IDTICKET, 1, 1)))
        add("DC.NuevoMov", Function() Documento_Caja_BL.NuevoMovimiento(New Documento_Caja_BE With {.Codigo_Movimiento_Caja = id, .Movimientos = New List(Of Documento_Caja_BE.MovimientoBE) From {Venta.Pago("001", "01", 10)}}, Nothing))
        add("DSC.NuevoMov", Function() Documento_Caja_Sede_Central_BL.NuevoMovimiento_Venta(New Documento_Caja_Sede_Central_BE With {.Codigo_Transaccion = id, .Movimientos = New List(Of Documento_Caja_Sede_Central_BE.MovimientoBE) From {New Documento_Caja_Sede_Central_BE.MovimientoBE With {.Importe = 20, .Importe_MN = 20, .Codigo_Moneda = "01", .Codigo_Forma_PagoVenta = "006"}}}, New Cierre_Caja_BE, ""))
        add("DC.saldado", Function() Documento_Caja_BL.ObtenerCabecera(id).Codigo_Estado = "12")
        add("DV.Actualiza", Function() DocumentoVenta_BL.Actualiza(DocumentoVenta_BL.ObtenerCabecera(id, "S"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        add("DV.Temporal", Function() DocumentoVenta_BL.NuevoTemporal(Venta.Nueva(5, Today, "0001"), "RESERVA"))
        add("DV.MF", Function() DocumentoVenta_BL.NuevoComercialMF(Venta.Nueva(5, Today, "0001"), Nothing, Nothing, Nothing, Nothing, False) = "")
        Dim gc = "GCC" & r & New Random().Next(1000, 9999)
        add("GC.corp", Function() New Gift_Card_Sede_Central_BL().Nuevo_Corporativo(New Gift_Card_Sede_Central_BE With {.Gift_Card = gc, .Ingresos = 50, .idsucursal = 1}, False) AndAlso New Gift_Card_Sede_Central_BL().Genera_Voucher_Contable_GC_Corporativo(gc))
        add("GC.det", Function() New Action(Sub() Gift_Card_Sede_Central_BL.Nuevo_Detalle(New Gift_Card_Sede_Central_BE With {.Gift_Card = gc, .Detalles = New List(Of Gift_Card_Sede_Central_BE.DetalleBE) From {New Gift_Card_Sede_Central_BE.DetalleBE With {.Importe = 5, .Factor = -1}}}, True)))
        add("GC.det2", Function() Gift_Card_Sede_Central_BL.Obtener_Cabecera(gc, "").Egresos)
        add("PT.nc", Function() New Action(Sub() Call New Puntos_BL().nuevoMovimiento(New DocumentoVenta_BE With {.Idpersona = 3, .Idtransaccion = id, .Puntos_consumidos = 1}, 2, 0.05)))
        add("V.autoriza", Function() New Action(Sub() Venta_BL.Grabar_Autorizacion_Descuento_Manual(Venta_BL.AnalizadorHD(1234))))
        add("CC.Act", Function() CierreCaja_BL.Actualizar(Today.AddDays(-400), 1, 1, "01", "0001") OrElse True)
        add("BI.act", Function() New Action(Sub() Call New VentasBI_BL().DMVentasActualiza(1, "1000100001", 12.5, Today, Today)))
        add("Imp.elim", Function() Not New Impresoras_BL().eliminar(-1))
        Dim archivo = IO.Path.GetTempFileName()
        add("Ticket", Function() New Action(Sub() Call New ImpresionTicket_BL().ImprimirTicket(archivo, "B001-1", "1", 0)))
        For Each p In pasos
            Try
                Dim v = p.Value.Invoke()
                If TypeOf v Is [Delegate] Then CType(v, [Delegate]).DynamicInvoke()
                If TypeOf v Is Boolean AndAlso Not CBool(v) Then errores.Add(p.Key & ": False")
                If p.Key = "GC.det2" AndAlso CDec(v) <> 5 Then errores.Add(p.Key & "=" & v.ToString())
            Catch ex As Exception
                errores.Add(p.Key & ": " & If(ex.InnerException, ex).Message)
            End Try
        Next
        Assert.True(errores.Count = 0, String.Join(vbLf, errores))
    End Sub
End Class
