Imports System.Windows.Forms
Imports Mantenimientos.Win
Imports TelviZo.BusinessLogic

''' <summary>Finance screens: the compensation's line dialog (293), a saved credit in letters (307) and its document picker,
''' a scheduled supplier invoice received (306) and a purchase line (294), opened as their callers open them.</summary>
Public Class PantallasFinanzasTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>A credit invoice (30 days; or the document given) of one line for the amount, as Reg. Doc. Ventas saves it; the number typed, or the next;
    ''' its line of the product given, from the guide given, as the guide picker fills it.</summary>
    Private Shared Function VentaAlCredito(importe As Decimal, Optional persona As Integer = 3, Optional documento As String = "001", Optional igv As Decimal = 0,
                                           Optional moneda As String = "01", Optional guia As Integer = 0, Optional numero As Integer = 0,
                                           Optional producto As String = "1000100001") As Documento_Transaccion_BE
        Dim doc As New Documento_Transaccion_BE With {.Codigo_Documento = documento, .Numero_Serie = 1, .Numero_Documento = numero, .Fecha_Documento = Today, .Fecha_Vencimiento = Today.AddDays(30),
            .IdPersona = persona, .Tipo_Persona = 1, .Codigo_Moneda = moneda, .Tipo_Cambio = 3.75D, .Codigo_ForPag = "003", .IdVendedor = 1, .Importe_Total = importe, .Importe_IGV = igv, .Importe_SubTotal = importe - igv,
            .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE)({New Documento_Transaccion_BE.DetalleBE With {.Codigo_Producto = producto, .Cantidad = 1,
            .Precio_Unitario = importe, .Importe_Total = importe, .idkardex = guia, .Codigo_UniMed_SUNAT = "NIU"}})}
        Documento_Transaccion_BL.Nuevo(doc, Nothing, Nothing, Nothing, Nothing, Nothing)
        Return doc
    End Function

    ''' <summary>Reg. Doc. Ventas' list (its menu row): a credit note (003, stored positive as its editor saves it) reads as a credit, so an invoice and
    ''' its note net to nothing owed; Punto de Venta's Reg. Doc. Ventas (83) reads it so too.</summary>
    <Fact>
    Public Sub ListaDeVentasLeeLaNotaDeCreditoComoAbono()
        Dim factura = VentaAlCredito(387.9D), nota = VentaAlCredito(387.9D, documento:="003")
        Using principal As New Principal
            principal.Show()
            Dim lista As Tran_Documento_Venta = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "Tran_Documento_Venta"))
            lista.Actualizar()
            Terminado(Ctl(lista, "BackgroundWorker1"))
            Dim filas = DirectCast(Ctl(lista, "GridControl2").DataSource, DataTable).Select("idtransaccion IN (" & factura.IdTransaccion & ", " & nota.IdTransaccion & ")", "idtransaccion")
            Assert.Equal({387.9D, -387.9D}, filas.Select(Function(f) CDec(f("importe_total_soles"))))
            Assert.Equal(0D, filas.Sum(Function(f) CDec(f("importe_saldo_soles"))))
        End Using
        ' Punto de Venta's Reg. Doc. Ventas (83, TipoNotaCredito) lists it as a credit too, as it lists the POS notes.
        Assert.Equal(-387.9D, CDec(Documento_Transaccion_BL.traerTiposNC(Nothing, Nothing, "a.idtransaccion=" & nota.IdTransaccion).Rows(0)("importe_total_soles")))
    End Sub

    ''' <summary>Detracciones (296): a user who may add goods and services types (Man Tipo Bien Servicio Tesoreria, the program its editor
    ''' checks) gets Nuevo, and no Exportar without that right (the list followed the rights of the operation types).</summary>
    <Fact>
    Public Sub DetraccionesSigueLosPermisosDeSusTiposDeBienOServicio()
        ConAcceso(General.ePrograma.Man_Tipo_Bien_Servicio_Tesoreria, eTipoAcceso.Agregar)
        Try
            Using lista As New Man_Detraccion_Tipo_Bien_Servicio
                lista.Show()
                Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, Ctl(lista, "btnNuevo").Visibility)
                Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Never, Ctl(lista, "btnExportar").Visibility)
            End Using
        Finally
            General.TB_Acceso = Nothing
        End Try
    End Sub

    ''' <summary>Estado de Cuentas x Cobrar (298, its menu row): a credit note (003) reads as a credit, amounts and balance, so the customer's
    ''' balance nets its invoice less its note.</summary>
    <Fact>
    Public Sub EstadoDeCuentaLeeLaNotaDeCreditoComoAbono()
        Dim factura = VentaAlCredito(567.7D), nota = VentaAlCredito(298D, documento:="003")
        Using principal As New Principal
            principal.Show()
            Dim lista As Con_Estado_Cuenta_x_Cobrar = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "Con_Estado_Cuenta_x_Cobrar"))
            lista.Actualizar()
            Terminado(Ctl(lista, "BackgroundWorker1"))
            Dim filas = DirectCast(Ctl(lista, "GridControl2").DataSource, DataTable).Select("idtransaccion IN (" & factura.IdTransaccion & ", " & nota.IdTransaccion & ")", "idtransaccion")
            Assert.Equal({567.7D, -298D}, filas.Select(Function(f) CDec(f("importe_total"))))
            Assert.Equal(269.7D, filas.Sum(Function(f) CDec(f("saldo"))))
        End Using
    End Sub

    ''' <summary>Compensación (293), No Registrado: a Haber line comes back negative, so it cancels a Debe line of the same amount.</summary>
    <Fact>
    Public Sub LineaAlHaberDeCompensacionVuelveNegativa()
        Using dlg As New Tran_Compensacion_No_Registrado
            dlg.Anio = 2026
            dlg.BE.Cuenta = "1041" : dlg.BE.DH = "H" : dlg.BE.Importe = 88.4D : dlg.BE.Glosa = "BANCO"
            dlg.Show()
            Ctl(dlg, "btnGrabar").PerformClick()
            Assert.Equal("1", dlg.Tag)
            Assert.Equal(-88.4D, dlg.BE.Importe)
        End Using
    End Sub

    ''' <summary>Collecting (Por Cobrar), the documents are on the Haber: the counterpart on the Debe comes back negative (so the voucher balances)
    ''' and a line with no document carries an empty one.</summary>
    <Fact>
    Public Sub LineaAlDebeDeCompensacionPorCobrarVuelveNegativa()
        Using dlg As New Tran_Compensacion_No_Registrado With {.Anio = 2026, .Ingreso_Egreso = "I"}
            dlg.BE.Cuenta = "1041" : dlg.BE.DH = "D" : dlg.BE.Importe = 50D : dlg.BE.Glosa = "BANCO"
            dlg.Show()
            Ctl(dlg, "btnGrabar").PerformClick()
            Assert.Equal(-50D, dlg.BE.Importe)
            Assert.Equal("", dlg.BE.Doc)
        End Using
    End Sub

    ''' <summary>Compensación (293) reopened: its No Registrado line, with no document, is removed by Eliminar.</summary>
    <Fact>
    Public Sub LineaNoRegistradaSinDocumentoSeElimina()
        Dim BE As New Compensacion_BE With {.Fecha = Today, .Glosa = "COMPENSACION ELIMINAR", .Tipo_Cambio = 3.75D, .IdPersona = 15, .Tipo_Persona = 1,
            .Codigo_Moneda = "01", .Por_Pagar = "N", .Por_Cobrar = "S", .Detalles = New List(Of Compensacion_BE.DetalleBE) From {New Compensacion_BE.DetalleBE With {
            .Cuenta = "1041", .IdPersona = 15, .Tipo_Persona = 1, .Glosa = "", .Codigo_Documento = "", .Documento = "", .Codigo_Moneda = "01", .Centro_Costo = "",
            .DH = "D", .Importe = -50D, .No_Registrado = "S", .Adelanto = "N", .Analitico_Contable = "", .Partida = "", .Codigo_Banco = "", .Cuenta_Banco = "",
            .Tipo_Cambio = 3.75D, .Tipo_Cambio_Original = 3.75D}}}
        Dim id = Compensacion_BL.Nuevo(BE, New List(Of Provision_BE.MovimientoBE), Nothing, New List(Of Documento_Transaccion_BE.MovimientoBE))
        Using F As New Tran_Compensacion_Edit With {.Id_Registro = id, .Padre = New Tran_Compensacion}
            F.Show()
            Confirmando(AddressOf F.Eliminar)
            Assert.Equal(0, DirectCast(Ctl(F, "GridControl1").DataSource, DataTable).Rows.Count)
        End Using
    End Sub

    ''' <summary>A saved credit reopens with the frequency its letters were given (15 days) and keeps its letter.</summary>
    <Fact>
    Public Sub CreditoGuardadoReabreConSuFrecuencia()
        Dim fecha = New Date(2026, 11, 2)
        Dim letra As New Documento_Transaccion_BE With {.Codigo_Documento = Documento_BL.Obtener_Codigo_Documento("flag_letraxcobrar"), .Numero_Serie = 1,
            .Numero_Documento = 61, .Fecha_Documento = fecha, .Fecha_Vencimiento = fecha.AddDays(15), .IdPersona = 15, .Tipo_Persona = 1, .Codigo_Moneda = "01",
            .Tipo_Cambio = 3.75D, .Importe_Total = 40D, .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE)}
        Dim id = Credito_BL.Nuevo(New Credito_BE With {.Fecha = fecha, .Importe = 40D, .Tipo_Cambio = 3.75D, .Glosa = "CREDITO", .Codigo_Moneda = "01", .IdPersona = 15,
            .Tipo_Persona = 1, .Detalles = New List(Of Credito_BE.DetalleBE)}, Nothing, Nothing, New List(Of Documento_Transaccion_BE) From {letra}, Nothing)
        Using F As New Tran_Documento_Letra_X_Cobrar_Edit
            F.Id_Registro = id
            F.Show()
            Assert.Equal(15D, CDec(Ctl(F, "spFrecuencia").Value))
            Assert.Equal(1, DirectCast(Ctl(F, "GridControl2").DataSource, DataTable).Rows.Count)
        End Using
    End Sub

    ''' <summary>The documents picker (Agregar Doc.) shows the person it is given and lists only that person's documents.</summary>
    <Fact>
    Public Sub SelectorDeDocumentosMuestraSuPersona()
        General.TB_Estados = Estado_BL.Listar_Todos()   ' as the program's start loads them: the picker colours its rows by them
        Using F As New Registrado
            F.Flag_CxC = True
            F.IdPersona = 15
            F.Filtro_P = "1 = 0" : F.Filtro_C = "1 = 1"
            F.Show()
            Assert.Equal("CLIENTE DEMO S.A.C.", Ctl(F, "busProveedor").Descripcion)
        End Using
    End Sub

    ''' <summary>Compensación (293) in dollars, Agregar Doc.: a soles document half collected shows what was collected and its balance in dollars
    ''' too, as its total (they were 0.00), as 298's US$ columns do.</summary>
    <Fact>
    Public Sub DocumentoEnSolesMuestraSuSaldoEnDolares()
        Dim doc = VentaAlCredito(75D)
        Documento_Transaccion_BL.registraMovimientos(New List(Of Documento_Transaccion_BE.MovimientoBE) From {New Documento_Transaccion_BE.MovimientoBE With {
            .idtransaccion = doc.IdTransaccion, .fecha = Today, .codigo_forma_pagoventa = "001", .codigo_moneda = "01", .tipo_cambio = 3.75D, .importe = 37.5D,
            .importe_mn = 37.5D, .importe_me = 10D}})
        General.TB_Estados = Estado_BL.Listar_Todos()
        Using F As New Tran_Registrado With {.Programa = General.ePrograma.Aplicaciones_Contables, .IdPersona = 3, .Filtro_P = "1 = 0",
                                             .Filtro_C = "a.idtransaccion = " & doc.IdTransaccion}
            F.Show()
            Terminado(Ctl(F, "BackgroundWorker1"))
            Dim fila = DirectCast(Ctl(F, "GridControl1").DataSource, DataTable).Rows(0)
            Assert.Equal({20D, 10D, 10D}, {"importe_total_dolares", "importe_acuenta_dolares", "importe_saldo_dolares"}.Select(Function(c) Math.Round(CDec(fila(c)), 2)))
        End Using
    End Sub

    ''' <summary>A scheduled supplier invoice opened from its schedule (306) offers Procesar and Rechazar and its payment forms.</summary>
    <Fact>
    Public Sub FacturaProgramadaSeProcesaORechazaAlRecepcionarla()
        Dim id = CInt(Ejecutar("INSERT INTO documentos_recepcion_cabecera (idpersona, codigo_documento, documento, fecha_emision, fecha_vencimiento, fecha_recepcion, codigo_moneda, " &
                               "codigo_forpag, tipo_cambio, glosa, flag_programado, codigo_programacion) VALUES (2, '001', 'F061-000001', @f, @f, @f, '01', '003', 3.75, 'PROGRAMADA', 'S', '1') " &
                               "RETURNING codigo_recepcion", "@f", New Date(2026, 12, 1)))
        Try
            Using F As New Tran_Documento_Recepcion_Compra_Edit
                F.Codigo_Programacion = 1
                F.Id_Registro = id
                F.Show()
                Assert.True(Ctl(F, "btnProcesar").Visible)
                Assert.True(Ctl(F, "btnRechazar").Visible)
                Assert.Equal("003", Ctl(F, "cbFormaPago").EditValue)
                Assert.NotNull(Ctl(F, "cbFormaPago").Properties.DataSource)
            End Using
        Finally
            Ejecutar("DELETE FROM documentos_recepcion_cabecera WHERE codigo_recepcion = @id", "@id", id)
        End Try
    End Sub

    ''' <summary>Finanzas' rows Recepcion Doc. Compra and Recepcion Recibo por Honorarios open their editors on a new document: a supplier invoice
    ''' with a line added by Agregar [F1] (the purchase line dialog) and a fee receipt of the natural person and works item seeded are received.</summary>
    <Fact>
    Public Sub FacturaYReciboDeHonorariosSeRecepcionanDesdeElMenu()
        Dim numero = CStr(Now.Ticks Mod 10000000)
        Try
            Using principal As New Principal, t As New Timer With {.Interval = 200}
                principal.Show()
                Dim compra As Tran_Documento_Recepcion_Compra_Edit = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "Tran_Documento_Recepcion_Compra_Edit"))
                Ctl(compra, "busProveedor").Codigo = "2" : Ctl(compra, "busDocumento").Codigo = "001"
                Ctl(compra, "txtNumeroDocumento").EditValue = numero : Ctl(compra, "txtGlosa").EditValue = "FACTURA DEL MENU"
                ' The line dialog: an item of 100.00 (its IGV 18.00), Grabar.
                AddHandler t.Tick, Sub()
                                       For Each d In Application.OpenForms.OfType(Of Tran_Documento_Recepcion_Compra_No_Registrado).ToList()
                                           Ctl(d, "busGeneral").Codigo = "E001" : Ctl(d, "busCentroCostos").Codigo = "1" : Ctl(d, "txtImporte").EditValue = 100D
                                           Ctl(d, "btnGrabar").PerformClick()
                                       Next
                                   End Sub
                t.Start()
                Ctl(compra, "btnAgregar").PerformClick()
                Confirmando(AddressOf compra.Grabar)
                Dim honorario As Tran_Documento_Recepcion_Honorario_Edit = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "Tran_Documento_Recepcion_Honorario_Edit"))
                Ctl(honorario, "busProveedor").Codigo = CStr(Ejecutar("SELECT idpersona FROM persona WHERE numero_identidad = '40123456'"))
                Ctl(honorario, "busDocumento").Codigo = "030" : Ctl(honorario, "busPartida").Codigo = "E003"
                Ctl(honorario, "txtSerieDocumento").EditValue = "001" : Ctl(honorario, "txtNumeroDocumento").EditValue = numero
                Ctl(honorario, "txtGlosa").EditValue = "RECIBO DEL MENU" : Ctl(honorario, "txtImporte").EditValue = 500D
                Confirmando(AddressOf honorario.Grabar)
            End Using
            Assert.Equal(118D, CDec(Ejecutar("SELECT total_soles FROM documentos_recepcion_cabecera WHERE codigo_documento = '001' AND documento = @d", "@d", numero)))
            Assert.Equal(500D, CDec(Ejecutar("SELECT total_soles FROM documentos_recepcion_cabecera WHERE codigo_documento = '030' AND documento = @d", "@d", "001-" & numero)))
        Finally
            Ejecutar("DELETE FROM documentos_recepcion_detalle WHERE codigo_recepcion IN (SELECT codigo_recepcion FROM documentos_recepcion_cabecera WHERE documento IN (@a, @b))",
                     "@a", numero, "@b", "001-" & numero)
            Ejecutar("DELETE FROM documentos_recepcion_cabecera WHERE documento IN (@a, @b)", "@a", numero, "@b", "001-" & numero)
        End Try
    End Sub

    ''' <summary>Programacion Pagos (its menu row): Aprobar answered Sí whose comment is closed with Salir leaves the schedule unapproved.</summary>
    <Fact>
    Public Sub ProgramacionNoSeApruebaSinSuComentario()
        Dim codigo = Documento_Recepcion_Programacion_BL.Nuevo(New Documento_Recepcion_Programacion_BE With {.Fecha_Pago = Today, .Glosa = "PAGOS SIN COMENTARIO"}, Nothing)
        Try
            Using principal As New Principal, t As New Timer With {.Interval = 200}
                principal.Show()
                Dim lista As Tran_Documento_Recepcion_Programacion = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "Tran_Documento_Recepcion_Programacion"))
                lista.Actualizar()
                Terminado(Ctl(lista, "BackgroundWorker1"))
                Dim tb = DirectCast(Ctl(lista, "GridControl1").DataSource, DataTable)
                Ctl(lista, "BandedGridView1").FocusedRowHandle = tb.Rows.IndexOf(tb.Select("codigo_programacion = '" & codigo & "'")(0))
                AddHandler t.Tick, Sub()
                                       For Each f In Application.OpenForms.OfType(Of Motivo_Referencia).ToList()
                                           f.Salir()
                                       Next
                                   End Sub
                t.Start()
                Confirmando(AddressOf lista.Aprobar)
            End Using
            Assert.Equal("N", Ejecutar("SELECT COALESCE(flag_aprobado, 'N') FROM documento_recepcion_programacion WHERE codigo_programacion = @c", "@c", CStr(codigo)))
        Finally
            Ejecutar("DELETE FROM documento_recepcion_programacion WHERE codigo_programacion = @c", "@c", CStr(codigo))
        End Try
    End Sub

    ''' <summary>Contabilizar Ventas Crédito (319): a collection of Ver Cancelación (298) is posted with its cash on the debit, and the list shows its voucher.</summary>
    <Fact>
    Public Sub CobranzaDeCreditoSeContabilizaConSuDebe()
        Dim doc = VentaAlCredito(59D)
        ' What Tran_Documento_Cancelacion.Grabar records.
        Documento_Transaccion_BL.registraMovimientos(New List(Of Documento_Transaccion_BE.MovimientoBE) From {New Documento_Transaccion_BE.MovimientoBE With {
            .idtransaccion = doc.IdTransaccion, .fecha = Today, .codigo_forma_pagoventa = "001", .codigo_moneda = "01", .tipo_cambio = 3.75D, .importe = 12.5D,
            .importe_mn = 12.5D, .importe_me = 3.33D}})
        Using F As New ContabilizarVentasCredito
            F.Show()
            F.actualizar_inicio() : F.actualizar_fin()
            DirectCast(Ctl(F, "gcPrincipal").DataSource, DataTable).Select("idtransaccion=" & doc.IdTransaccion)(0)("ok") = True
            F.voucherInicio()
        End Using
        Dim id = Ejecutar("SELECT idvoucher_cobranza FROM movimiento_documento WHERE idtransaccion = @t", "@t", doc.IdTransaccion)
        Assert.Equal("1011 D 12.50, 1212 H 12.50", Ejecutar("SELECT string_agg(cuenta || ' ' || dh || ' ' || importe_soles, ', ' ORDER BY dh) FROM voucher_detalle WHERE idvoucher = @v", "@v", id))
        Assert.StartsWith("IN-", CStr(Documento_Transaccion_BL.Listar_Todos_Cabecera_Credito(Today, Today, "a.idtransaccion=" & doc.IdTransaccion).Rows(0)("comprobante_cobranza")))
    End Sub

    ''' <summary>Contabilizar Ventas Crédito (319): of an invoice collected twice on one day (US$ 20.00 = S/ 75.00, then S/ 119.80), the ticked
    ''' S/ 119.80 is posted alone, balanced; the US$ one, ticked later, is posted alone, balanced, too.</summary>
    <Fact>
    Public Sub CobranzaDelMismoDiaSeContabilizaSolaYCuadrada()
        Dim doc = VentaAlCredito(194.8D)
        Documento_Transaccion_BL.registraMovimientos(New List(Of Documento_Transaccion_BE.MovimientoBE) From {
            New Documento_Transaccion_BE.MovimientoBE With {.idtransaccion = doc.IdTransaccion, .fecha = Today, .codigo_forma_pagoventa = "001", .codigo_moneda = "02",
                .tipo_cambio = 3.75D, .importe = 20D, .importe_mn = 75D, .importe_me = 20D},
            New Documento_Transaccion_BE.MovimientoBE With {.idtransaccion = doc.IdTransaccion, .fecha = Today, .codigo_forma_pagoventa = "001", .codigo_moneda = "01",
                .tipo_cambio = 3.75D, .importe = 119.8D, .importe_mn = 119.8D, .importe_me = 31.95D}})
        For Each m In {2, 1}
            Using F As New ContabilizarVentasCredito
                F.Show()
                F.actualizar_inicio() : F.actualizar_fin()
                DirectCast(Ctl(F, "gcPrincipal").DataSource, DataTable).Select("idtransaccion=" & doc.IdTransaccion & " AND movimiento=" & m)(0)("ok") = True
                F.voucherInicio()
            End Using
        Next
        Dim asiento = Function(m As Integer) Ejecutar("SELECT string_agg(dh || ' ' || importe_soles, ', ' ORDER BY dh) FROM voucher_detalle WHERE idvoucher = " &
                                                      "(SELECT idvoucher_cobranza FROM movimiento_documento WHERE idtransaccion = @t AND movimiento = @m)", "@t", doc.IdTransaccion, "@m", m)
        Assert.Equal("D 119.80, H 119.80", asiento(2))
        Assert.Equal("D 75.00, H 75.00", asiento(1))
    End Sub

    ''' <summary>Contabilizar Ventas Crédito (319): a soles invoice's US$ 20.00 collection (S/ 75.00) is posted in soles, the invoice's currency,
    ''' crediting the invoice's account (1212), which Contabilizar Ventas debits, as its cash goes to the debit.</summary>
    <Fact>
    Public Sub CobranzaEnDolaresDeFacturaEnSolesAbonaSuCuenta()
        Dim doc = VentaAlCredito(184.3D)
        Documento_Transaccion_BL.registraMovimientos(New List(Of Documento_Transaccion_BE.MovimientoBE) From {New Documento_Transaccion_BE.MovimientoBE With {
            .idtransaccion = doc.IdTransaccion, .fecha = Today, .codigo_forma_pagoventa = "001", .codigo_moneda = "02", .tipo_cambio = 3.75D, .importe = 20D,
            .importe_mn = 75D, .importe_me = 20D}})
        Using F As New ContabilizarVentasCredito
            F.Show()
            F.actualizar_inicio() : F.actualizar_fin()
            DirectCast(Ctl(F, "gcPrincipal").DataSource, DataTable).Select("idtransaccion=" & doc.IdTransaccion)(0)("ok") = True
            F.voucherInicio()
        End Using
        Dim id = Ejecutar("SELECT idvoucher_cobranza FROM movimiento_documento WHERE idtransaccion = @t", "@t", doc.IdTransaccion)
        Assert.Equal("1011 D 75.00 01, 1212 H 75.00 01", Ejecutar("SELECT string_agg(cuenta || ' ' || dh || ' ' || importe_soles || ' ' || codigo_moneda, ', ' ORDER BY dh) " &
                                                             "FROM voucher_detalle WHERE idvoucher = @v", "@v", id))
    End Sub

    ''' <summary>Contabilizar Ventas Crédito (319): Contabilizar before any search posts nothing and says so with an Error alert, as Contabilizar Ventas
    ''' does, not with Éxito.</summary>
    <Fact>
    Public Sub ContabilizarSinListaNoAvisaExito()
        Using F As New ContabilizarVentasCredito
            F.Show()
            Dim antes = Errores()
            Confirmando(Sub() DirectCast(Ctl(F, "btnContabilizar"), DevExpress.XtraBars.BarItem).PerformClick())
            Terminado(Ctl(F, "hiloContabilizar"))
            Terminado(Ctl(F, "hiloDatos"))
            Assert.NotEmpty(Errores().Except(antes))
        End Using
    End Sub

    ''' <summary>Reg. Doc. Ventas (51): Anular of an invoice whose collection is posted (Contabilizar Ventas Crédito, 319) is refused, as before it is posted.</summary>
    <Fact>
    Public Sub AnularVentaConCobranzaContabilizadaSeNiega()
        Dim doc = VentaAlCredito(24D)
        Documento_Transaccion_BL.registraMovimientos(New List(Of Documento_Transaccion_BE.MovimientoBE) From {New Documento_Transaccion_BE.MovimientoBE With {
            .idtransaccion = doc.IdTransaccion, .fecha = Today, .codigo_forma_pagoventa = "001", .codigo_moneda = "01", .tipo_cambio = 3.75D, .importe = 12D}})
        Using F As New ContabilizarVentasCredito
            F.Show()
            F.actualizar_inicio() : F.actualizar_fin()
            DirectCast(Ctl(F, "gcPrincipal").DataSource, DataTable).Select("idtransaccion=" & doc.IdTransaccion)(0)("ok") = True
            F.voucherInicio()
        End Using
        AnularEnRegDocVentas(doc.IdTransaccion)
        Assert.NotEqual("05", CStr(Ejecutar("SELECT codigo_estado FROM cabecera_documento WHERE idtransaccion = @t", "@t", doc.IdTransaccion)))
    End Sub

    ''' <summary>Reg. Doc. Ventas (51): an invoice made from a guide (saved, then its guide invoiced, as Facturar Guías does) is the guide's Nro Doc. Referencia
    ''' in Guías Corporativas (192); annulled, the guide is offered again to invoice.</summary>
    <Fact>
    Public Sub AnularFacturaDeGuiaOfreceLaGuiaOtraVez()
        Dim guia = GuiaDe(1)
        Dim doc = FacturaDeGuia(guia)
        Assert.Equal(Ejecutar("SELECT documento FROM cabecera_documento WHERE idtransaccion = @t", "@t", doc.IdTransaccion),
                     Kardex_BL.ListaGuiasCorporativo(Today, Today, "a.idkardex = " & guia).Rows(0)("numero_documento_factura"))
        AnularEnRegDocVentas(doc.IdTransaccion)
        Assert.Equal(1, Kardex_BL.salidasPorFacturar(0, "a.idkardex = " & guia).Rows.Count)
    End Sub

    ''' <summary>Reg. Doc. Ventas (51): a guide invoiced in two parts, the first invoice annulled, gets back that part only; the guide names its live
    ''' invoice, of the type Guías Corporativas (192) shows as Tipo Doc. Referencia.</summary>
    <Fact>
    Public Sub AnularPrimeraFacturaDeGuiaDevuelveSoloSuParte()
        Dim guia = GuiaDe(3)
        Dim primera = FacturaDeGuia(guia), segunda = FacturaDeGuia(guia)
        AnularEnRegDocVentas(primera.IdTransaccion)
        Dim fila = Kardex_BL.ListaGuiasCorporativo(Today, Today, "a.idkardex = " & guia).Rows(0)
        Assert.Equal(1D, CDec(fila("cantidad_facturada")))
        Assert.Equal(Ejecutar("SELECT documento FROM cabecera_documento WHERE idtransaccion = @t", "@t", segunda.IdTransaccion), fila("numero_documento_factura"))
        Assert.Equal("FACTURA", fila("documento_referencia"))
    End Sub

    ''' <summary>Reg. Doc. Ventas (51): an annulled invoice of a guide, deleted once its number is typed again for another invoice of the guide, gives back nothing again.</summary>
    <Fact>
    Public Sub EliminarFacturaAnuladaDeGuiaNoDevuelveOtraVez()
        Dim guia = GuiaDe(2)
        Dim anulada = FacturaDeGuia(guia)
        AnularEnRegDocVentas(anulada.IdTransaccion)
        FacturaDeGuia(guia, anulada.Numero_Documento)
        AnularEnRegDocVentas(anulada.IdTransaccion) ' the list's Anular of an annulled document is its Eliminar
        Assert.Equal(1D, CDec(Kardex_BL.ListaGuiasCorporativo(Today, Today, "a.idkardex = " & guia).Rows(0)("cantidad_facturada")))
    End Sub

    ''' <summary>A guide (Guías Corporativas, 192) of the quantity of one product (or a line of each product given) to a customer, with what ParteEdit asks to save it again.</summary>
    Private Shared Function GuiaDe(cantidad As Decimal, ParamArray productos() As String) As Integer
        Return Kardex_BL.Nuevo(New TelviZo.BusinessEntities.Kardex_BE With {.IdAlmacen = 1, .IdMovimiento = 2, .Codigo_Documento = "005", .Numero_Serie = 1, .Fecha = Now,
            .Codigo_Moneda = "01", .Tipo_Cambio_Almacen = 3.5D, .Tipo_Persona = 1, .IdPersona = 15, .Detalles = If(productos.Length = 0, {"1000100001"}, productos).Select(
            Function(p) New TelviZo.BusinessEntities.Kardex_BE.DetalleBE With {.Codigo_Producto = p, .Codigo_UniMed = "01", .Glosa_detalle = "", .Cantidad = cantidad}).ToList()}, Nothing, Nothing, Nothing, Nothing)
    End Function

    ''' <summary>An invoice of 1 of the guide's product (VENTA CONTRA GUIA): saved, then its guide invoiced, as Reg. Doc. Ventas does.</summary>
    Private Shared Function FacturaDeGuia(guia As Integer, Optional numero As Integer = 0, Optional producto As String = "1000100001") As Documento_Transaccion_BE
        Dim doc = VentaAlCredito(30D, guia:=guia, numero:=numero, producto:=producto)
        Kardex_BL.facturarGuias(doc, doc.IdTransaccion)
        Return doc
    End Function

    ''' <summary>Guías Corporativas (192, its menu row): Editar of the guide's row (ParteEdit), the change given, then Grabar answered Sí.</summary>
    Private Shared Sub EditarEnGuiasCorporativas(guia As Integer, cambio As Action(Of ParteEdit))
        General.TB_Estados = Estado_BL.Listar_Todos()
        Using principal As New Principal
            principal.Show()
            Dim lista As GuiaRemisionCorporativo = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "GuiaRemisionCorporativo"))
            Terminado(Ctl(lista, "BackgroundWorker1"))
            Dim vista = Ctl(lista, "GridView1")
            vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(i) CInt(vista.GetRowCellValue(i, "idkardex")) = guia)
            Ctl(lista, "btnEditar").PerformClick()
            Dim edicion = Application.OpenForms.OfType(Of ParteEdit).Single(Function(f) f.IdRegistro = guia)
            cambio(edicion)
            Confirmando(AddressOf edicion.Grabar)
        End Using
    End Sub

    ''' <summary>Guías Corporativas (192, its menu row): an invoiced guide opened with Editar (ParteEdit) and saved with a new Observación stays
    ''' invoiced (Facturado, its invoice named) and is not offered again to invoice.</summary>
    <Fact>
    Public Sub EditarGuiaFacturadaLaDejaFacturada()
        Dim guia = GuiaDe(1)
        Dim doc = FacturaDeGuia(guia)
        EditarEnGuiasCorporativas(guia, Sub(edicion) Ctl(edicion, "txtObs").EditValue = "EDITADA")
        Dim fila = Kardex_BL.ListaGuiasCorporativo(Today, Today, "a.idkardex = " & guia).Rows(0)
        Assert.Equal({"EDITADA", "S", CStr(Ejecutar("SELECT documento FROM cabecera_documento WHERE idtransaccion = @t", "@t", doc.IdTransaccion))},
                     {CStr(fila("glosa")), CStr(fila("flag_facturado")), CStr(fila("numero_documento_factura"))})
        Assert.Equal(0, Kardex_BL.salidasPorFacturar(0, "a.idkardex = " & guia).Rows.Count)
    End Sub

    ''' <summary>Guías Corporativas (192, its menu row): a guide of three products, the third invoiced, opened with Editar (ParteEdit), its first line
    ''' deleted and saved, keeps the third product invoiced (now its second line) and its creator.</summary>
    <Fact>
    Public Sub EditarGuiaSinSuPrimeraLineaDejaFacturadaLaTercera()
        Dim guia = GuiaDe(1, "1000100001", "3000100001", "2000100001")
        FacturaDeGuia(guia, producto:="2000100001")
        Ejecutar("UPDATE kardex SET usuario_creador = 'JPEREZ' WHERE idkardex = @k", "@k", guia) ' made by another user
        EditarEnGuiasCorporativas(guia, Sub(edicion)
                                            Ctl(edicion, "GridView1").FocusedRowHandle = 0
                                            Confirmando(AddressOf edicion.Eliminar)
                                        End Sub)
        Assert.Equal({"2000100001 2 1", "JPEREZ"}, {CStr(Ejecutar("SELECT codigo_producto || ' ' || secuencia || ' ' || CAST(cantidad_facturada AS int) FROM detalle_kardex " &
            "WHERE idkardex = @k AND cantidad_facturada > 0", "@k", guia)), CStr(Ejecutar("SELECT usuario_creador FROM kardex WHERE idkardex = @k", "@k", guia))})
    End Sub

    ''' <summary>Reg. Doc. Ventas' list (its menu row): Anular of the document's row, answered Sí.</summary>
    Friend Shared Sub AnularEnRegDocVentas(id As Integer)
        Using principal As New Principal
            principal.Show()
            Dim lista As Tran_Documento_Venta = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "Tran_Documento_Venta"))
            lista.Actualizar()
            Terminado(Ctl(lista, "BackgroundWorker1"))
            Dim tb = DirectCast(Ctl(lista, "GridControl2").DataSource, DataTable)
            Ctl(lista, "BandedGridView1").FocusedRowHandle = tb.Rows.IndexOf(tb.Select("idtransaccion = " & id)(0))
            Confirmando(AddressOf lista.Anular)
            Terminado(Ctl(lista, "BackgroundWorker1"))
        End Using
    End Sub

    ''' <summary>Contabilizar Ventas (318): an invoice collected in Facturación (299) in soles and in dollars is posted with a balanced collection voucher,
    ''' the dollar payment debited at its soles value.</summary>
    <Fact>
    Public Sub CobranzaEnDolaresSeContabilizaASuValorEnSoles()
        Dim doc = VentaAlCredito(450D)
        ' What Tran_Cuentas_x_Cobrar_DetalleDoc.Grabar records: each payment at its own amount.
        Dim Pago = Function(moneda As String, importe As Decimal) New Documento_Caja_BE.MovimientoBE With {.Codigo_Forma_PagoVenta = "001", .Codigo_Moneda = moneda,
            .Tipo_Cambio = 3.75D, .Importe_Total = importe, .Fecha = Today, .Flag_NC_Otro_Pos = "N"}
        Documento_Caja_BL.NuevoMovimiento(New Documento_Caja_BE With {.Codigo_Movimiento_Caja = doc.IdTransaccion,
            .Movimientos = New List(Of Documento_Caja_BE.MovimientoBE) From {Pago("01", 300D), Pago("02", 40D)}}, Nothing)
        Using F As New ContabilizarVentas
            F.Show()
            F.actualizar_inicio() : F.actualizar_fin()
            DirectCast(Ctl(F, "gcPrincipal").DataSource, DataTable).Select("idtransaccion=" & doc.IdTransaccion)(0)("ok") = True
            F.voucherInicio()
        End Using
        Dim id = Ejecutar("SELECT MAX(idvoucher_cobranza) FROM movimiento_documento WHERE idtransaccion = @t", "@t", doc.IdTransaccion)
        Assert.Equal("D 150.00, D 300.00, H 450.00", Ejecutar("SELECT string_agg(dh || ' ' || importe_soles, ', ' ORDER BY dh, importe_soles) FROM voucher_detalle WHERE idvoucher = @v", "@v", id))
    End Sub

    ''' <summary>Contabilizar Ventas (318): a point-of-sale sale paid with dollars and soles in cash and given change posts a balanced collection voucher,
    ''' whose number the list shows as Cobranza.</summary>
    <Fact>
    Public Sub VentaConVueltoSeContabilizaCuadrada()
        Dim id = DocumentoVenta_BL.NuevoComercial(Venta.Nueva(387.9D, Today, "0001", Venta.Pago("001", "02", 50D), Venta.Pago("001", "01", 210D), Venta.Pago("000", "01", -9.6D)), Nothing, Nothing)
        Using F As New ContabilizarVentas
            F.Show()
            F.actualizar_inicio() : F.actualizar_fin()
            DirectCast(Ctl(F, "gcPrincipal").DataSource, DataTable).Select("idtransaccion=" & id)(0)("ok") = True
            F.voucherInicio()
        End Using
        Dim fila = Documento_Transaccion_BL.Listar_Todos_Cabecera(Nothing, Nothing, "a.idtransaccion=" & id, Pos:=True).Rows(0)
        Assert.Equal("D 387.90, H 387.90", Ejecutar("SELECT string_agg(dh || ' ' || s, ', ' ORDER BY dh) FROM (SELECT dh, SUM(importe_soles) AS s FROM voucher_detalle " &
                                                    "WHERE idvoucher = @v GROUP BY dh) x", "@v", fila("idvoucher_cobranza")))
        Assert.StartsWith(Ejecutar("SELECT codigo_libro FROM voucher WHERE idvoucher = @v", "@v", fila("idvoucher_cobranza")) & "-", CStr(fila("cobranza")))
    End Sub

    ''' <summary>Contabilizar Ventas (318): a point-of-sale sale paid part in cash and part with a consumption voucher (012) debits the voucher's
    ''' part, as paid, to discounts, balanced.</summary>
    <Fact>
    Public Sub VentaConValeSeContabilizaPorLoPagado()
        Dim id = DocumentoVenta_BL.NuevoComercial(Venta.Nueva(80D, Today, "0001", Venta.Pago("001", "01", 50D), Venta.Pago("012", "01", 30D)), Nothing, Nothing)
        Using F As New ContabilizarVentas
            F.Show()
            F.actualizar_inicio() : F.actualizar_fin()
            DirectCast(Ctl(F, "gcPrincipal").DataSource, DataTable).Select("idtransaccion=" & id)(0)("ok") = True
            F.voucherInicio()
        End Using
        Dim fila = Documento_Transaccion_BL.Listar_Todos_Cabecera(Nothing, Nothing, "a.idtransaccion=" & id, Pos:=True).Rows(0)
        Assert.Equal("D 1031 50.00 13.33, D 709 30.00 8.00, H 1212 80.00 21.33", Ejecutar("SELECT string_agg(dh || ' ' || cuenta || ' ' || importe_soles || ' ' || importe_dolares, ', ' " &
                                                    "ORDER BY dh, cuenta) FROM voucher_detalle WHERE idvoucher = @v", "@v", fila("idvoucher_cobranza")))
    End Sub

    ''' <summary>Contabilizar Ventas (318) posts a ticket credit note (069, stored negative as the POS note screen saves it) and a Reg. Doc. Ventas one
    ''' (003, stored positive) on their own amounts, the receivable to the credit and its tax and revenue to the debit, balanced in soles and dollars.</summary>
    <Fact>
    Public Sub NotaDeCreditoSeContabilizaCuadrada()
        Dim id = DocumentoVenta_BL.NuevoComercial(Venta.Nota(-89.9D, "069"), Nothing, Nothing), nota = VentaAlCredito(298D, documento:="003", igv:=45.46D)
        Using F As New ContabilizarVentas
            F.Show()
            F.actualizar_inicio() : F.actualizar_fin()
            For Each r As DataRow In DirectCast(Ctl(F, "gcPrincipal").DataSource, DataTable).Select("idtransaccion IN (" & id & ", " & nota.IdTransaccion & ")")
                r("ok") = True
            Next
            F.voucherInicio()
        End Using
        Dim Asiento = Function(t As Integer) CStr(Ejecutar("SELECT string_agg(v.dh || ' ' || v.cuenta || ' ' || v.importe_soles, ', ' ORDER BY v.dh, v.cuenta) " &
                                                           "FROM voucher_detalle v JOIN cabecera_documento c ON c.idvoucher = v.idvoucher WHERE c.idtransaccion = @t", "@t", t))
        Assert.Equal("D 40111 13.71, D 7011 76.19, H 1212 89.90", Asiento(id))
        Assert.Equal("D 40111 45.46, D 7011 252.54, H 1212 298.00", Asiento(nota.IdTransaccion))
        ' In dollars 12.12 + 67.34 against 79.47: the revenue line takes the cent, so the voucher balances.
        Assert.Equal("N", CStr(Ejecutar("SELECT v.asiento_descuadrado FROM voucher v JOIN cabecera_documento c ON c.idvoucher = v.idvoucher WHERE c.idtransaccion = @t", "@t", nota.IdTransaccion)))
    End Sub

    ''' <summary>Contabilizar Ventas (318): an invoice with no audit record (idauditoria null) is posted, and so is the one listed after it,
    ''' instead of the run stopping on it.</summary>
    <Fact>
    Public Sub VentaSinAuditoriaSeContabiliza()
        Dim otra = VentaAlCredito(118D), doc = VentaAlCredito(236D)
        Ejecutar("UPDATE cabecera_documento SET idauditoria = NULL WHERE idtransaccion = @t", "@t", doc.IdTransaccion)
        Using F As New ContabilizarVentas
            F.Show()
            F.actualizar_inicio() : F.actualizar_fin()
            For Each r As DataRow In DirectCast(Ctl(F, "gcPrincipal").DataSource, DataTable).Select("idtransaccion IN (" & doc.IdTransaccion & ", " & otra.IdTransaccion & ")")
                r("ok") = True
            Next
            F.voucherInicio()
        End Using
        Assert.Equal(2, CInt(Ejecutar("SELECT COUNT(*) FROM cabecera_documento WHERE idtransaccion IN (@a, @b) AND idvoucher > 0", "@a", doc.IdTransaccion, "@b", otra.IdTransaccion)))
    End Sub

    ''' <summary>Contabilizar Ventas (318, its menu row): point-of-sale sales paid VISA and cash, and MASTERCARD, post each card line on its card's
    ''' account in transit (the automatic account the payment form's brand names), balanced.</summary>
    <Fact>
    Public Sub VentaConTarjetaSeContabilizaEnLaCuentaDeLaTarjeta()
        Dim visa = DocumentoVenta_BL.NuevoComercial(Venta.Nueva(150D, Today, "0001", Venta.Pago("002", "01", 100D), Venta.Pago("001", "01", 50D)), Nothing, Nothing)
        Dim master = DocumentoVenta_BL.NuevoComercial(Venta.Nueva(80D, Today, "0001", Venta.Pago("003", "01", 80D)), Nothing, Nothing)
        Using principal As New Principal
            principal.Show()
            Dim F As ContabilizarVentas = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "ContabilizarVentas"))
            Ctl(F, "btnBuscar").PerformClick()
            Terminado(Ctl(F, "hiloDatos"))
            For Each r As DataRow In CType(Ctl(F, "gcPrincipal").DataSource, DataTable).Select("idtransaccion IN (" & visa & ", " & master & ")")
                r("ok") = True
            Next
            Confirmando(Sub() DirectCast(Ctl(F, "btnContabilizar"), DevExpress.XtraBars.BarItem).PerformClick())
            Terminado(Ctl(F, "hiloContabilizar"))
            Terminado(Ctl(F, "hiloDatos"))   ' the list read again after posting
        End Using
        Dim Asiento = Function(id As Integer) CStr(Ejecutar("SELECT string_agg(v.dh || ' ' || v.cuenta || ' ' || v.importe_soles, ', ' ORDER BY v.dh, v.cuenta) FROM voucher_detalle v " &
                                                            "WHERE v.idvoucher = (SELECT MAX(idvoucher_cobranza) FROM movimiento_caja_venta WHERE idtransaccion = @t)", "@t", id))
        Assert.Equal("D 1031 50.00, D 1032 100.00, H 1212 150.00", Asiento(visa))
        Assert.Equal("D 1033 80.00, H 1212 80.00", Asiento(master))
    End Sub

    ''' <summary>A collection of Ver Cancelación (298) counts in Facturación (299): its list and screen offer what is left, a later collection there
    ''' keeps it, and the rest collected in 298 cancels the document (12), which leaves the list.</summary>
    <Fact>
    Public Sub CobranzaDeCancelacionCuentaEnFacturacion()
        Dim doc = VentaAlCredito(100D)
        Dim Cancelar = Sub(importe As Decimal)
                           Using F As New Tran_Documento_Cancelacion
                               F.IdRegistro = doc.IdTransaccion
                               F.Show()
                               Ctl(F, "txtImporte").EditValue = importe
                               Ctl(F, "btnGrabar").PerformClick()
                           End Using
                       End Sub
        Dim Pendiente = Function() Busqueda_Nuevo_BL.Listar("", "", 9502, False, True).Select("codigo_movimiento_caja=" & doc.IdTransaccion)
        Cancelar(40D)
        Dim fila = Pendiente()(0)
        Assert.Equal(60D, CDec(fila("pendiente")))
        Using F As New Tran_Cuentas_x_Cobrar_DetalleDoc
            F.Codigo_Movimiento_Caja = doc.IdTransaccion : F.Pendiente = CDec(fila("pendiente"))   ' as the menu's list (Principal.Elegir) sets them
            F.Show()
            Assert.Equal(60D, CDec(Ctl(F, "s_recibir").Text))
        End Using
        Documento_Caja_BL.NuevoMovimiento(New Documento_Caja_BE With {.Codigo_Movimiento_Caja = doc.IdTransaccion, .Movimientos = New List(Of Documento_Caja_BE.MovimientoBE) From {
            New Documento_Caja_BE.MovimientoBE With {.Codigo_Forma_PagoVenta = "001", .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Importe_Total = 20D, .Fecha = Today}}}, Nothing)
        Assert.Equal(40D, CDec(Pendiente()(0)("pendiente")))
        Cancelar(40D)
        Assert.Empty(Pendiente())
        Assert.Equal("12", Documento_Transaccion_BL.Obtener_Cabecera_Light(doc.IdTransaccion).Codigo_Estado)
    End Sub

    ''' <summary>Facturación (299) offers a dollar invoice in soles at its rate, its list and its screen, the dollars beside.</summary>
    <Fact>
    Public Sub FacturacionDaLaFacturaEnDolaresEnSoles()
        Dim doc = VentaAlCredito(31D, moneda:="02")
        Using F As New Tran_Cuentas_x_Cobrar_DetalleDoc
            F.Codigo_Movimiento_Caja = doc.IdTransaccion : F.Pendiente = PorCobrar(doc).Value
            F.Show()
            Assert.Equal({"S/. 116.25", "$ 31.00"}, {Ctl(F, "lbSoles").Text, Ctl(F, "lbDolares").Text})
            Assert.Equal(116.25D, CDec(Ctl(F, "s_recibir").Text))
        End Using
    End Sub

    ''' <summary>Facturación (299): cash over what is due gives the change as a negative line, the same when the collection is saved once more.</summary>
    <Fact>
    Public Sub FacturacionDaElVueltoAunqueSeGrabeOtraVez()
        Dim doc = VentaAlCredito(80D)
        Using F As New Tran_Cuentas_x_Cobrar_DetalleDoc
            F.Codigo_Movimiento_Caja = doc.IdTransaccion : F.Pendiente = PorCobrar(doc).Value
            F.Show()
            F.EfectivoSoles_Actualizar(100D)
            F.GrabarMovimiento() : F.GrabarMovimiento()   ' a save tried again
            Assert.Equal(-20D, CDec(DirectCast(Ctl(F, "GridControl2").DataSource, DataTable).Select("codigo_forma_pagoventa='000'")(0)("importe_total")))
            Assert.Equal(20D, CDec(Ctl(F, "s_cambio").Text))
        End Using
    End Sub

    ''' <summary>Facturación (299): a payment added after one was removed is removed alone, the others stay.</summary>
    <Fact>
    Public Sub FacturacionQuitaSoloElPagoElegido()
        Dim doc = VentaAlCredito(90D)
        Using F As New Tran_Cuentas_x_Cobrar_DetalleDoc
            F.Codigo_Movimiento_Caja = doc.IdTransaccion : F.Pendiente = PorCobrar(doc).Value
            F.Show()
            Dim pagos = DirectCast(Ctl(F, "GridControl2").DataSource, DataTable)
            Dim Quitar = Sub()   ' the soles cash line, with Eliminar answered Sí
                             Ctl(F, "GridView1").FocusedRowHandle = pagos.Rows.IndexOf(pagos.Select("codigo_moneda='01'")(0))
                             Confirmando(AddressOf F.EliminarFPV)
                         End Sub
            F.EfectivoSoles_Actualizar(10D) : F.EfectivoDolares_Actualizar(5D)
            Quitar()
            F.EfectivoSoles_Actualizar(20D)
            Quitar()
            Assert.Equal({"02"}, pagos.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("codigo_moneda"))))
        End Using
    End Sub

    ''' <summary>What Facturación (299) offers to collect of the document (its menu's list, 9502); Nothing when it is not offered.</summary>
    Private Shared Function PorCobrar(doc As Documento_Transaccion_BE) As Decimal?
        Dim filas = Busqueda_Nuevo_BL.Listar("", "", 9502, False, True).Select("codigo_movimiento_caja=" & doc.IdTransaccion)
        Return If(filas.Length = 0, CType(Nothing, Decimal?), CDec(filas(0)("pendiente")))
    End Function

    ''' <summary>Compensación (293): an invoice compensated in full is no longer offered in Facturación (299); the compensation saved again
    ''' without it offers it again.</summary>
    <Fact>
    Public Sub CompensacionSaldaElDocumentoEnFacturacion()
        Dim doc = VentaAlCredito(70D)
        Dim BE As New Compensacion_BE With {.Fecha = Today, .Glosa = "COMPENSACION VENTA", .Importe = 70D, .Tipo_Cambio = 3.75D, .IdPersona = 3, .Tipo_Persona = 1,
            .Codigo_Moneda = "01", .Por_Pagar = "N", .Por_Cobrar = "S", .Detalles = New List(Of Compensacion_BE.DetalleBE)}
        ' What Tran_Compensacion_Edit.Grabar_Movimiento_Documento gives for the document's line.
        Dim cobro As New List(Of Documento_Transaccion_BE.MovimientoBE) From {New Documento_Transaccion_BE.MovimientoBE With {.idtransaccion = doc.IdTransaccion,
            .fecha = Today, .codigo_moneda = "01", .importe = 70D, .importe_mn = 70D, .importe_me = 18.67D, .tipo_cambio = 3.75D}}
        BE.IdCompensacion = Compensacion_BL.Nuevo(BE, New List(Of Provision_BE.MovimientoBE), Nothing, cobro)
        Assert.Null(PorCobrar(doc))
        Compensacion_BL.Actualiza(BE, New List(Of Provision_BE.MovimientoBE), Nothing, New List(Of Documento_Transaccion_BE.MovimientoBE))
        Assert.Equal(70D, PorCobrar(doc).Value)
    End Sub

    ''' <summary>Compensación (293): a compensation opened again and saved keeps compensating its document, which stays settled in Facturación (299)
    ''' however often it is saved.</summary>
    <Fact>
    Public Sub CompensacionReabiertaConservaSuDocumento()
        Dim doc = VentaAlCredito(50D, 15)
        ' Its lines as the screen saves them (Grabar_Compensacion): the document's on the Haber, positive when collecting, and its counterpart.
        Dim Linea = Function(cuenta As String, importe As Decimal, idt As Integer) New Compensacion_BE.DetalleBE With {.Cuenta = cuenta, .IdPersona = 15, .Tipo_Persona = 1,
            .Glosa = "", .Codigo_Documento = If(idt > 0, "001", ""), .Documento = If(idt > 0, "001-" & doc.Numero_Documento, ""), .Codigo_Moneda = "01", .Centro_Costo = "",
            .DH = "H", .Importe = importe, .No_Registrado = If(idt > 0, "N", "S"), .Adelanto = "N", .Analitico_Contable = "", .Partida = "", .Codigo_Banco = "",
            .Cuenta_Banco = "", .Tipo_Cambio = 3.75D, .Tipo_Cambio_Original = 3.75D, .IdTransaccion = idt}
        Dim BE As New Compensacion_BE With {.Fecha = Today, .Glosa = "COMPENSACION REABIERTA", .Tipo_Cambio = 3.75D, .IdPersona = 15, .Tipo_Persona = 1,
            .Codigo_Moneda = "01", .Por_Pagar = "N", .Por_Cobrar = "S", .Detalles = New List(Of Compensacion_BE.DetalleBE) From {Linea("", 50D, doc.IdTransaccion), Linea("1041", -50D, 0)}}
        Dim id = Compensacion_BL.Nuevo(BE, New List(Of Provision_BE.MovimientoBE), Nothing, New List(Of Documento_Transaccion_BE.MovimientoBE) From {
            New Documento_Transaccion_BE.MovimientoBE With {.idtransaccion = doc.IdTransaccion, .fecha = Today, .codigo_moneda = "01", .importe = 50D, .importe_mn = 50D,
            .importe_me = 13.33D, .tipo_cambio = 3.75D}})
        For vez = 1 To 2
            Using F As New Tran_Compensacion_Edit With {.Id_Registro = id, .Padre = New Tran_Compensacion}
                F.Show()
                Confirmando(AddressOf F.Grabar)
            End Using
        Next
        Assert.Null(PorCobrar(doc))
    End Sub

    ''' <summary>Letras x Cobrar (307): an invoice the credit no longer cancels, once the credit is saved again, is offered in Facturación (299).</summary>
    <Fact>
    Public Sub CreditoEditadoDevuelveElDocumentoQueYaNoCancela()
        Dim doc = VentaAlCredito(80D)
        Dim BE As New Credito_BE With {.Fecha = Today, .Importe = 80D, .Tipo_Cambio = 3.75D, .Glosa = "CREDITO", .Codigo_Moneda = "01", .IdPersona = 3, .Tipo_Persona = 1,
            .Detalles = New List(Of Credito_BE.DetalleBE)}
        BE.IdCredito = Credito_BL.Nuevo(BE, Nothing, Nothing, Nothing, New List(Of Documento_Transaccion_BE.MovimientoBE) From {New Documento_Transaccion_BE.MovimientoBE With {
            .idtransaccion = doc.IdTransaccion, .fecha = Today, .codigo_moneda = "01", .importe = 80D, .importe_mn = 80D, .importe_me = 21.33D, .tipo_cambio = 3.75D}})
        Assert.Null(PorCobrar(doc))
        Credito_BL.Actualiza(BE, Nothing, Nothing, Nothing, New List(Of Documento_Transaccion_BE.MovimientoBE))
        Assert.Equal(80D, PorCobrar(doc).Value)
    End Sub

    ''' <summary>A credit of one letter (numero) of 40.00 due in 15 days that cancels the invoice doc (less the credit note given), as Letras x Cobrar (307) saves it.</summary>
    Private Shared Function CreditoDeUnaLetra(doc As Documento_Transaccion_BE, glosa As String, numero As Integer, Optional nota As Documento_Transaccion_BE = Nothing) As Integer
        Dim letra As New Documento_Transaccion_BE With {.Codigo_Documento = Documento_BL.Obtener_Codigo_Documento("flag_letraxcobrar"), .Numero_Serie = 1,
            .Numero_Documento = numero, .Fecha_Documento = Today, .Fecha_Vencimiento = Today.AddDays(15), .IdPersona = 15, .Tipo_Persona = 1, .Codigo_Moneda = "01",
            .Tipo_Cambio = 3.75D, .Importe_Total = 40D, .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE)}
        Return Credito_BL.Nuevo(New Credito_BE With {.Fecha = Today, .Importe = 40D, .Tipo_Cambio = 3.75D, .Glosa = glosa, .Codigo_Moneda = "01",
            .IdPersona = 15, .Tipo_Persona = 1, .Detalles = New List(Of Credito_BE.DetalleBE)}, Nothing, Nothing, New List(Of Documento_Transaccion_BE) From {letra},
            (From d In {doc, nota} Where d IsNot Nothing Select New Documento_Transaccion_BE.MovimientoBE With {.idtransaccion = d.IdTransaccion, .fecha = Today,
            .codigo_moneda = "01", .importe = d.Importe_Total, .importe_mn = d.Importe_Total, .importe_me = Math.Round(d.Importe_Total / 3.75D, 2), .tipo_cambio = 3.75D}).ToList())
    End Function

    ''' <summary>Grabar of the credit opened again: the voucher's print dialog that follows the save is closed without printing.</summary>
    Private Shared Sub GrabarCredito(F As Tran_Documento_Letra_X_Cobrar_Edit)
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each v In Application.OpenForms.OfType(Of Tran_Voucher_Imprimir).ToList()
                                       v.Close()
                                   Next
                               End Sub
            t.Start()
            Confirmando(AddressOf F.Grabar)
        End Using
    End Sub

    ''' <summary>Letras x Cobrar (307): a credit opened again shows its total, the invoice less the credit note it takes, and saved updates its letter
    ''' (it is not issued again) and keeps the invoice it cancels settled in Facturación (299), its note in Reg. Doc. Ventas.</summary>
    <Fact>
    Public Sub CreditoReabiertoConservaSuLetra()
        Dim doc = VentaAlCredito(60D, 15), nota = VentaAlCredito(20D, 15, "003")
        Dim id = CreditoDeUnaLetra(doc, "CREDITO REABIERTO", 62, nota)
        Using F As New Tran_Documento_Letra_X_Cobrar_Edit With {.Id_Registro = id, .Padre = New Tran_Documento_Letra_X_Cobrar}
            F.Show()
            Assert.Equal(40D, CDec(Ctl(F, "txtTotal").EditValue))
            GrabarCredito(F)
        End Using
        Assert.Equal(1L, CLng(Ejecutar("SELECT COUNT(*) FROM credito_documento WHERE idcredito = @c", "@c", id)))
        Assert.Null(PorCobrar(doc))
        ' Reg. Doc. Ventas (51) reads the note settled by the credit.
        Assert.Equal(0D, CDec(Documento_Transaccion_BL.Listar_Todos_Cabecera(Nothing, Nothing, "a.idtransaccion=" & nota.IdTransaccion, Pos:=True, Firmado:=True).Rows(0)("saldo")))
    End Sub

    ''' <summary>Letras x Cobrar (307): a credit opened again and split into two letters is saved with a voucher of its two letters as the screen
    ''' recalculated them (not as first saved), of the letters' document type, that balances in soles and dollars.</summary>
    <Fact>
    Public Sub CreditoReabiertoAsientaSusNuevasLetras()
        Dim id = CreditoDeUnaLetra(VentaAlCredito(40D, 15), "CREDITO EN DOS LETRAS", 63)
        Using F As New Tran_Documento_Letra_X_Cobrar_Edit With {.Id_Registro = id, .Padre = New Tran_Documento_Letra_X_Cobrar}
            F.Show()
            Ctl(F, "spCuota").EditValue = 2
            GrabarCredito(F)
        End Using
        Dim idv = Ejecutar("SELECT idvoucher FROM credito WHERE idcredito = @c", "@c", id)
        Assert.Equal("N", CStr(Ejecutar("SELECT asiento_descuadrado FROM voucher WHERE idvoucher = @v", "@v", idv)))
        Assert.Equal(2L, CLng(Ejecutar("SELECT COUNT(*) FROM voucher_detalle WHERE idvoucher = @v AND dh = 'D' AND importe_soles = 20 AND codigo_documento = @d",
                                       "@v", idv, "@d", Documento_BL.Obtener_Codigo_Documento("flag_letraxcobrar"))))
    End Sub

    ''' <summary>Letras x Cobrar (307): Imprimir accepted as it opens (not the letters' print) previews the documents and the letters of the
    ''' credit (it had no report and showed the error alert).</summary>
    <Fact>
    Public Sub CreditoSeImprimeConSusDocumentosYLetras()
        Dim id = CreditoDeUnaLetra(VentaAlCredito(40D, 15), "CREDITO IMPRESO", 69)
        Using F As New Tran_Documento_Letra_X_Cobrar_Edit With {.Id_Registro = id, .Padre = New Tran_Documento_Letra_X_Cobrar}, t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each d In Application.OpenForms.OfType(Of Tran_Documento_Letra_X_Cobrar_Imprimir).ToList()
                                       d.Grabar()
                                   Next
                               End Sub
            F.Show()
            t.Start()
            F.Imprimir()
            t.Stop()
            Dim vista = Application.OpenForms.Cast(Of Form).Single(Function(v) v.Text = "Canje de letras por cobrar")
            Assert.Contains("LETRA(S)", vista.Controls.OfType(Of TextBox).Single().Text)
            vista.Close()
        End Using
    End Sub

    ''' <summary>Letras x Cobrar (307): a credit is locked ("Letra(s) con movimiento(s)") by a collection of one of its letters, not by one of the
    ''' document that shares its id.</summary>
    <Fact>
    Public Sub CreditoSeBloqueaPorLasCobranzasDeSusLetras()
        Dim id = CreditoDeUnaLetra(VentaAlCredito(40D, 15), "CREDITO COBRADO", 65)
        Dim Bloqueado = Function()
                            Using F As New Tran_Documento_Letra_X_Cobrar_Edit With {.Id_Registro = id, .Padre = New Tran_Documento_Letra_X_Cobrar}
                                F.Show()
                                Return F.Text.Contains("Letra(s) con movimiento(s)") AndAlso Not Ctl(F, "btnGrabar").Enabled
                            End Using
                        End Function
        Ejecutar("INSERT INTO movimiento_documento (idtransaccion, movimiento, fecha, codigo_moneda, importe, importe_mn) VALUES (@id, 9999, CURRENT_DATE, '01', 1, 1)", "@id", id)
        Try
            Assert.False(Bloqueado())
        Finally
            Ejecutar("DELETE FROM movimiento_documento WHERE idtransaccion = @id AND movimiento = 9999", "@id", id)
        End Try
        Documento_Transaccion_BL.registraMovimientos(New List(Of Documento_Transaccion_BE.MovimientoBE) From {New Documento_Transaccion_BE.MovimientoBE With {
            .idtransaccion = CInt(Ejecutar("SELECT idtransaccion FROM credito_documento WHERE idcredito = @c", "@c", id)), .fecha = Today, .codigo_moneda = "01",
            .importe = 40D, .importe_mn = 40D, .importe_me = 10.67D, .tipo_cambio = 3.75D}})
        Assert.True(Bloqueado())
    End Sub

    ''' <summary>Asiento (Tran_Voucher_Edit), Grabar: a voucher whose debe and haber differ is refused (El Asiento esta descuadrado), not saved.</summary>
    <Fact>
    Public Sub AsientoDescuadradoNoSeGraba()
        Dim glosa = "DESCUADRE " & Now.Ticks
        Using F As New Tran_Voucher_Edit With {.Anio_Contable = 2026, .Mes_Contable = 3, .Codigo_Libro = "DI"}
            F.Show()
            Ctl(F, "txtConcepto").EditValue = glosa
            Ctl(F, "txtTipoCambio").EditValue = 3.75D
            Dim TB = CType(Ctl(F, "GridControl1").DataSource, DataTable)
            For Each dh In {"D", "H"}
                Dim r = TB.NewRow()
                For Each c As DataColumn In TB.Columns
                    r(c) = If(c.DataType Is GetType(String), CObj(""), If(c.DataType Is GetType(Date), CObj(New Date(2026, 3, 16)), CObj(0)))
                Next
                r("cuenta") = If(dh = "D", "6361", "1041") : r("dh") = dh : r("importe_soles") = If(dh = "D", 100D, 90D) : r("codigo_moneda") = "01"
                TB.Rows.Add(r)
            Next
            Confirmando(Sub() F.Grabar())
        End Using
        Try
            Assert.Equal(0L, CLng(Ejecutar("SELECT COUNT(*) FROM voucher WHERE glosa = @g", "@g", glosa)))
        Finally
            Ejecutar("DELETE FROM voucher_detalle WHERE idvoucher IN (SELECT idvoucher FROM voucher WHERE glosa = @g)", "@g", glosa)
            Ejecutar("DELETE FROM voucher WHERE glosa = @g", "@g", glosa)
        End Try
    End Sub

    ''' <summary>Cuenta Corriente Por Cliente (108, its menu row): each document and collection in soles (one in dollars at its soles, a dollar document
    ''' at its rate) and a credit note's application negative, so a document's collections add up to its total less its balance; an annulled document left out.</summary>
    <Fact>
    Public Sub CuentaCorrienteDaCadaDocumentoYCobranzaEnSoles()
        Dim factura = VentaAlCredito(300D, 15), otra = VentaAlCredito(60D, 15), nota = VentaAlCredito(20D, 15, "003"), dolares = VentaAlCredito(20D, 15, moneda:="02")
        Dim anulada = VentaAlCredito(10D, 15)
        Documento_Transaccion_BL.Anula(anulada.IdTransaccion, 0)
        Documento_Transaccion_BL.registraMovimientos((From d In {factura, dolares} Select New Documento_Transaccion_BE.MovimientoBE With {.idtransaccion = d.IdTransaccion,
            .fecha = Today, .codigo_moneda = "02", .importe = d.Importe_Total / 4, .importe_mn = d.Importe_Total * 3.75D / 4, .importe_me = d.Importe_Total / 4, .tipo_cambio = 3.75D}).ToList())
        CreditoDeUnaLetra(otra, "CUENTA CORRIENTE", 66, nota)
        Using principal As New Principal
            principal.Show()
            Dim cuenta As CuentaCorrienteClientes = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "CuentaCorrienteClientes"))
            Ctl(cuenta, "cboPersonas").Codigo = "15"
            Ctl(cuenta, "deFechaInicio").EditValue = Today
            Ctl(cuenta, "deFechaFin").EditValue = Today
            Ctl(cuenta, "chkPendientes").EditValue = False
            cuenta.actualizar()
            Terminado(Ctl(cuenta, "BackgroundWorker1"))
            Dim filas = DirectCast(Ctl(cuenta, "gcCuentaCorriente").DataSource, DataTable).Rows.Cast(Of DataRow)()
            Dim Cobrado = Function(d As Documento_Transaccion_BE) filas.Where(Function(f) CInt(f("idtransaccion")) = d.IdTransaccion).Sum(Function(f) CDec(f("importe_acuenta")))
            Assert.Equal({281.25D, 60D, -20D, 18.75D}, {Cobrado(factura), Cobrado(otra), Cobrado(nota), Cobrado(dolares)})
            Dim fila = filas.First(Function(f) CInt(f("idtransaccion")) = dolares.IdTransaccion)
            Assert.Equal({75D, 56.25D}, {CDec(fila("importe_total")), CDec(fila("saldo"))})
            Assert.Empty(filas.Where(Function(f) CInt(f("idtransaccion")) = anulada.IdTransaccion))
        End Using
    End Sub

    ''' <summary>Comisiones (104): a credit that takes an invoice and its credit note into a letter adds the invoice less the note to the seller's collections.</summary>
    <Fact>
    Public Sub ComisionesRestaLaNotaDeCreditoDeLaCobranza()
        Using pantalla As New Comisiones
            pantalla.Show()
            Ctl(pantalla, "deDesde").EditValue = Today
            Ctl(pantalla, "deHasta").EditValue = Today
            Ctl(pantalla, "cboVendedor").Codigo = "1"
            Dim Cobranza = Function()
                               pantalla.hilo_inicio()
                               pantalla.hilo_fin()
                               Return CDec(Ctl(pantalla, "txtTotalCobranza").EditValue)
                           End Function
            Dim antes = Cobranza()
            CreditoDeUnaLetra(VentaAlCredito(60D, 15), "COMISIONES", 68, VentaAlCredito(20D, 15, "003"))
            Assert.Equal(antes + 40D, Cobranza())
        End Using
    End Sub

    ''' <summary>Cuenta Corriente Por Vendedor (109, its menu row): a document collected twice is listed once, with its balance; a dollar document's
    ''' balance in soles, as the receivables give it.</summary>
    <Fact>
    Public Sub CuentaPorVendedorListaCadaDocumentoUnaVez()
        Dim factura = VentaAlCredito(99.9D, 15), dolares = VentaAlCredito(50D, 15, moneda:="02")
        Documento_Transaccion_BL.registraMovimientos((From i In {20D, 30D} Select New Documento_Transaccion_BE.MovimientoBE With {.idtransaccion = factura.IdTransaccion,
            .fecha = Today, .codigo_moneda = "01", .importe = i, .importe_mn = i, .importe_me = Math.Round(i / 3.75D, 2), .tipo_cambio = 3.75D}).Append(
            New Documento_Transaccion_BE.MovimientoBE With {.idtransaccion = dolares.IdTransaccion, .fecha = Today, .codigo_moneda = "02", .importe = 10D, .importe_mn = 37.5D,
            .importe_me = 10D, .tipo_cambio = 3.75D}).ToList())
        Using principal As New Principal
            principal.Show()
            Dim cuenta As CuentaCorrienteVendedores = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "CuentaCorrienteVendedores"))
            Ctl(cuenta, "cboVendedores").Codigo = "1"
            Ctl(cuenta, "deFechaInicio").EditValue = Today
            Ctl(cuenta, "deFechaFin").EditValue = Today
            cuenta.actualizar()
            Terminado(Ctl(cuenta, "BackgroundWorker1"))
            Dim filas = DirectCast(Ctl(cuenta, "gcCuentas").DataSource, DataTable).Select("idtransaccion IN (" & factura.IdTransaccion & ", " & dolares.IdTransaccion & ")", "idtransaccion")
            Assert.Equal({49.9D, 150D}, filas.Select(Function(f) CDec(f("saldo"))))
        End Using
    End Sub

    ''' <summary>Avance de Meta (71, its menu row): the day's sales count an invoice once, not again as the letter of exchange it is taken into;
    ''' a dollar invoice in soles, at its rate.</summary>
    <Fact>
    Public Sub AvanceDeMetaCuentaLaVentaUnaVezYEnSoles()
        Using principal As New Principal
            principal.Show()
            Dim avance As AvanceMeta = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "AvanceMeta"))
            Dim Dia = Function()
                          Terminado(Ctl(avance, "hiloDatos"))
                          Return DirectCast(Ctl(avance, "gcPrincipal").DataSource, DataTable).Rows.Cast(Of DataRow)().Where(Function(r) CDate(r("Fecha")) = Today).Sum(Function(r) CDec(r("Importe")))
                      End Function
            Dim antes = Dia()
            CreditoDeUnaLetra(VentaAlCredito(40D, 15), "AVANCE DE META", 67)
            VentaAlCredito(10D, 15, moneda:="02")
            avance.actualizar()
            Assert.Equal(antes + 40D + 37.5D, Dia())
        End Using
    End Sub

    ''' <summary>Avance de Meta (71, its menu row): the global dial gives the day's target, a store's quota of the branch as Metas Comerciales (250)
    ''' stores it, and the day's sales.</summary>
    <Fact>
    Public Sub AvanceDeMetaDaLaMetaYLaVentaDelDia()
        ' A store has one quota a day (an earlier run's is dropped).
        Ejecutar("DELETE FROM reposicion_local_cuota WHERE idlocal = 2 AND CAST(fecha AS date) = @f", "@f", Today)
        Using principal As New Principal
            principal.Show()
            Dim avance As AvanceMeta = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "AvanceMeta"))
            Terminado(Ctl(avance, "hiloDatos"))
            Dim Hoy = Function(c As String) DirectCast(Ctl(avance, "gcPrincipal").DataSource, DataTable).Rows.Cast(Of DataRow)().Where(Function(r) CDate(r("Fecha")) = Today).Sum(Function(r) CDec(r(c)))
            Dim meta = Hoy("meta"), venta = Hoy("Importe")
            ReposicionesLocalCuota_BL.Nuevo(New ReposicionesLocalCuota_BE With {.IdLocal = 2, .Fecha = Today, .Codigo_Moneda = "01", .Importe = 1234.5D})
            VentaAlCredito(40D, 15)
            avance.actualizar()
            Terminado(Ctl(avance, "hiloDatos"))
            Assert.Equal("META " & Format(meta + 1234.5D, "0,00.00"), Ctl(avance, "LabelComponent1").Text)
            Assert.Equal("VENTA " & Format(venta + 40D, "0,00.00"), Ctl(avance, "LabelComponent2").Text)
        End Using
    End Sub

    ''' <summary>Avance de Meta (71): a store given the brand MCH (made as Marca, 197, does) in Local's (248) Marca tab, a quota of today for it
    ''' and a sale today of a product of brand MCH show the MCH tab with that quota as its META and that sale as its VENTA.</summary>
    <Fact>
    Public Sub AvanceDeMetaDaLaLineaDeLaMarcaDeLaTienda()
        If Marca_BL.Listar_Todos("marca = 'MCH'").Rows.Count = 0 Then Marca_BL.Nuevo(New Marca_BE With {.Marca = "MCH", .Abreviado = "MCH"})
        Dim mch = CInt(Marca_BL.Listar_Todos("marca = 'MCH'").Rows(0)("codigo_marca")), producto = "MCH" & Now.Ticks
        Ejecutar("INSERT INTO producto (codigo_producto, producto, codigo_unimed, codigo_marca, codigo_estado) VALUES (@p, @p, '01', @m, '01')", "@p", producto, "@m", mch)
        Dim tienda As New ReposicionesLocal_BE With {.Local = "TIENDA " & producto, .IdAlmacen = 2, .IdEmpresa = 1, .IdSucursal = 1}
        ReposicionesLocal_BL.Nuevo(tienda, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Using local As New ReposicionesLocalEdit With {.idlocal = tienda.IdLocal}
            local.Show()
            DirectCast(Ctl(local, "gcMarcas").DataSource, DataTable).Select("codigo_marca = " & mch)(0)("ok") = True
            local.Grabar()
        End Using
        Using principal As New Principal
            principal.Show()
            Dim avance As AvanceMeta = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "AvanceMeta"))
            Terminado(Ctl(avance, "hiloDatos"))
            Dim Hoy = Function(c As String) DirectCast(Ctl(avance, "gcPrincipal").DataSource, DataTable).Rows.Cast(Of DataRow)().Where(Function(r) CDate(r("Fecha")) = Today).Sum(Function(r) CDec(r(c)))
            Dim meta = Hoy("meta_MCH"), venta = Hoy("importe_MCH")
            ReposicionesLocalCuota_BL.Nuevo(New ReposicionesLocalCuota_BE With {.IdLocal = tienda.IdLocal, .Fecha = Today, .Codigo_Moneda = "01", .Importe = 800D})
            VentaAlCredito(60D, producto:=producto)
            avance.actualizar()
            Terminado(Ctl(avance, "hiloDatos"))
            Assert.True(Ctl(avance, "TabControl1").TabPages.Contains(Ctl(avance, "TabPageMCH")))
            Assert.Equal("META MCH " & Format(meta + 800D, "0,00.00") * 1, Ctl(avance, "LabelComponent8").Text)
            Assert.Equal("VENTA " & Format(venta + 60D, "0,00.00"), Ctl(avance, "LabelComponent9").Text)
        End Using
    End Sub

    ''' <summary>Metas Comerciales (250): a second quota for a store and day is refused with the screen's own message and the first is kept.</summary>
    <Fact>
    Public Sub MetasComercialesRechazaUnaSegundaCuotaDelDia()
        Dim tienda As New ReposicionesLocal_BE With {.Local = "TIENDA CUOTA " & Now.Ticks, .IdAlmacen = 2, .IdEmpresa = 1, .IdSucursal = 1}
        ReposicionesLocal_BL.Nuevo(tienda, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        ReposicionesLocalCuota_BL.Nuevo(New ReposicionesLocalCuota_BE With {.IdLocal = tienda.IdLocal, .Fecha = Today, .Codigo_Moneda = "01", .Importe = 1250D})
        Dim antes = Errores()
        Using cuota As New ReposicionesLocalCuotaEdit With {.flag_nuevo = True}
            cuota.Show()
            Ctl(cuota, "cboLocal").Codigo = CStr(tienda.IdLocal)
            Ctl(cuota, "dtkFecha").EditValue = Today
            Ctl(cuota, "txtImporte").EditValue = 100D
            cuota.Grabar()
        End Using
        Assert.Equal("Ya existe la fecha para la cuota modificada", Errores().Except(antes).Single().Controls.OfType(Of Label)().Single().Text)
        Assert.Equal(1250D, CDec(Ejecutar("SELECT SUM(importe) FROM reposicion_local_cuota WHERE idlocal = @l", "@l", tienda.IdLocal)))
    End Sub

    ''' <summary>Local (248): Editar of a store dispatched on Tuesdays lists only that store in Rutas, reads its days from it and shows its
    ''' Prioridad; a name and Prioridad changed and saved (Grabar) show in the list and the database.</summary>
    <Fact>
    Public Sub LocalEditaLasRutasDeSuTienda()
        Dim tienda As New ReposicionesLocal_BE With {.Local = "TIENDA RUTAS " & Now.Ticks, .IdAlmacen = 2, .IdEmpresa = 1, .IdSucursal = 1, .Prioridad = 3}
        ReposicionesLocal_BL.Nuevo(tienda, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Ejecutar("UPDATE reposicion_local SET flag_martes = 'S' WHERE idlocal = @l", "@l", tienda.IdLocal)
        Dim rutas As DataTable = Nothing, despacho As Object = Nothing, prioridad As String = Nothing
        General.TB_Estados = Estado_BL.Listar_Todos()   ' as the program's start loads them: the list colours its rows by them
        Using principal As New Principal, t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.OfType(Of ReposicionesLocalEdit).Where(Function(x) x.Visible).ToList()
                                       rutas = Ctl(f, "GridControl1").DataSource
                                       despacho = Ctl(f, "txtRolDespacho").EditValue
                                       prioridad = Ctl(f, "cboPrioridad").Text
                                       Ctl(f, "cboPrioridad").SelectedItem = "2"
                                       Ctl(f, "txtLocal").EditValue = tienda.Local & " B"
                                       f.Grabar()
                                       f.Close()
                                   Next
                               End Sub
            principal.Show()
            Dim lista As ReposicionesLocal = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "ReposicionesLocal"))
            Dim vista = Ctl(lista, "GridView2")
            vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(i) CInt(vista.GetRowCellValue(i, "idlocal")) = tienda.IdLocal)
            t.Start()
            lista.Editar()
            t.Stop()
            Assert.Equal({tienda.IdLocal}, rutas.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("IDLOCAL"))))
            Assert.Equal("M", despacho)
            Assert.Equal("3", prioridad)
            Assert.Equal(2, Ejecutar("SELECT prioridad FROM reposicion_local WHERE idlocal = @l", "@l", tienda.IdLocal))
            Assert.Equal(tienda.Local & " B", DirectCast(Ctl(lista, "GridControl1").DataSource, DataTable).Select("idlocal = " & tienda.IdLocal)(0)("local"))
        End Using
    End Sub

    ''' <summary>Análisis de Ventas (331, its menu row) with a customer found by RUC in its Cliente box lists that customer's lines, a dollar invoice's in soles.</summary>
    <Fact>
    Public Sub AnalisisDeVentasDeUnClienteDaSusLineasEnSoles()
        Dim dolares = VentaAlCredito(10D, 774, moneda:="02")
        VentaAlCredito(20D, 15)
        Using principal As New Principal
            principal.Show()
            Dim analisis As DMVentas = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "DMVentas"))
            Ctl(analisis, "cboCliente").Buscar(False, "20100070970")
            Ctl(analisis, "btnActualizar").PerformClick()
            Terminado(Ctl(analisis, "BackgroundWorker1"))
            Dim lineas = DirectCast(Ctl(analisis, "PivotGridControl1").DataSource, DataTable)
            Assert.Equal({774}, lineas.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("idpersona"))).Distinct())
            Assert.Equal(37.5D, CDec(lineas.Select("idtransaccion = " & dolares.IdTransaccion)(0)("importe_total")))
        End Using
    End Sub

    ''' <summary>An Ecuador retention counts once, in the receivables (298) and in Facturación (299), also when it is corrected in Retenciones (308).</summary>
    <Fact>
    Public Sub RetencionCorregidaCuentaUnaVez()
        Dim doc = VentaAlCredito(90D)
        ' As Tran_Documento_Venta_Ecuador_Edit.retencion saves it: the retention and its collection.
        Documento_Transaccion_BL.guardaRetencionEcuador(New Retencion_BE With {.Idtransaccion = doc.IdTransaccion, .Numero_establecimiento = 1, .Punto_emision = 1,
            .Numero_documento = 61, .Rubro = "RENTA", .Autorizacion = "1", .Porcentaje = 10, .Importe = 9D, .Importe_documento = 90D},
            New List(Of Documento_Transaccion_BE.MovimientoBE) From {New Documento_Transaccion_BE.MovimientoBE With {.flag_retencion = "S", .idtransaccion = doc.IdTransaccion,
            .codigo_banco = "", .cuenta_banco = "", .fecha = Now, .importe = 9D, .importe_me = 9D, .importe_mn = 9D, .tipo_cambio = 1, .codigo_moneda = "01"}})
        Using F As New Retenciones, t As New Timer With {.Interval = 200}
            ' The retention's dialog: its amount corrected to 10.00, Grabar.
            AddHandler t.Tick, Sub()
                                   For Each d In Application.OpenForms.OfType(Of Retencion).ToList()
                                       Ctl(d, "txtImporte").EditValue = 10D
                                       Ctl(d, "btnGrabar").PerformClick()
                                   Next
                               End Sub
            F.Show()
            Dim trabajo = DirectCast(Ctl(F, "BackgroundWorker1"), System.ComponentModel.BackgroundWorker), limite = Now.AddSeconds(60)
            Do While (trabajo.IsBusy OrElse Ctl(F, "GridControl1").DataSource Is Nothing) AndAlso Now < limite
                Application.DoEvents()
            Loop
            Dim tb = DirectCast(Ctl(F, "GridControl1").DataSource, DataTable)
            Ctl(F, "GridView1").FocusedRowHandle = tb.Rows.IndexOf(tb.Select("idtransaccion = " & doc.IdTransaccion)(0))
            t.Start()
            Ctl(F, "btnEditar").PerformClick()
        End Using
        Assert.Equal(10D, CDec(Documento_Transaccion_BL.Listar_Todos_Cabecera(Nothing, Nothing, "a.idtransaccion=" & doc.IdTransaccion).Rows(0)("importe_acuenta")))
        Assert.Equal(80D, PorCobrar(doc).Value)
    End Sub

    ''' <summary>Reg. Doc. Ventas: a sale paid when it is issued, its cash taken in the collection dialog (CobranzaDocumento, on the payments table the
    ''' screen gives it) and saved as the screen saves its payments (movimientoDocumento), is not offered for collection again in Facturación (299).</summary>
    <Fact>
    Public Sub VentaCobradaAlEmitirseNoSeOfreceACobrar()
        Dim doc As New Documento_Transaccion_BE With {.Codigo_Documento = "001", .Numero_Serie = 1, .Fecha_Documento = Today, .Fecha_Vencimiento = Today,
            .IdPersona = 3, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Codigo_ForPag = "001", .IdVendedor = 1, .Importe_Total = 60D,
            .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE)({New Documento_Transaccion_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 1,
            .Precio_Unitario = 60D, .Importe_Total = 60D}})}
        Dim pagos = Documento_Transaccion_BL.Listar_Todos_Movimientos(0)
        Using F As New CobranzaDocumento With {.S_Total = 60D, .D_Total = 16D, .Tabla_FPV = pagos}
            F.Show()
            F.EfectivoSoles_Actualizar(60D)
        End Using
        Dim fila = pagos.Clone()
        fila.ImportRow(pagos.Rows(0))
        Dim pago As New Documento_Transaccion_BE.MovimientoBE
        Util.llenaEntidad(pago, fila)
        Documento_Transaccion_BL.Nuevo(doc, Nothing, Nothing, New List(Of Documento_Transaccion_BE.MovimientoBE) From {pago})
        Assert.Null(PorCobrar(doc))
        Assert.Equal("12", Documento_Transaccion_BL.Obtener_Cabecera_Light(doc.IdTransaccion).Codigo_Estado)
    End Sub

    ''' <summary>Compra (294) from the menu: a new line starts on its calculation type and computes its tax at the month's IGV.</summary>
    <Fact>
    Public Sub LineaDeCompraCalculaSuImpuesto()
        Using principal As New Principal
            principal.Show()
            Dim F As Form = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "Tran_Documento_Recepcion_Compra_No_Registrado"))
            Assert.Equal("POR IMPORTE", Ctl(F, "cbTipoCalculo").Text)
            Ctl(F, "txtImporte").EditValue = 100D
            Assert.Equal(18D, CDec(Ctl(F, "txtImpuesto").EditValue))
            Assert.Equal(118D, CDec(Ctl(F, "txtTotal").EditValue))
        End Using
    End Sub

    ''' <summary>Retenciones (308) lists a retention with its number and its sale document.</summary>
    <Fact>
    Public Sub RetencionSeListaConSuNumeroYDocumento()
        Dim doc = VentaAlCredito(40D)
        Documento_Transaccion_BL.guardaRetencionEcuador(New Retencion_BE With {.Idtransaccion = doc.IdTransaccion, .Numero_establecimiento = 1, .Punto_emision = 2,
            .Numero_documento = 62, .Rubro = "RENTA", .Autorizacion = "1", .Porcentaje = 10, .Importe = 4D, .Importe_documento = 40D}, New List(Of Documento_Transaccion_BE.MovimientoBE))
        Using F As New Retenciones
            F.Show()
            Terminado(DirectCast(Ctl(F, "BackgroundWorker1"), System.ComponentModel.BackgroundWorker))
            Dim fila = DirectCast(Ctl(F, "GridControl1").DataSource, DataTable).Select("idtransaccion = " & doc.IdTransaccion)(0)
            Assert.Equal("001-002-0000062", fila("documento_retencion"))
            Assert.Equal(Ejecutar("SELECT documento FROM cabecera_documento WHERE idtransaccion = @i", "@i", doc.IdTransaccion), fila("documento_venta"))
        End Using
    End Sub

    ''' <summary>Reg. Doc. Ventas: a line of a saved document opens in its line dialog to be edited.</summary>
    <Fact>
    Public Sub LineaDeVentaGuardadaSeEdita()
        Dim doc = VentaAlCredito(30D)
        Dim cantidad As Object = Nothing
        Using F As New Tran_Documento_Venta_Edit With {.Id_Registro = doc.IdTransaccion, .Codigo_documento = "001", .Flag_consignacion = "N"}, t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each d In Application.OpenForms.OfType(Of Tran_Documento_Venta_No_Registrado).ToList()
                                       cantidad = d.BE.Cantidad
                                       d.Close()
                                   Next
                               End Sub
            F.Show()
            Ctl(F, "gvDetalle").FocusedRowHandle = 0
            t.Start()
            F.editar()
        End Using
        Assert.Equal(1D, CDec(cantidad))
    End Sub

    ''' <summary>Reg. Doc. Ventas: a saved sale reopens in the print mode and with the O/C it was saved with (cabecera_documento kept
    ''' neither: it came back in no mode, and Imprimir previewed no lines), and Imprimir previews its line.</summary>
    <Fact>
    Public Sub VentaGuardadaReabreEnSuModoDeImpresionYSeImprime()
        Dim doc = VentaAlCredito(30D)
        doc.modo_impresion = 2 : doc.Referencia = "OC-77"
        Documento_Transaccion_BL.Actualiza(doc)
        Using F As New Tran_Documento_Venta_Edit With {.Id_Registro = doc.IdTransaccion, .Codigo_documento = "001", .Flag_consignacion = "N"}
            F.Show()
            Assert.Equal({"2", "OC-77"}, {CStr(Ctl(F, "rgImpresion").EditValue), CStr(Ctl(F, "txtOC").EditValue)})
            F.Imprimir()
            Dim vista = Application.OpenForms.Cast(Of Form).Single(Function(v) v.Text = "Documento de venta")
            Assert.Contains("JEAN CLASICO", vista.Controls.OfType(Of TextBox).Single().Text)
            vista.Close()
        End Using
    End Sub

    ''' <summary>Reg. Doc. Ventas: Imprimir in Detallado previews the line of a product without parent, colour or size (2000100001) too: its lines
    ''' gave them as NULL, which the grouping compares as text.</summary>
    <Fact>
    Public Sub VentaDetalladaImprimeElProductoSinPadre()
        Dim doc = VentaAlCredito(30D)
        doc.modo_impresion = 2
        doc.Detalles.Add(New Documento_Transaccion_BE.DetalleBE With {.Codigo_Producto = "2000100001", .Cantidad = 1, .Precio_Unitario = 149D, .Importe_Total = 149D})
        Documento_Transaccion_BL.Actualiza(doc)
        Using F As New Tran_Documento_Venta_Edit With {.Id_Registro = doc.IdTransaccion, .Codigo_documento = "001", .Flag_consignacion = "N"}
            F.Show()
            F.Imprimir()
            Dim vista = Application.OpenForms.Cast(Of Form).Single(Function(v) v.Text = "Documento de venta")
            Assert.Contains("2000100001  ZAPATILLA URBANA", vista.Controls.OfType(Of TextBox).Single().Text)
            vista.Close()
        End Using
    End Sub

    ''' <summary>Reg. Doc. Ventas: a new invoice's footer Descuento is its lines' discounts after each line the line dialog adds: ZAPATILLA at
    ''' 10 % (14.90), then AGUA without, still 14.90.</summary>
    <Fact>
    Public Sub VentaNuevaMuestraElDescuentoDeSusLineas()
        Dim lineas As New Queue(Of (String, Decimal))({("2000100001", 10D), ("3000100001", 0D)})
        Using F As New Tran_Documento_Venta_Edit With {.Id_Registro = 0, .Codigo_documento = "001", .Flag_consignacion = "N"}, t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each d In Application.OpenForms.OfType(Of Tran_Documento_Venta_No_Registrado).Where(Function(x) x.Visible).ToList()
                                       Dim linea = lineas.Dequeue()
                                       Ctl(d, "busGeneral").Codigo = linea.Item1
                                       Ctl(d, "txtCantidad").EditValue = 1D
                                       Ctl(d, "txtPorcDscto").EditValue = linea.Item2
                                       Ctl(d, "btnGrabar").PerformClick()
                                   Next
                               End Sub
            F.Show()
            Ctl(F, "busCliente").Codigo = "15"
            Ctl(F, "cboMotivo").EditValue = "01"
            Ctl(F, "chAfectaInventario").EditValue = "N"
            t.Start()
            Ctl(F, "btnAgregar").PerformClick()
            Ctl(F, "btnAgregar").PerformClick()
            Assert.Equal(14.9D, CDec(Ctl(F, "txtDescuento").EditValue))
        End Using
    End Sub

    ''' <summary>Reg. Doc. Ventas: a new invoice of ZAPATILLA x 3 or x 4 with the promotion 3x2 picked charges one unit less: the promotion's
    ''' discount was added to the subtotal instead of taken off, and a sale of more units than the promotion asks was refused it.</summary>
    <Theory>
    <InlineData(3)>
    <InlineData(4)>
    Public Sub VentaConPromocion3x2CobraUnaUnidadMenos(unidades As Integer)
        Using F As New Tran_Documento_Venta_Edit With {.Id_Registro = 0, .Codigo_documento = "001", .Flag_consignacion = "N"}, t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each d In Application.OpenForms.OfType(Of Tran_Documento_Venta_No_Registrado).Where(Function(x) x.Visible).ToList()
                                       Ctl(d, "busGeneral").Codigo = "2000100001"
                                       Ctl(d, "txtCantidad").EditValue = CDec(unidades)
                                       Ctl(d, "btnGrabar").PerformClick()
                                   Next
                               End Sub
            F.Show()
            Ctl(F, "busCliente").Codigo = "15"
            Ctl(F, "cboMotivo").EditValue = "01"
            t.Start()
            Ctl(F, "btnAgregar").PerformClick()
            t.Stop()
            Dim total = CDec(Ctl(F, "txtTotal").EditValue)
            Ctl(F, "rgPromociones").Properties.Items.AddRange({New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Ninguna"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "3x2")})
            Ctl(F, "rgPromociones").EditValue = 1
            Assert.Equal(Math.Round(total * (unidades - 1) / unidades, 2), CDec(Ctl(F, "txtTotal").EditValue))
        End Using
    End Sub

    ''' <summary>Reg. Doc. Ventas: an invoice for customer 774 of the products and quantities given, each line added through the line dialog, saved; its id.
    ''' antes, when given, readies the screen before the lines are added.</summary>
    Private Shared Function VentaEnRegDocVentas(antes As Action(Of Tran_Documento_Venta_Edit), ParamArray productos() As (String, Decimal)) As Integer
        Dim lineas As New Queue(Of (String, Decimal))(productos)
        Using F As New Tran_Documento_Venta_Edit With {.Id_Registro = 0, .Codigo_documento = "001", .Flag_consignacion = "N"}, t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each d In Application.OpenForms.OfType(Of Tran_Documento_Venta_No_Registrado).Where(Function(x) x.Visible).ToList()
                                       Dim linea = lineas.Dequeue()
                                       Ctl(d, "busGeneral").Codigo = linea.Item1
                                       Ctl(d, "txtCantidad").EditValue = linea.Item2
                                       Ctl(d, "btnGrabar").PerformClick()
                                   Next
                               End Sub
            F.Show()
            Ctl(F, "busCliente").Codigo = "774"
            Ctl(F, "cboMotivo").EditValue = "01"
            antes?.Invoke(F)
            t.Start()
            For Each p In productos
                Ctl(F, "btnAgregar").PerformClick()
            Next
            t.Stop()
            Confirmando(Sub() F.Grabar())
            Return CInt(Split(CStr(F.Tag), "-")(1))
        End Using
    End Function

    ''' <summary>Reg. Doc. Ventas: an invoice saved (ZAPATILLA 2, AGUA 4) keeps on each line its product's unit cost at the sale, the average cost the
    ''' product view gives (it stored 0, so the sales analyses costed it at nothing), and reopened shows it in its Costo column.</summary>
    <Fact>
    Public Sub VentaGrabadaGuardaElCostoDeSusLineas()
        Dim costos = {"2000100001", "3000100001"}.Select(Function(p) CDec(Ejecutar("SELECT costo_unitario FROM busqueda_producto WHERE codigo_producto = @p", "@p", p))).ToArray()
        Dim id = VentaEnRegDocVentas(Nothing, ("2000100001", 2D), ("3000100001", 4D))
        Using F As New Tran_Documento_Venta_Edit With {.Id_Registro = id, .Codigo_documento = "001", .Flag_consignacion = "N"}
            F.Show()
            Assert.Equal(costos, DirectCast(Ctl(F, "gcDetalle").DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("costo_unitario"))).ToArray())
        End Using
    End Sub

    ''' <summary>Reg. Doc. Ventas: a note (documento) for TORTEVEX against its invoice, of the motive given, also its SUNAT reason when Grabar asks
    ''' for one; antes readies the screen once the invoice is referred to (its lines copied); saved, its id.</summary>
    Private Shared Function NotaEnRegDocVentas(documento As String, motivo As String, factura As Integer, antes As Action(Of Tran_Documento_Venta_Edit)) As Integer
        Using F As New Tran_Documento_Venta_Edit With {.Id_Registro = 0, .Codigo_documento = "", .Flag_consignacion = "N"}, t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each m In Application.OpenForms.OfType(Of Motivo_Anulacion).ToList()
                                       Ctl(m, "cbMotivoAnulacion").EditValue = motivo
                                       m.Grabar()
                                   Next
                               End Sub
            F.Show()
            Ctl(F, "busDocumento").Codigo = documento
            Ctl(F, "busCliente").Codigo = "774"
            Ctl(F, "cboMotivo").EditValue = motivo
            Ctl(F, "busDocRef").Codigo = CStr(factura)
            antes(F)
            t.Start()
            Confirmando(Sub() F.Grabar())
            Return CInt(Split(CStr(F.Tag), "-")(1))
        End Using
    End Function

    ''' <summary>Reg. Doc. Ventas: a debit note (004) for TORTEVEX against one of its invoices (118.00): Doc. Ref. lists the invoice, the lines come
    ''' from it, the amount is edited (50.00) and the motive takes no goods; it saves (its SUNAT reason answered) and raises the customer's
    ''' balance by its total.</summary>
    <Fact>
    Public Sub NotaDeDebitoSumaAlSaldoDelCliente()
        Dim factura = VentaAlCredito(118D, persona:=774)
        Dim id = NotaEnRegDocVentas("004", "02", factura.IdTransaccion, Sub(F) DirectCast(Ctl(F, "gcDetalle").DataSource, DataTable).Rows(0)("precio_unitario") = 50D)
        Dim filas = Documento_Transaccion_BL.Listar_Todos_Cabecera(Nothing, Nothing, "a.idpersona = 774 AND a.idtransaccion IN (" & factura.IdTransaccion & ", " & id & ")")
        Assert.Equal(118D + 50D, filas.Rows.Cast(Of DataRow)().Sum(Function(r) CDec(r("saldo"))))
    End Sub

    ''' <summary>Reg. Doc. Ventas: a credit note (003) for TORTEVEX against its invoice, its SUNAT reason answered (07 DEVOLUCION POR ITEM), keeps the
    ''' reason, its SUNAT type (codigotiponota: the POS note type, tipo_notacredito, stays 0, so the POS takes no such note as a Cambio) and the
    ''' invoice's SUNAT code; TipoNotaCredito (83) lists the note.</summary>
    <Fact>
    Public Sub NotaDeCreditoGuardaSuTipoYMotivoSunat()
        Dim factura = VentaAlCredito(118D, persona:=774)
        Dim id = NotaEnRegDocVentas("003", "07", factura.IdTransaccion, Sub(F) Ctl(F, "busAlmacen").EditValue = 1)
        Assert.Equal(0, CInt(Documento_Transaccion_BL.traerTiposNC(Nothing, Nothing, "a.idtransaccion=" & id).Rows(0)("tipo_notacredito")))
        Assert.Equal("07", CStr(Ejecutar("SELECT codigotiponota FROM cabecera_documento WHERE idtransaccion = @id", "@id", id)))
        Assert.Equal("01", CStr(Ejecutar("SELECT codigo_documento_ref FROM cabecera_documento WHERE idtransaccion = @id AND motivo_sunat <> ''", "@id", id)))
    End Sub

    ''' <summary>Reg. Doc. Ventas: an invoice saved (ZAPATILLA 2, AGUA 4) takes its goods out of the warehouse at its lines' cost, each line's quantity at its
    ''' unit cost, as the quick sale's exit carries it (its exit stored 0, so Kardex (233) valued the sale at nothing and its average drifted).</summary>
    <Fact>
    Public Sub VentaGrabadaSacaSusLineasDelAlmacenASuCosto()
        Dim id = VentaEnRegDocVentas(Nothing, ("2000100001", 2D), ("3000100001", 4D))
        Dim costo = Function(sql As String) {1, 2}.Select(Function(s) CDec(Ejecutar(sql, "@id", id, "@s", s))).ToArray()
        Dim lineas = costo("SELECT cantidad * costo_unitario FROM detalle_documento WHERE idtransaccion = @id AND secuencia = @s")
        Assert.All(lineas, Sub(c) Assert.True(c > 0))
        Assert.Equal(lineas, costo("SELECT d.costo_movimiento FROM detalle_kardex d JOIN cabecera_documento c ON c.idkardex = d.idkardex WHERE c.idtransaccion = @id AND d.secuencia = @s"))
    End Sub

    ''' <summary>Reg. Doc. Ventas: an invoice of ZAPATILLA typed at another rate (3.80) than its goods entered at takes them out of the warehouse at its
    ''' dollar average, and its credit note (003) brings them back at that dollar cost (both took the cost in soles at the document's rate, so Kardex (233)'s
    ''' dollar average moved).</summary>
    <Fact>
    Public Sub VentaAOtroTipoDeCambioSaleAlPromedioEnDolares()
        Dim promedio = Kardex_BL.buscarCostoPorProductoMoneda("2000100001", 1, "002")
        Dim id = VentaEnRegDocVentas(Sub(F) Ctl(F, "txtTipoCambio").EditValue = 3.8D, ("2000100001", 2D))
        Dim nota = NotaEnRegDocVentas("003", "07", id, Sub(F) Ctl(F, "busAlmacen").EditValue = 1)
        Dim dolares = Function(t As Integer) CDec(Ejecutar("SELECT d.costo_movimientod FROM detalle_kardex d JOIN cabecera_documento c ON c.idkardex = d.idkardex WHERE c.idtransaccion = @t", "@t", t))
        Assert.Equal(Math.Round(2 * promedio, 6), dolares(id))
        Assert.Equal(dolares(id), dolares(nota))
    End Sub

    ''' <summary>Reg. Doc. Ventas: an invoice of ZAPATILLA from ALMACEN ON WEB (91), where it never entered, takes it out at its dollar average over all
    ''' warehouses, as its cost in soles (the warehouse's average was none, so it left at US$ 0).</summary>
    <Fact>
    Public Sub VentaDeAlmacenSinIngresosSaleAlPromedioEnDolares()
        Dim promedio = Kardex_BL.buscarCostoPorProductoMoneda("2000100001", 0, "002")
        Dim id = VentaEnRegDocVentas(Sub(F) Ctl(F, "busAlmacen").EditValue = 91, ("2000100001", 2D))
        Assert.Equal(Math.Round(2 * promedio, 6), CDec(Ejecutar("SELECT d.costo_movimientod FROM detalle_kardex d JOIN cabecera_documento c ON c.idkardex = d.idkardex WHERE c.idtransaccion = @t", "@t", id)))
    End Sub

    ''' <summary>Caja > Movimientos de caja: a Fondo Caja movement (MovimientoCajaEdit, saved as direction I with concept 07), reopened as
    ''' Con_Movimiento_Cuenta_Banco opens it and saved again, stays a Fondo Caja.</summary>
    <Fact>
    Public Sub Movimiento_de_caja_fondo_caja_reabierto_sigue_siendo_fondo_caja()
        Dim glosa = "FONDO CAJA " & Now.Ticks
        Try
            Using pantalla As New MovimientoCajaEdit
                pantalla.Show()
                Ctl(pantalla, "rgTipoMov").EditValue = "FC"
                Ctl(pantalla, "txtGlosa").EditValue = glosa
                Ctl(pantalla, "txtImporte").EditValue = 80D
                pantalla.Grabar()
            End Using
            Dim banco = CStr(Ejecutar("SELECT codigo_banco FROM movimiento_cuenta_banco WHERE descripcion = @g", "@g", glosa))
            Dim cuenta = CStr(Ejecutar("SELECT cuenta_banco FROM movimiento_cuenta_banco WHERE descripcion = @g", "@g", glosa))
            Dim id = CInt(Ejecutar("SELECT movimiento FROM movimiento_cuenta_banco WHERE descripcion = @g", "@g", glosa))
            Assert.Equal("07", CStr(Ejecutar("SELECT codigo_concepto_movimiento FROM movimiento_cuenta_banco WHERE descripcion = @g", "@g", glosa)))
            Using pantalla As New MovimientoCajaEdit With {.Codigo_Banco = banco, .Cuenta_Banco = cuenta, .Id_Registro = id}
                pantalla.Show()
                pantalla.Grabar()
            End Using
            Assert.Equal("07", CStr(Ejecutar("SELECT codigo_concepto_movimiento FROM movimiento_cuenta_banco WHERE codigo_banco = @b AND cuenta_banco = @c AND movimiento = @id",
                                             "@b", banco, "@c", cuenta, "@id", id)))
        Finally
            Ejecutar("DELETE FROM movimiento_cuenta_banco WHERE descripcion = @g", "@g", glosa)
        End Try
    End Sub

End Class
