''' <summary>Closing a register's day: the day's takings per payment form (ConsultasVentasCaja_BL.Listar_Cierre_Caja, as the closing
''' screen loads them) saved with the closing (CierreCaja_BL.Nuevo), once per day.</summary>
Public Class CierreCajaTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Cierre_guarda_los_totales_del_dia_una_vez()
        Dim caja = "T" & New Random().Next(100000, 999999).ToString()
        ' A day of its own, long ago: the closing's check (Valida_Movimientos) reads every sale of branch 1 on the day, not only this register's.
        Dim dia = New Date(1960, 1, 1).AddDays(New Random().Next(0, 10000))
        Assert.True(DocumentoVenta_BL.NuevoComercial(Venta.Nueva(200, dia, caja, Venta.Pago("001", "01", 100), Venta.Pago("001", "02", 20), Venta.Pago("002", "01", 25)), Nothing, Nothing) > 0)
        Assert.True(Cambio_Dinero_Caja_BL.Nuevo(New Cambio_Dinero_Caja_BE With {.Codigo_Banco = "01", .Cuenta_Banco = caja, .Fecha = dia, .Moneda_Origen = "01",
                                                                                .Moneda_Cambio = "02", .Tipo_Cambio = 3.75D, .Importe_Origen = 75, .Importe_Cambio = 20}))
        Dim TBMov = ConsultasVentasCaja_BL.Listar_Cierre_Caja("01", caja, 1, 1, dia, dia)
        Dim totales = TBMov.Rows.Cast(Of DataRow).ToDictionary(Function(r) CStr(r("codigo_forma_pagoventa")), Function(r) (CDec(r("imp_s")), CDec(r("imp_d"))))
        Assert.Equal((100D, 20D), totales("001"))
        Assert.Equal((25D, 0D), totales("002"))
        Assert.Equal((-75D, 20D), totales("999"))
        Assert.False(CierreCaja_BL.Valida_Movimientos(1, dia))
        Dim BE As New CierreCaja_BE With {.FECHA_CIERRE = dia, .FECHA_DEPOSITO = Now, .VENTA_EFECTIVO_SOLES = 25, .VENTA_EFECTIVO_DOLARES = 40,
                                          .VENTA_NOEFECTIVO_TARJETAS = 25, .IDEMPRESA = 1, .IDSUCURSAL = 1, .CODIGO_BANCO = "01", .CUENTA_BANCO = caja, .USUARIO_CREACION = "ADMIN"}
        Assert.True(CierreCaja_BL.Nuevo(BE, TBMov, "IDGRUPODEPOSITO"))
        Dim cierre = CierreCaja_BL.Existe2(dia, 1, 1, "01", caja)
        Assert.False(IsDBNull(cierre.Rows(0)("IDGRUPODEPOSITO")))
        Assert.Equal(40D, CDec(cierre.Rows(0)("VENTA_EFECTIVO_DOLARES")))
        Assert.False(CierreCaja_BL.Nuevo(BE, TBMov, ""))
    End Sub

End Class
