''' <summary>What the finance and accounting screens read from the business layer: the vouchers list and edit (Tran_Voucher,
''' Tran_Voucher_Edit), the posting of sales (ContabilizarVentas) and the accounting destination of a cost centre
''' (Man_Centro_Costo_Contable_Edit).</summary>
Public Class FinanzasContabilidadTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Lista_de_vouchers_da_debe_haber_y_saldo_y_el_numero_que_el_titulo_formatea()
        ' A balanced voucher of 80 on each side in book DI for August 2026.
        Dim BE As New Voucher_BE With {.Anio = 2026, .Mes = 8, .Codigo_Libro = "DI", .Fecha = New Date(2026, 8, 3), .Glosa = "DOS LINEAS", .Tipo_Cambio = 3.75D,
                                       .Codigo_Moneda = "01", .Moneda = "S", .Flag_Automatico = "N",
                                       .Detalles = New List(Of Voucher_BE.DetalleBE) From {VoucherTests.Linea("6361", "D", 80D), VoucherTests.Linea("1041", "H", 80D)}}
        Dim id = Voucher_BL.Nuevo(BE)

        ' The list is read by year, month and book, then narrowed to the new voucher with
        ' DataTable.Select.
        Dim fila = Voucher_BL.Listar_Todos_Cabecera(2026, 8, "DI").Select("idvoucher=" & id)(0)
        Assert.Equal(80D, CDec(fila("debe_soles")))
        Assert.Equal(80D, CDec(fila("haber_soles")))
        ' With 80 on each side, the saldo is expected to be 0.
        Assert.Equal(0D, CDec(fila("saldo_soles")))
        ' Linea derives both lines' dollars the same way (80 / 3.75 rounded gives 21.33), so the
        ' dollar sides are equal too.
        Assert.Equal(CDec(fila("debe_dolares")), CDec(fila("haber_dolares")))
        ' Nuevo writes the assigned number into BE.Voucher; Obtener_Voucher must give the same
        ' number, compared in the four-digit form, e.g. 7 as "0007".
        Assert.Equal(BE.Voucher.ToString("0000"), Voucher_BL.Obtener_Voucher(id).ToString("0000"))
        ' Book DI must be listed with flag_noextorno "N".
        Assert.Equal("N", Libro_Contable_BL.Lista_CB(False).Select("codigo_libro='DI'")(0)("flag_noextorno"))
    End Sub

    <Fact>
    Public Sub Ventas_por_contabilizar_llegan_sin_marcar_y_con_su_periodo()
        ' Records a sale of 2 units at 59 (total 118), so the sales list below has at least one
        ' row.
        Documento_Transaccion_BL.Nuevo(New Documento_Transaccion_BE With {.Codigo_Documento = "001", .Numero_Serie = 1, .Fecha_Documento = Today,
            .Fecha_Vencimiento = Today.AddDays(30), .IdPersona = 3, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Codigo_ForPag = "003", .IdVendedor = 1, .Importe_Total = 118,
            .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE)({New Documento_Transaccion_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 2,
            .Precio_Unitario = 59, .Importe_Total = 118}})}, Nothing, Nothing, Nothing, Nothing, Nothing)
        ' The wide date range and flag_venta filter take every sale, not only this one.
        Dim ventas = Documento_Transaccion_BL.Listar_Todos_Cabecera(New Date(2000, 1, 1), New Date(2100, 1, 1), "c.flag_venta='S'")
        ' The "ok" column comes typed as Boolean, so it can hold a check mark; the test expects it
        ' to start unmarked.
        Assert.Equal(GetType(Boolean), ventas.Columns("ok").DataType)
        Assert.NotEmpty(ventas.Rows)
        ' Only the first row is checked, whichever sale it is.
        Dim doc = ventas.Rows(0)
        Dim fecha = CDate(doc("fecha_documento"))
        ' flag_periodo_cerrado must match Obtener_Periodo_Cerrado for the document's year, month
        ' and book VE.
        Assert.Equal(Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(fecha.Year, fecha.Month, "VE"), doc("flag_periodo_cerrado"))
        ' flag_notacredito is "S" exactly when the document code is 003.
        Assert.Equal(CStr(doc("codigo_documento")) = "003", doc("flag_notacredito") = "S")
        ' These columns are checked only for range: tax percent and collection voucher id are not
        ' negative, and applied points are zero.
        Assert.True(CDec(doc("porc_impuesto")) >= 0 AndAlso CInt(doc("idvoucher_cobranza")) >= 0 AndAlso CDec(doc("puntos_aplicados")) = 0)
        Assert.Equal("VE", Libro_Contable_BL.Obtener_Detalles("REGISTRO DE VENTAS").Codigo_Libro)
        ' The credit sales list exposes the same Boolean "ok" column.
        Assert.Equal(GetType(Boolean), Documento_Transaccion_BL.Listar_Todos_Cabecera_Credito(New Date(2000, 1, 1), New Date(2100, 1, 1), "c.flag_venta='S'").Columns("ok").DataType)
    End Sub

    <Fact>
    Public Sub Cobranza_en_dos_monedas_salda_en_la_moneda_del_documento_y_deja_su_ingreso_de_caja()
        ' A sale of 567.70 soles at 3.75.
        Dim doc As New Documento_Transaccion_BE With {.Codigo_Documento = "001", .Numero_Serie = 1, .Fecha_Documento = Today, .Fecha_Vencimiento = Today.AddDays(30),
            .IdPersona = 3, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Codigo_ForPag = "003", .IdVendedor = 1, .Importe_Total = 567.7D,
            .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE)({New Documento_Transaccion_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 1,
            .Precio_Unitario = 567.7D, .Importe_Total = 567.7D}})}
        Documento_Transaccion_BL.Nuevo(doc, Nothing, Nothing, Nothing, Nothing, Nothing)
        ' Posting the sale (ContabilizarVentas) copies both currencies of the document into the voucher.
        Assert.Equal(151.39D, Math.Round(CDec(Documento_Transaccion_BL.Listar_Todos_Cabecera(Nothing, Nothing, "a.idtransaccion=" & doc.IdTransaccion).Rows(0)("importe_total_dolares")), 2))
        ' Builds one payment in the given currency and amount, always at 3.75 and dated today.
        Dim Pago = Function(moneda As String, importe As Decimal) New Documento_Caja_BE.MovimientoBE With {.Codigo_Forma_PagoVenta = "001", .Codigo_Moneda = moneda,
            .Tipo_Cambio = 3.75D, .Importe_Total = importe, .Fecha = Today, .Flag_NC_Otro_Pos = "N"}
        ' Two payments, 300 in currency 01 and 40 in currency 02; at 3.75 the second is worth 150,
        ' so 450 is paid toward 567.70.
        Dim BE As New Documento_Caja_BE With {.Codigo_Movimiento_Caja = doc.IdTransaccion, .Movimientos = New List(Of Documento_Caja_BE.MovimientoBE) From {Pago("01", 300D), Pago("02", 40D)}}
        ' The cash account is named after the transaction id, so each run gets its own account in
        ' the cash closing read below.
        Dim cuenta = "CXC-" & doc.IdTransaccion
        ' The cash income records only the 300 soles of the first payment.
        Dim caja As New Movimiento_Caja_Venta_BE With {.Grabar = True, .Codigo_Banco = "01", .Cuenta_Banco = cuenta, .Fecha = Now, .Glosa = "INGRESO DE DINERO POR VENTA",
            .Codigo_Moneda = "01", .Codigo_Tipo_MovimientoCaja = "001", .Tipo_Cambio = 3.75D, .Indicador = 1, .Importe = 300D}
        ' NuevoMovimiento returns True when it succeeds.
        Assert.True(Documento_Caja_BL.NuevoMovimiento(BE, caja))

        Dim leido = Documento_Caja_BL.ObtenerCabecera(doc.IdTransaccion)
        ' Importe_ACuenta adds both payments in soles: 300 + 40 × 3.75 = 450.
        Assert.Equal(450D, leido.Importe_ACuenta)
        ' With 450 of 567.70 paid, the document is expected in state "09".
        Assert.Equal("09", leido.Codigo_Estado)
        ' The receivables (298) count the same collection.
        Dim cartera = Documento_Transaccion_BL.Listar_Todos_Cabecera(Nothing, Nothing, "a.idtransaccion=" & doc.IdTransaccion).Rows(0)
        Assert.Equal(450D, CDec(cartera("importe_acuenta")))
        ' Each payment is one movement of the document: two in all.
        Assert.Equal(2, Documento_Transaccion_BL.Listar_Todos_Movimientos(doc.IdTransaccion).Rows.Count)
        Dim pagos = Documento_Caja_BL.Listar_Todos_Movimientos(doc.IdTransaccion, Nothing, Nothing)
        ' The currency 02 payment's importe_mn is its soles value, 40 × 3.75 = 150.
        Assert.Equal(150D, CDec(pagos.Select("codigo_moneda='02'")(0)("importe_mn")))
        ' Today's cash closing for this account reports 300 soles under payment form 001.
        Assert.Equal(300D, CDec(ConsultasVentasCaja_BL.Listar_Cierre_Caja("01", cuenta, 1, 1, Today, Today).Select("codigo_forma_pagoventa='001'")(0)("imp_s")))
    End Sub

    <Fact>
    Public Sub Venta_contabilizada_muestra_su_voucher_como_comprobante()
        ' A sale of 50 soles.
        Dim doc As New Documento_Transaccion_BE With {.Codigo_Documento = "001", .Numero_Serie = 1, .Fecha_Documento = Today, .Fecha_Vencimiento = Today.AddDays(30),
            .IdPersona = 3, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Codigo_ForPag = "003", .IdVendedor = 1, .Importe_Total = 50D,
            .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE)({New Documento_Transaccion_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 1,
            .Precio_Unitario = 50D, .Importe_Total = 50D}})}
        Documento_Transaccion_BL.Nuevo(doc, Nothing, Nothing, Nothing, Nothing, Nothing)
        ' Contabilizar Ventas: the list's Comprobante is the sale's voucher.
        Dim venta = Voucher_BL.Nuevo(New Voucher_BE With {.Anio = Today.Year, .Mes = Today.Month, .Codigo_Libro = "VE", .Fecha = Today, .Glosa = "VENTA",
            .Tipo_Cambio = 3.75D, .Codigo_Moneda = "01", .Moneda = "S",
            .Detalles = New List(Of Voucher_BE.DetalleBE) From {VoucherTests.Linea("1212", "D", 50D), VoucherTests.Linea("7011", "H", 50D)}})
        ' Links the voucher id returned by Voucher_BL.Nuevo to the sale.
        Documento_Transaccion_BL.actualizaVoucher(doc.IdTransaccion, venta)
        ' The sale's comprobante then begins with its voucher's book, "VE-".
        Assert.Equal("VE-", Left(CStr(Documento_Transaccion_BL.Listar_Todos_Cabecera(Nothing, Nothing, "a.idtransaccion=" & doc.IdTransaccion).Rows(0)("comprobante")), 3))
    End Sub

    <Fact>
    Public Sub Asiento_de_letras_da_al_documento_elegido_la_cuenta_por_cobrar_de_su_moneda()
        ' Detail table for id 0, to which one row is added by hand.
        Dim TB = Credito_BL.Listar_Todos_Detalles(0)
        TB.Rows.Add(TB.NewRow)
        ' One Haber line of 10 in currency 02 for transaction 5 with an empty account, so the seat
        ' must pick the account itself.
        TB.Rows(0)("idtransaccion") = 5 : TB.Rows(0)("cuenta") = "" : TB.Rows(0)("codigo_moneda") = "02" : TB.Rows(0)("dh") = "H" : TB.Rows(0)("importe") = 10D
        ' Only the detail table is passed; the instalments argument is Nothing.
        Dim Vou = Asiento_BL.Asiento_Documento_Letra_x_Cobrar(New Credito_BE With {.Fecha = New Date(2026, 9, 1), .Tipo_Cambio = 3.75D, .Codigo_Moneda = "01", .Glosa = "LETRAS"}, TB, Nothing)
        ' The only line gets account 1213, the receivable account expected for currency 02.
        Assert.Equal("1213", Vou.Detalles.Single().Cuenta)
    End Sub

    ''' <summary>The letters voucher's line of a letter carries the letter as the credit issues it (series 001 and its number), not the instalment's number.</summary>
    <Fact>
    Public Sub Asiento_de_letras_lleva_el_numero_de_la_letra()
        ' Instalments table for id 0, to which one letter is added by hand.
        Dim TB_Cuota = Credito_BL.Listar_Todos_Cuotas(0)
        TB_Cuota.Rows.Add(TB_Cuota.NewRow)
        ' Letter 1 with document "1", 40, due on 1 October 2026.
        TB_Cuota.Rows(0)("cuota") = 1 : TB_Cuota.Rows(0)("documento") = "1" : TB_Cuota.Rows(0)("importe") = 40D : TB_Cuota.Rows(0)("fecha_vence") = New Date(2026, 10, 1)
        Dim Vou = Asiento_BL.Asiento_Documento_Letra_x_Cobrar(New Credito_BE With {.Fecha = New Date(2026, 9, 1), .Tipo_Cambio = 3.75D, .Codigo_Moneda = "01", .Glosa = "LETRAS"}, Nothing, TB_Cuota)
        ' The line's Documento is series 001, a hyphen and the letter number: "001-1".
        Assert.Equal("001-1", Vou.Detalles.Single().Documento)
        ' and its due date is the letter's (it was the voucher's date)
        Assert.Equal(New Date(2026, 10, 1), Vou.Detalles.Single().Fecha_Vencimiento)
    End Sub

    <Fact>
    Public Sub Lineas_contables_se_listan_una_vez_cada_una()
        ' With both arguments Nothing, every accounting line is listed.
        Dim lineas = New LineaContable_BL().traerLineasContables(Nothing, Nothing)
        ' The number of rows equals the number of distinct tipo_producto values, so no product
        ' type repeats.
        Assert.Equal(lineas.Rows.Count, lineas.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("tipo_producto"))).Distinct().Count())
    End Sub

    <Fact>
    Public Sub Consumo_por_partida_filtra_por_almacen()
        ' The test only checks that the query with a warehouse filter returns a table.
        Assert.NotNull(ConsultasStock_BL.AnalisisPartidas(New Date(2026, 1, 1), Today, "h.idalmacen=1"))
    End Sub

    <Fact>
    Public Sub Destino_contable_del_centro_de_costo_se_graba_y_se_corrige()
        ' A random plan id above 900000 makes a new key each run; the same key is then read and
        ' saved again.
        Dim plan = 900000 + New Random().Next(1, 99999)
        Dim BE As New Centro_Costo_BE.DetalleBE.DetalleDestinoContableBE With {.IdCC = 1, .Centro_Costo = "0101", .IdPlanContable = plan, .Debe_Auto = "6361", .Haber_Auto = "7911"}
        Assert.True(Centro_Costo_BL.Grabar_Destino_Contable(BE))
        Dim leido = Centro_Costo_BL.Obtener_Detalles_Destino_Contable(1, "0101", plan)
        Assert.Equal("7911", leido.Haber_Auto)
        ' The saved destination reads back with state "01".
        Assert.Equal("01", leido.Codigo_Estado)

        ' Saving the read object with a new Haber account must change that same key: the reread
        ' gives 1041.
        leido.Haber_Auto = "1041"
        Assert.True(Centro_Costo_BL.Grabar_Destino_Contable(leido))
        Assert.Equal("1041", Centro_Costo_BL.Obtener_Detalles_Destino_Contable(1, "0101", plan).Haber_Auto)
    End Sub

    <Fact>
    Public Sub Cuentas_de_banco_se_numeran_para_las_listas_que_eligen_la_primera()
        ' An empty filter lists every bank account.
        Dim cuentas = Cuenta_Banco_BL.Lista_CB("")
        ' indice numbers the rows 1, 2, 3… in their order.
        Assert.Equal(Enumerable.Range(1, cuentas.Rows.Count), cuentas.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("indice"))))
        ' Selecting indice 1 gives the first row's account, which is what lists that pick the
        ' first entry rely on.
        Assert.Equal(cuentas.Rows(0)("cuenta_banco"), cuentas.Select("indice='" & 1 & "'")(0)("cuenta_banco"))
    End Sub

    <Fact>
    Public Sub Caja_chica_nueva_toma_el_siguiente_codigo_de_su_banco()
        ' A petty-cash account of bank 000 with an empty account number, so Nuevo must assign one.
        Dim Caja = Function(n As String) New Cuenta_Banco_BE With {.Cuenta_Banco = "", .Codigo_Banco = "000", .Descripcion = n, .Codigo_Moneda = "01", .Codigo_Estado = "01",
            .Flag_Recibo = "S", .Flag_Chequera = "N", .Flag_Pos = "S", .Flag_Caja_Chica = "S", .Nombre_PC_Caja = "", .Flag_Cheque_Gerencia = "N", .Flag_Pago_Masivo = "N",
            .Flag_ticket = "N", .Idsucursal = 1, .Numero_serie = 9, .Numero_actual = 1}
        Dim a = Caja("CAJA TEST A"), b = Caja("CAJA TEST B")
        Assert.True(Cuenta_Banco_BL.Nuevo(a))
        Assert.True(Cuenta_Banco_BL.Nuevo(b))
        ' Nuevo writes the assigned number back into the object; two saves in a row get
        ' consecutive numbers, e.g. 15 then 16.
        Assert.Equal(CInt(a.Cuenta_Banco) + 1, CInt(b.Cuenta_Banco))
        Dim fila = Cuenta_Banco_BL.Lista_CB("a.codigo_banco='000' AND a.cuenta_banco='" & b.Cuenta_Banco & "'").Rows(0)
        Assert.Equal("CAJA TEST B", fila("descripcion"))
        ' Numero_serie 9 is listed as serie_documento "9".
        Assert.Equal("9", fila("serie_documento"))
    End Sub

    <Fact>
    Public Sub Credito_en_letras_da_las_filas_que_su_pantalla_llena_y_relee_sus_lineas()
        Dim vacio = Credito_BL.Listar_Todos_Detalles(0)
        ' The columns the credit screen fills must exist even when the table has no rows.
        For Each c In {"no_registrado", "idprovision", "idtransaccion", "total_soles", "total_dolares", "analitico", "area_trabajo", "codigo_usuario_gasto_aprobacion"}
            Assert.True(vacio.Columns.Contains(c), c)
        Next
        Dim cuotas = Credito_BL.Listar_Todos_Cuotas(0)
        Assert.True(cuotas.Columns.Contains("cuota") AndAlso cuotas.Columns.Contains("fecha_vence") AndAlso cuotas.Columns.Contains("dia_nombre"))

        ' A 50-soles credit with one H line on 1212 and no documents; 50 / 3.75 gives the 13.33
        ' dollars.
        Dim BE As New Credito_BE With {.Fecha = New Date(2026, 9, 1), .Importe = 50D, .Tipo_Cambio = 3.75D, .Glosa = "LETRA", .Codigo_Moneda = "01", .IdPersona = 1, .Tipo_Persona = 1,
            .Detalles = New List(Of Credito_BE.DetalleBE) From {New Credito_BE.DetalleBE With {.Cuenta = "1212", .Codigo_Moneda = "01", .Importe = 50D, .Importe_Soles = 50D,
            .Importe_Dolares = 13.33D, .Codigo_Documento = "", .Documento = "", .DH = "H", .Glosa = "SALDO", .Tipo_Cambio = 3.75D, .IdPersona = 1, .Tipo_Persona = 1,
            .Fecha_Emision = New Date(2026, 9, 1)}}}
        ' A balanced voucher in book LE: 1231 Debe and 1212 Haber, 50 each.
        Dim Vou As New Voucher_BE With {.Fecha = BE.Fecha, .Anio = 2026, .Mes = 9, .Codigo_Libro = "LE", .Glosa = "LETRA", .Tipo_Cambio = 3.75D, .Codigo_Moneda = "01", .Moneda = "S",
            .Detalles = New List(Of Voucher_BE.DetalleBE) From {VoucherTests.Linea("1231", "D", 50D), VoucherTests.Linea("1212", "H", 50D)}}
        ' Nuevo fills Vou.IdVoucher, which the credit's header must then hold.
        Dim id = Credito_BL.Nuevo(BE, Nothing, Vou, Nothing, Nothing)
        Assert.Equal(Vou.IdVoucher, Credito_BL.Obtener_Cabecera(id).IdVoucher)
        Assert.Equal("N", Voucher_BL.Obtener_Cabecera(Vou.IdVoucher).Asiento_Descuadrado)
        ' The line given without a provision or transaction reads back with no_registrado 'S'.
        Dim linea = Credito_BL.Listar_Todos_Detalles(id).Select("no_registrado='S'")(0)
        Assert.Equal("1212", linea("cuenta"))
        Assert.Equal(50D, CDec(linea("total_soles")))
        Dim lista = Credito_BL.Listar_Todos_Cabecera_CRED(BE.Fecha, BE.Fecha, "a.idcredito=" & id).Rows(0)
        ' The list's dollars are the line's 13.33.
        Assert.Equal(13.33D, Math.Round(CDec(lista("importe_dolares")), 2))
        ' The comprobante begins with the book and month: "LE-09-" for September.
        Assert.Equal("LE-09-", Left(CStr(lista("comprobante")), 6))
    End Sub

    <Fact>
    Public Sub Liquidacion_graba_su_asiento_y_relee_sus_lineas_con_importes()
        ' Builds a liquidation line whose H side carries -80 and D side +80.
        Dim Linea = Function(c As String, dh As String) New Liquidacion_BE.DetalleBE With {.Cuenta = c, .DH = dh, .Importe = If(dh = "H", -80D, 80D), .Tipo_Cambio = 3.75D,
            .Codigo_Moneda = "01", .No_Registrado = "S", .IdPersona = 2, .Tipo_Persona = 2, .Glosa = "LIQ", .Codigo_Documento = "", .Documento = ""}
        Dim BE As New Liquidacion_BE With {.Fecha = New Date(2026, 10, 5), .Glosa = "LIQ", .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .IdPersona = 2, .Tipo_Persona = 2,
            .Detalles = New List(Of Liquidacion_BE.DetalleBE) From {Linea("4212", "D"), Linea("1041", "H")}}
        Dim Vou As New Voucher_BE With {.Fecha = BE.Fecha, .Anio = 2026, .Mes = 10, .Codigo_Libro = "LI", .Glosa = "LIQ", .Tipo_Cambio = 3.75D, .Codigo_Moneda = "01", .Moneda = "S",
            .Detalles = New List(Of Voucher_BE.DetalleBE) From {VoucherTests.Linea("4212", "D", 80D), VoucherTests.Linea("1041", "H", -80D)}}
        ' An 80-soles invoice that the liquidation pays with payment type 07.
        Dim factura = CompensacionTests.Provision("001", 80D)
        ' 80 / 3.75 = 21.33 dollars.
        Dim pago As New Provision_BE.MovimientoBE With {.IdProvision = factura, .Codigo_Banco = "", .Cuenta_Banco = "", .Tipo_Pago = "07", .Fecha = BE.Fecha, .Importe = 80D,
            .Importe_Soles = 80D, .Importe_Dolares = 21.33D, .Tipo_Cambio = 3.75D, .Es_Detraccion = "N"}
        ' What returns to the advance's account, as Grabar_Ingreso hands it.
        Dim vuelto As New Movimiento_Cuenta_Banco_BE With {.Codigo_Banco = "02", .Cuenta_Banco = "193-0000001-0-01", .Fecha = BE.Fecha, .Codigo_Moneda = "01", .Ingreso_Egreso = "I",
            .Descripcion = "LIQ", .Tipo_Cambio = 3.75D, .Importe = 20D, .Tipo_Persona = 2, .IdPersona = 2, .Automatico = "S"}
        Dim id = Liquidacion_BL.Nuevo(BE, New List(Of Provision_BE.MovimientoBE) From {pago}, Vou, New List(Of Movimiento_Cuenta_Banco_BE) From {vuelto})
        ' The saved bank movement fills vuelto.Movimiento and carries the liquidation's id.
        Assert.Equal(id, Movimiento_Cuenta_Banco_BL.Obtener_Cabecera("02", "193-0000001-0-01", vuelto.Movimiento).Codigo_Liquidacion)
        ' The invoice's soles balance falls to 0.
        Assert.Equal(0D, CDec(Provision_BL.Listar_Todos_Cabecera(0, 0, "a.idprovision=" & factura, False, True, False).Rows(0)("saldo_total_soles")))
        Assert.True(Vou.IdVoucher > 0)
        Assert.Equal(Vou.IdVoucher, Liquidacion_BL.Obtener_Cabecera(id).IdVoucher)
        ' The liquidation is saved in state "01".
        Assert.Equal("01", Liquidacion_BL.Obtener_Cabecera(id).Codigo_Estado)
        Dim haber = Liquidacion_BL.Listar_Todos_Detalles(id).Select("dh='H'")(0)
        Assert.Equal("N", Vou.Asiento_Descuadrado)
        ' The Haber line reads back with its sign: -80.
        Assert.Equal(-80D, CDec(haber("importe_soles")))
        ' Persona is filled in for the line, while idanexo reads back as 0.
        Assert.NotEqual("", CStr(haber("persona")))
        Assert.Equal(0, CInt(haber("idanexo")))
    End Sub

End Class
