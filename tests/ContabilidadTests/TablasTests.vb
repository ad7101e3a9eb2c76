''' <summary>Exchange rates, chart of accounts and cost centres as their screens ask for them.</summary>
Public Class TablasTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Tipo_de_cambio_del_dia_da_compra_y_venta()
        Dim dia = New Date(2100, 1, 1).AddDays(New Random().Next(0, 30000))
        Assert.Equal(0, Tipo_Cambio_BL.Contar_Registro("02", dia))
        Assert.True(Tipo_Cambio_BL.Nuevo(New Tipo_Cambio_BE With {.Codigo_Moneda = "02", .Fecha = dia, .TC_Compra = 3.701D, .TC_Venta = 3.712D, .Tipo_Cambio_Comercial = 3.72D}))
        Dim tc = Tipo_Cambio_BL.Obtener("02", dia)
        Assert.Equal(3.701D, tc.TC_Compra)
        Assert.Equal(3.712D, Tipo_Cambio_BL.Obtener_TC_Venta("02", dia))
        Assert.Equal(3.712D, Tipo_Cambio_BL.Obtener_TC_Venta("02", dia.AddHours(30)))
        Assert.Equal(1D, Tipo_Cambio_BL.Obtener_TC_Venta("01", dia))
    End Sub

    <Fact>
    Public Sub Plan_contable_y_centros_de_costo_se_listan()
        Dim plan = Plan_Contable_BL.traerIDPlanContablePorEmpresaPorAnio()
        Dim cuentas = Plan_Contable_BL.Listar_Todos(plan, Now.Year, "flag_ultimonivel='S'")
        Assert.NotEmpty(cuentas.Select("cuenta='1041'"))
        Assert.Empty(cuentas.Select("cuenta='10'"))
        Assert.Equal("S", Plan_Contable_BL.Obtener_Variable(Partida_BL.Obtener_Cuenta("E002", Now.Year), Now.Year, "cc_obligatorio"))
        Assert.Equal("GERENCIA GENERAL", Centro_Costo_BL.Lista_CB_Detalles(0).Select("centro_costo='0101'")(0)("descripcion"))
    End Sub

End Class
