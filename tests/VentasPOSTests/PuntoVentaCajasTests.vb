''' <summary>Cash registers, payment terms of the cash liquidation and the concessionaire's detail, as their screens call the business layer.</summary>
Public Class PuntoVentaCajasTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>Man_Caja_Registradora_Edit has no key fields: a new register takes the setting's bank and the bank's next account number.</summary>
    <Fact>
    Public Sub Caja_nueva_toma_el_banco_de_la_configuracion_y_la_cuenta_siguiente()
        Dim ultimo = Cuenta_Banco_POS_BL.Lista_CB(True, "").Rows.Cast(Of DataRow).Where(Function(r) CStr(r("codigo_banco")) = "01").Max(Function(r) CInt(Val(r("cuenta_banco"))))
        Dim BE As New Cuenta_Banco_POS_BE With {.Cuenta_Banco = "", .Descripcion = "CAJA DE PRUEBA", .Serie_Documento = "009", .Codigo_Estado = "01", .Flag_Touch_Panel = "N"}
        Assert.True(Cuenta_Banco_POS_BL.Nuevo(BE))
        Assert.Equal("01", BE.Codigo_Banco)
        Assert.Equal((ultimo + 1).ToString("0000"), BE.Cuenta_Banco)
        Assert.Equal("CAJA DE PRUEBA", Cuenta_Banco_POS_BL.Obtener("01-" & BE.Cuenta_Banco).Descripcion)
    End Sub

    ''' <summary>LiquidacionCajaEdit and ReporteLiquidacionCaja pick the credit term by flag_credito.</summary>
    <Fact>
    Public Sub Formas_de_pago_marcan_las_de_credito()
        Dim terminos = FormaPagoBL.listarTodos()
        Assert.All(terminos.Select("flag_credito='S'"), Sub(r) Assert.True(CInt(r("nro_dias")) > 0))
        Assert.Equal("N", terminos.Select("codigo_forpag='001'")(0)("flag_credito"))
    End Sub

    ''' <summary>VentaTortevexDet opened with no day (its fecha starts at 0) lists nothing instead of failing.</summary>
    <Fact>
    Public Sub Detalle_de_concesionario_sin_fecha_no_lista_nada()
        Assert.Equal(0, New RPTComercial_BL().RptConcesionarioDet(1, "0").Rows.Count)
    End Sub

End Class
