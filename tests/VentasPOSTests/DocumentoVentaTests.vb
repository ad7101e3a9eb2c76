''' <summary>The quick sale: recorded with its payment forms under the register's series, and listed back by the edit screen's calls.</summary>
Public Class DocumentoVentaTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Venta_rapida_se_numera_y_se_lista_con_sus_formas_de_pago()
        Dim BE = Venta.Nueva(118, Today, "0001", Venta.Pago("001", "01", 50), Venta.Pago("002", "01", 68))
        Dim caja As New Movimiento_Cuenta_Banco_BE With {.Codigo_Banco = "01", .Cuenta_Banco = "0001", .Ingreso_Egreso = "I", .Codigo_Moneda = "01", .Importe = 50,
                                                         .Descripcion = "INGRESO DE DINERO POR VENTA", .Automatico = "S"}
        Dim id = DocumentoVenta_BL.NuevoComercial(BE, New Kardex_BE, caja)
        Assert.True(id > 0)
        Assert.Equal(id, Movimiento_Cuenta_Banco_BL.Obtener_Cabecera("01", "0001", caja.Movimiento).Codigo_Transaccion)
        Dim leido = DocumentoVenta_BL.ObtenerCabecera(id, "")
        Assert.StartsWith("B001-", leido.Documento)
        Assert.Equal(118D, leido.Importe_Total)
        Dim siguiente = DocumentoVenta_BL.NuevoComercial(Venta.Nueva(10, Today, "0001", Venta.Pago("001", "01", 10)), Nothing, Nothing)
        Assert.Equal(leido.Numero_Documento + 1, DocumentoVenta_BL.ObtenerCabecera(siguiente, "").Numero_Documento)
        Dim pagos = DocumentoVenta_BL.Listar_Todos_Movimientos("2", id, Nothing, Nothing)
        Assert.Equal({"EFECTIVO", "VISA"}, pagos.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("forma_pagoventa"))))
        Assert.Equal("JEAN CLASICO AZUL 30", DocumentoVenta_BL.Listar_Todos_Detalles(id).Rows(0)("producto"))
        Assert.Equal(id, DocumentoVenta_BL.ObtenerCabecera_Documento("03", leido.Numero_Documento, leido.Numero_Serie, "CODIGO_ESTADO<>'05'").Idtransaccion)
    End Sub

    ''' <summary>A POS credit note (as VentaRapidaNuevaNCLocal saves it: flag_pos, the sale in Idtransaccion_referencia) is listed by Reg. Doc. Ventas.</summary>
    <Fact>
    Public Sub Nota_de_credito_del_punto_de_venta_se_lista_en_el_registro()
        Dim vendida = DocumentoVenta_BL.NuevoComercial(Venta.Nueva(59, Today, "0001", Venta.Pago("001", "01", 59)), Nothing, Nothing)
        Dim nota = Venta.Nota(-59, "07")
        nota.Idtransaccion_referencia = vendida
        Dim id = DocumentoVenta_BL.NuevoComercial(nota, Nothing, Nothing)
        Assert.Equal(1, Documento_Transaccion_BL.traerTiposNC(Today, Today, "1=1").Select("idtransaccion=" & id).Length)
    End Sub

    ''' <summary>Contabilizar Ventas (and Reg. Doc. Ventas) list a quick sale, paid at the register, to open and post it; the receivables' call (no Pos) leaves it out.</summary>
    <Fact>
    Public Sub Venta_rapida_se_lista_para_contabilizar_y_no_en_la_cartera()
        Dim id = DocumentoVenta_BL.NuevoComercial(Venta.Nueva(59, Today, "0001", Venta.Pago("001", "01", 59)), Nothing, Nothing)
        Dim filtro = "c.flag_venta='S' and isnull(a.idvoucher,0)=0 AND a.idtransaccion=" & id
        Dim fila = Documento_Transaccion_BL.Listar_Todos_Cabecera(Today, Today, filtro, Pos:=True).Rows(0)
        Assert.Equal("S", CStr(fila("flag_pos")))
        Assert.Equal(0D, CDec(fila("saldo")))
        Assert.Equal(0, Documento_Transaccion_BL.Listar_Todos_Cabecera(Today, Today, filtro).Rows.Count)
    End Sub

    ''' <summary>A store sale from the queue (402), paid at the store's register, is listed there as paid too, as a quick sale is.</summary>
    <Fact>
    Public Sub Venta_de_tienda_por_cola_se_lista_cobrada()
        Dim id = New DocumentoVentaAsincrono_BL().NuevoComercialAsincrono(New DocumentoVentaAsincrono_BE With {.Codigo_Documento = "03", .Numero_Serie = 1,
            .Numero_Documento = CInt(Now.Ticks Mod 100000000), .Fecha_Documento = Today, .Idpersona = 1, .idSucursal = 1, .Importe_Total = 139, .Codigo_Estado = "12"})
        Assert.Equal(0D, CDec(Documento_Transaccion_BL.Listar_Todos_Cabecera(Today, Today, "a.idtransaccion=" & id, Pos:=True).Rows(0)("saldo")))
    End Sub

    ''' <summary>The sales data mart (DMVentas) gives a line's net cost as "Costo Venta Neta" (costo_venta2_q).</summary>
    <Fact>
    Public Sub Venta_da_su_costo_neto_al_analisis_de_ventas()
        Dim BE = Venta.Nueva(118, Today, "0001", Venta.Pago("001", "01", 118))
        BE.Detalles(0).Costo_Unitario = 40
        Dim id = DocumentoVenta_BL.NuevoComercial(BE, Nothing, Nothing)
        Assert.Equal(40D, CDec(VentasBI_BL.DMVentas(Today, Today, Nothing, 0, Nothing).Select("idtransaccion=" & id)(0)("costo_venta2_q")))
    End Sub

    ''' <summary>The sale's stock exit (Grabar_Kardex gives each line the product's unit cost from the picker) values each line at that unit cost
    ''' times the quantity sold, costo_movimiento being a line's total (it stored the unit cost as the total).</summary>
    <Fact>
    Public Sub Salida_de_la_venta_costea_la_linea_por_la_cantidad_vendida()
        Dim kardex As New Kardex_BE With {.IdAlmacen = 1, .Fecha = Today, .Codigo_Documento = "PS", .Codigo_Moneda = "01", .IdMovimiento = 2,
            .Detalles = New List(Of Kardex_BE.DetalleBE) From {New Kardex_BE.DetalleBE With {.Secuencia = 1, .Fecha = Today, .Codigo_Producto = Venta.Producto, .Cantidad = 3,
                .Costo_Movimiento = 10, .Costo_MovimientoD = 2.5D, .flag_consignacion = ""}}}
        Dim id = DocumentoVenta_BL.NuevoComercial(Venta.Nueva(118, Today, "0001", Venta.Pago("001", "01", 118)), kardex, Nothing)
        Dim linea = Kardex_BL.traerDetallePorDocVenta(id).Rows(0)
        Assert.Equal(30D, CDec(linea("costo_movimiento")))
        ' in dollars at the warehouse's dollar average, as a sale from Reg. Doc. Ventas leaves
        Assert.Equal(Math.Round(3 * Kardex_BL.buscarCostoPorProductoMoneda(Venta.Producto, 1, "002"), 6), CDec(linea("costo_movimientod")))
    End Sub

    ''' <summary>An electronic credit note (069) takes a series of its document's letter: on a boleta a B series, on a factura an F one.</summary>
    <Fact>
    Public Sub Nota_electronica_toma_una_serie_de_la_letra_de_su_documento()
        For Each doc In {"03", "01"}
            Dim vendida = Venta.Nueva(59, Today, "0001", Venta.Pago("001", "01", 59))
            vendida.Codigo_Documento = doc
            Dim nota = Venta.Nota(-59, "069")
            nota.Idtransaccion_referencia = DocumentoVenta_BL.NuevoComercial(vendida, Nothing, Nothing)
            Assert.StartsWith(If(doc = "03", "B", "F"), DocumentoVenta_BL.ObtenerCabecera(DocumentoVenta_BL.NuevoComercial(nota, Nothing, Nothing), "").Documento)
        Next
    End Sub

    ''' <summary>The sales list that 91 and 95 open from (kind 9503, as Principal.Elegir reads it) offers point-of-sale sales, not a wholesale invoice nor a credit note.</summary>
    <Fact>
    Public Sub Lista_de_ventas_del_punto_de_venta_no_ofrece_documentos_mayoristas()
        Dim factura = Documento_Transaccion_BL.Nuevo(New Documento_Transaccion_BE With {.Codigo_Documento = "001", .Numero_Serie = 1, .Fecha_Documento = Today, .IdPersona = 3,
            .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Importe_Total = 118})
        Dim vendida = DocumentoVenta_BL.NuevoComercial(Venta.Nueva(59, Today, "0001", Venta.Pago("001", "01", 59)), Nothing, Nothing)
        ' nor the ticket notes (07) of a store without electronic invoicing
        Dim devuelta = DocumentoVenta_BL.NuevoComercial(Venta.Nota(-59, "07"), Nothing, Nothing)
        Dim lista = Busqueda_Nuevo_BL.Listar("", "", 9503, False, True)
        Assert.Single(lista.Select("idtransaccion = " & vendida))
        Assert.Empty(lista.Select("idtransaccion = " & factura))
        Assert.Empty(lista.Select("idtransaccion = " & devuelta))
    End Sub

    <Fact>
    Public Sub Documento_sin_serie_no_se_graba()
        Dim BE = Venta.Nueva(10, Today, "0001", Venta.Pago("001", "01", 10))
        BE.Codigo_Documento = "99"
        Assert.Equal(0, DocumentoVenta_BL.NuevoComercial(BE, Nothing, Nothing))
    End Sub

    <Fact>
    Public Sub Venta_aparece_en_el_detalle_de_costos()
        Dim id = DocumentoVenta_BL.NuevoComercial(Venta.Nueva(118, Today, "0001", Venta.Pago("001", "01", 118)), New Kardex_BE, Nothing)
        Dim fila = BL_VentasBI.DMDetalle(Today, Today).Select("idtransaccion=" & id)(0)
        Assert.Equal(Venta.Producto, fila("codigo_producto"))
        Assert.Equal(100D, CDec(fila("Vnta Neta")))
        Assert.Equal(fila("costo_unitario"), fila("Costo_Unitario_Cocinado"))
    End Sub

    <Fact>
    Public Sub Venta_del_vendedor_aparece_con_los_campos_del_pivot()
        Dim BE = Venta.Nueva(118, Today, "0001", Venta.Pago("001", "01", 118))
        BE.Idvendedor = 1
        Dim id = DocumentoVenta_BL.NuevoComercial(BE, Nothing, Nothing)
        Dim doc = DocumentoVenta_BL.ObtenerCabecera(id, "").Documento
        Dim fila = ConsultasVentasCaja_BL.VentasVendedor(Today, Today, 1).Select("documento = '" & doc & "'").Single()
        Assert.Equal(118D, CDec(fila("imp")))
        Assert.Equal(Venta.Producto, fila("codigo_producto"))
        Assert.True(CInt(fila("trx")) >= 1)
    End Sub

    ''' <summary>Análisis de Ventas (331) and Avance de Meta (71, the day's amount): a credit note takes its sale away whichever way it is stored,
    ''' the register's (amounts negative) and Reg. Doc. Ventas' (003, amounts positive).</summary>
    <Fact>
    Public Sub Notas_de_credito_se_restan_de_sus_ventas_en_el_analisis_y_el_avance()
        Dim Avance = Function() Venta_BL.avanceMes(Today.Year, Today.Month, 1, 0).Rows.Cast(Of DataRow)().Where(Function(r) CDate(r("Fecha")) = Today).Sum(Function(r) CDec(r("Importe")))
        Dim antes = Avance()
        Dim vendida = DocumentoVenta_BL.NuevoComercial(Venta.Nueva(118, Today, "0001", Venta.Pago("001", "01", 118)), Nothing, Nothing)
        ' The credit note as VentaRapidaNuevaNCLocal writes it: its amounts negative, its quantity positive.
        Dim nota = Venta.Nueva(118, Today, "0001", Venta.Pago("001", "01", 118))
        nota.Codigo_Documento = "07" : nota.Flag_notacredito = "S"
        nota.Importe_Total = -118 : nota.Importe_SubTotal = -100 : nota.Importe_Impuesto = -18
        nota.Detalles(0).Importe_Total = -118 : nota.Detalles(0).Importe_SubTotal = -100 : nota.Detalles(0).Importe_Impuesto = -18
        Dim id = DocumentoVenta_BL.NuevoComercial(nota, Nothing, Nothing)
        ' An invoice of Reg. Doc. Ventas and its credit note, as its editor saves them.
        Dim mayorista = {"001", "003"}.Select(Function(d) Documento_Transaccion_BL.Nuevo(New Documento_Transaccion_BE With {.Codigo_Documento = d, .Numero_Serie = 1,
            .Fecha_Documento = Today, .IdPersona = 15, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Importe_Total = 59, .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE) From {
            New Documento_Transaccion_BE.DetalleBE With {.Codigo_Producto = Venta.Producto, .Cantidad = 1, .Precio_Unitario = 59, .Importe_SubTotal = 50, .Importe_Total = 59}}})).ToList()
        Dim filas = VentasBI_BL.AnalisisVentas(Today, Today, "a.idtransaccion IN (" & vendida & ", " & id & ", " & String.Join(", ", mayorista) & ")", 0).Rows.Cast(Of DataRow)()
        Assert.Equal(4, filas.Count())
        Assert.Equal(0D, filas.Sum(Function(r) CDec(r("importe_total"))))
        Assert.Equal(0D, filas.Sum(Function(r) CDec(r("cantidad"))))
        Assert.Equal(antes, Avance())
    End Sub

End Class
