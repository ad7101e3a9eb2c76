''' <summary>Consumption vouchers and gift cards: issued, then redeemed as payment forms of a quick sale.</summary>
Public Class ValesGiftCardTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so Entorno.Iniciar runs before every test in this
    ''' class.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Vale_emitido_se_canjea_una_sola_vez()
        ' The voucher number is "9" plus the tick count modulo 10^9, so it varies between runs;
        ' ticks ending in 123 give "9123".
        Dim vale As New ValesConsumo_BE With {.idpersona = 3, .acreedor = "PEREZ GOMEZ JUAN", .importe = 20, .idmotivo = 1, .fecha_emision = Today,
                                              .fecha_caducidad = Today.AddMonths(1), .flag_automatico = "N", .cantidad_vales = 1, .numero_vale = "9" & (Now.Ticks Mod 1000000000)}
        ' The number is kept before saving so the value read back by id can be compared against
        ' it.
        Dim tecleado = vale.numero_vale
        Assert.True(ValesConsumo_BL.nuevo(vale))
        Dim BL As New ValesConsumo_BL
        Assert.Equal(tecleado, BL.traerPorID(vale.idvale).numero_vale)
        ' The filter matches only manual vouchers that have not yet been applied, which is how a
        ' redeemable voucher is found by its number.
        Dim leido = BL.traerPorNumero(vale.numero_vale, 3, "flag_aplicado='N' and flag_automatico='N'")
        Assert.Equal(20D, leido.importe)
        ' Form "012" pays the voucher's full 20 soles, and the payment points at the voucher
        ' through idvale.
        Dim pago = Venta.Pago("012", "01", 20)
        pago.idvale = leido.idvale
        Dim id = DocumentoVenta_BL.NuevoComercial(Venta.Nueva(20, Today, "0001", pago), Nothing, Nothing)
        ' Once the sale is saved, the voucher records that sale's transaction as the one it was
        ' applied to.
        Assert.Equal(id, BL.traerPorIDTransaccion(id).Rows(0)("idtransaccion_aplicacion"))
        ' An applied voucher no longer passes the not-applied filter, so the lookup returns an
        ' empty voucher with idvale 0.
        Assert.Equal(0, BL.traerPorNumero(vale.numero_vale, 3, "flag_aplicado='N' and flag_automatico='N'").idvale)
        ' Reusing the payment, which still points at the applied voucher, must make the second
        ' sale fail.
        Assert.ThrowsAny(Of Exception)(Function() DocumentoVenta_BL.NuevoComercial(Venta.Nueva(20, Today, "0001", pago), Nothing, Nothing))
    End Sub

    <Fact>
    Public Sub Regla_de_vales_automaticos_trae_solo_sus_marcas_y_categorias()
        Dim BL As New ValeAutomatico_BL
        Dim BE As New ValeAutomatico_BE With {.descripcion = "REGLA PRUEBA", .abreviado = "RP", .fecha_inicio = Today, .fecha_fin = Today.AddDays(30), .importe_consumo = 100,
            .importe_vale = 10, .fecha_emision_vale = Today, .fecha_caducidad_vale = Today.AddDays(60), .idmotivo = 1, .codigo_estado = "01",
            .marcas = New List(Of ValeAutomatico_BE.MarcasBE) From {New ValeAutomatico_BE.MarcasBE With {.codigo_marca = 1}},
            .categorias = New List(Of ValeAutomatico_BE.CategoriasBE) From {New ValeAutomatico_BE.CategoriasBE With {.idcategoria = 1}}}
        ' Saving assigns BE.idvaleauto, and the reads below use that id.
        Assert.True(BL.nuevo(BE))
        Assert.Equal({1}, BL.traerMarcasPorID(BE.idvaleauto).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("codigo_marca"))))
        Assert.Equal({1}, BL.traerCategoriasPorID(BE.idvaleauto).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idcategoria"))))
        ' No seasons were given, so none are stored.
        Assert.Empty(BL.traerTemporadasPorID(BE.idvaleauto).Rows)
        ' The rules in force carry the restrictions that the quick sale's and 95's tickets print under the vouchers a sale earned.
        Assert.Equal("", CStr(BL.ValesAutomaticosVigentes(1).Select("idvaleauto = " & BE.idvaleauto)(0)("restricciones")))
    End Sub

    <Fact>
    Public Sub Gift_card_vendida_paga_hasta_su_saldo()
        Dim tarjeta = "GC" & New Random().Next(10000000, 99999999).ToString()
        ' The card starts with 100 soles.
        Assert.True(Gift_Pos_BL.Nuevo(New Gift_Pos_BE With {.Gift_Card = tarjeta, .Nombre = "BENEFICIARIO PRUEBA", .Importe = 100, .Codigo_Moneda = "01"}, 0, Nothing))
        Dim BE = Venta.Nueva(60, Today, "0001", Venta.Pago("011", "01", 60))
        BE.Movimientos(0).Gift_Card = tarjeta
        ' A Factor of -1 makes this line an outflow of 60 soles.
        Dim consumo As New Gift_Card_Sede_Central_BE With {.Detalles = New List(Of Gift_Card_Sede_Central_BE.DetalleBE) From {
            New Gift_Card_Sede_Central_BE.DetalleBE With {.Codigo_Gift = tarjeta, .Importe = 60, .Factor = -1, .Beneficiario = Gift_Pos_BL.Obtener(tarjeta).Nombre,
            .DocRefer = Format(BE.Numero_Serie, "000") & "-" & Format(BE.Numero_Documento, "000000")}}} ' as the quick sale builds it, before the sale is numbered
        Assert.True(DocumentoVenta_BL.NuevoComercial(BE, Nothing, Nothing, Nothing, Nothing, consumo) > 0)
        ' The stored reference must equal the series and number the sale holds after saving.
        Assert.Equal(Format(BE.Numero_Serie, "000") & "-" & Format(BE.Numero_Documento, "000000"), CStr(Gift_Card_Sede_Central_BL.ListaDetalle(tarjeta).Select("egresos > 0")(0)("documento")))
        Dim GC = Gift_Card_Sede_Central_BL.Obtener_Cabecera(tarjeta, ConfigurationManager.AppSettings("conexion_central"))
        ' 100 issued minus 60 consumed leaves 40.
        Assert.Equal(40D, GC.Ingresos - GC.Egresos)
        ' A second 60 charge exceeds the remaining 40, so the sale must fail.
        Assert.ThrowsAny(Of Exception)(Function() DocumentoVenta_BL.NuevoComercial(Venta.Nueva(60, Today, "0001", Venta.Pago("011", "01", 60)), Nothing, Nothing, Nothing, Nothing, consumo))
        ' Two rows remain, the issue and the one consumption; the failed sale adds none.
        Assert.Equal(2, Gift_Card_Sede_Central_BL.ListaDetalle(tarjeta).Rows.Count)
    End Sub

End Class
