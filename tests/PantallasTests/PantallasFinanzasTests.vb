Imports System.Windows.Forms
Imports Mantenimientos.Win
Imports TelviZo.BusinessLogic

''' <summary>Finance screens of issue 61: the compensation's line dialog (293), a saved credit in letters (307) and its document picker,
''' a scheduled supplier invoice received (306) and a purchase line (294), opened as their callers open them.</summary>
Public Class PantallasFinanzasTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>A credit invoice (30 days) of one line for the amount, as Reg. Doc. Ventas saves it.</summary>
    Private Shared Function VentaAlCredito(importe As Decimal) As Documento_Transaccion_BE
        Dim doc As New Documento_Transaccion_BE With {.Codigo_Documento = "001", .Numero_Serie = 1, .Fecha_Documento = Today, .Fecha_Vencimiento = Today.AddDays(30),
            .IdPersona = 3, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Codigo_ForPag = "003", .IdVendedor = 1, .Importe_Total = importe,
            .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE)({New Documento_Transaccion_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 1,
            .Precio_Unitario = importe, .Importe_Total = importe}})}
        Documento_Transaccion_BL.Nuevo(doc, Nothing, Nothing, Nothing, Nothing, Nothing)
        Return doc
    End Function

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

End Class
