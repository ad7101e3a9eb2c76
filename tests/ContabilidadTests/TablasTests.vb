''' <summary>Exchange rates, chart of accounts and cost centres as their screens ask for them.</summary>
Public Class TablasTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Tipo_de_cambio_del_dia_da_compra_y_venta()
        ' A random day after 2100 (up to about 82 years later), so no rate exists yet;
        ' Contar_Registro must give 0.
        Dim dia = New Date(2100, 1, 1).AddDays(New Random().Next(0, 30000))
        Assert.Equal(0, Tipo_Cambio_BL.Contar_Registro("02", dia))
        Assert.True(Tipo_Cambio_BL.Nuevo(New Tipo_Cambio_BE With {.Codigo_Moneda = "02", .Fecha = dia, .TC_Compra = 3.701D, .TC_Venta = 3.712D, .Tipo_Cambio_Comercial = 3.72D}))
        Dim tc = Tipo_Cambio_BL.Obtener("02", dia)
        Assert.Equal(3.701D, tc.TC_Compra)
        Assert.Equal(3.712D, Tipo_Cambio_BL.Obtener_TC_Venta("02", dia))
        ' Thirty hours later falls on the next day, which has no rate of its own; the test still
        ' expects 3.712.
        Assert.Equal(3.712D, Tipo_Cambio_BL.Obtener_TC_Venta("02", dia.AddHours(30)))
        ' Currency 01 gets a selling rate of 1.
        Assert.Equal(1D, Tipo_Cambio_BL.Obtener_TC_Venta("01", dia))
    End Sub

    <Fact>
    Public Sub Plan_contable_y_centros_de_costo_se_listan()
        Dim plan = Plan_Contable_BL.traerIDPlanContablePorEmpresaPorAnio()
        ' Only last-level accounts are listed: 1041 appears, group 10 does not.
        Dim cuentas = Plan_Contable_BL.Listar_Todos(plan, Now.Year, "flag_ultimonivel='S'")
        Assert.NotEmpty(cuentas.Select("cuenta='1041'"))
        Assert.Empty(cuentas.Select("cuenta='10'"))
        ' The account that partida E002 maps to this year must have cc_obligatorio "S".
        Assert.Equal("S", Plan_Contable_BL.Obtener_Variable(Partida_BL.Obtener_Cuenta("E002", Now.Year), Now.Year, "cc_obligatorio"))
        Assert.Equal("GERENCIA GENERAL", Centro_Costo_BL.Lista_CB_Detalles(0).Select("centro_costo='0101'")(0)("descripcion"))
    End Sub

    <Fact>
    Public Sub Agentes_de_percepcion_importados_de_un_archivo_con_fin_de_linea_CRLF()
        ' An 11-digit RUC, "20" plus 9 digits taken from the clock ticks, so it changes on each
        ' run.
        Dim ruc = "20" & (Now.Ticks Mod 1000000000).ToString("000000000")
        ' The RUC arrives with a leading line feed, as a CRLF file leaves it; it must be listed
        ' without that character.
        Assert.True(Agente_Percepcion_BL.Nuevo(New List(Of Agente_Percepcion_BE) From {New Agente_Percepcion_BE With {.RUC = vbLf & ruc, .Razon_Social = "AGENTE"}}))
        Assert.NotEmpty(Agente_Percepcion_BL.Listar_Todos().Select("ruc='" & ruc & "'"))
    End Sub

    <Fact>
    Public Sub Autorizaciones_SRI_de_la_empresa_se_listan()
        ' A number from the clock, so each run records a new authorization.
        Dim numero = CStr(Now.Ticks Mod 1000000000)
        Assert.True(SRI_Autorizacion_BL.Grabar(New SRI_Autorizacion_BE With {.Codigo_Documento = "001", .Establecimiento = 1, .Desde = 1, .Hasta = 100, .Autorizacion = numero,
            .Fecha_Emision = Today, .Fecha_Caducidad = Today.AddYears(1)}, ""))
        Assert.NotEmpty(SRI_Autorizacion_BL.Listar_Todos(True).Select("autorizacion='" & numero & "'"))
        ' The same record is listed with True and not with False.
        Assert.Empty(SRI_Autorizacion_BL.Listar_Todos(False).Select("autorizacion='" & numero & "'"))
    End Sub

    <Fact>
    Public Sub Tipos_de_detraccion_nuevos_toman_el_siguiente_codigo()
        ' An empty code, so Nuevo must assign one; two saves in a row get consecutive codes.
        Dim Tipo = Function() New Detraccion_Tipo_Bien_Servicio_BE With {.Codigo_Detraccion = "", .Descripcion = "TIPO NUEVO", .Porcentaje = 10, .Flag_Editar_Porcentaje = "N", .Flag_Editar_Importe = "N"}
        Dim a = Tipo(), b = Tipo()
        Assert.True(Detraccion_Tipo_Bien_Servicio_BL.Nuevo(a))
        Assert.True(Detraccion_Tipo_Bien_Servicio_BL.Nuevo(b))
        Assert.Equal(CInt(a.Codigo_Detraccion) + 1, CInt(b.Codigo_Detraccion))
    End Sub

End Class
