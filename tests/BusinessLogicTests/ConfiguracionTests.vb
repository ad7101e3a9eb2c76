''' <summary>What the start and the settings screens read: states, the company and branch of the settings, series.</summary>
Public Class ConfiguracionTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Estados_traen_su_color()
        ' The states are loaded into the shared General table before the select, so the check
        ' reads the same table the screens use.
        General.TB_Estados = Estado_BL.Listar_Todos()
        Dim anulado = General.TB_Estados.Select("codigo_estado='05'")
        Assert.Equal("ANULADO", anulado(0)("estado"))
        Assert.Equal(-38294, CInt(anulado(0)("id_color")))
    End Sub

    <Fact>
    Public Sub Empresa_y_sucursal_de_la_configuracion()
        ' Both ids come from the test configuration, and each must load by id and appear exactly
        ' once in its combo list.
        Dim idempresa = CInt(ConfigurationManager.AppSettings("idempresa"))
        Dim idsucursal = CInt(ConfigurationManager.AppSettings("idsucursal"))
        Assert.Equal("EMPRESA DEMO S.A.C.", Empresa_BL.Obtener(idempresa, False).Empresa)
        Assert.Single(Empresa_BL.Lista_CB("").Select("idempresa=" & idempresa))
        Assert.Equal("SEDE PRINCIPAL", Sucursal_BL.traerSucursalPorID(idsucursal).sucursal)
        Assert.Single(Sucursal_BL.Lista_CB(False).Select("idsucursal=" & idsucursal))
    End Sub

    ''' <summary>The warehouses of the brands ticked in a brand list (BuscarDocumentosVentas, RPL: "2, 1"), with their company.</summary>
    <Fact>
    Public Sub Almacenes_de_las_marcas_marcadas_con_su_empresa()
        ' The brands are passed as one comma-separated string, as the brand list gives them.
        Dim tb = Sucursal_BL.traerAlmacenesPorSucursalMarca("2, 1")
        Assert.Equal(1, CInt(tb.Select("idsucursal = 1")(0)("idempresa")))
    End Sub

    <Fact>
    Public Sub Serie_da_el_siguiente_numero()
        ' A NumeroSerie of 0 means series 901 does not exist yet. In that case Nuevo creates it;
        ' otherwise actualiza rewrites it, so the test runs either way.
        Dim BE = Documento_Serie_BL.traerSerie("002", 901, 0)
        Dim nueva = BE.NumeroSerie = 0
        BE.Codigo_documento = "002" : BE.NumeroSerie = 901 : BE.NumeroActual = 41 : BE.Idsucursal = 1 : BE.Idempresa = 1 : BE.Abreviado = "BOL"
        Assert.True(If(nueva, Documento_Serie_BL.Nuevo(BE), Documento_Serie_BL.actualiza(BE)))
        ' After NumeroActual is saved as 41, the next number is 41 + 1 = 42.
        Assert.Equal(42, Documento_Serie_BL.traerSerie("002", 901, 0).NumeroActual + 1)
        Assert.Single(Documento_Serie_BL.Lista_CB("002", "a.idsucursal='1'", 0).Select("numero_serie=901"))
        ' An unknown series comes back with NumeroSerie 0 rather than Nothing.
        Assert.Equal(0, Documento_Serie_BL.traerSerie("002", 99999, 0).NumeroSerie)
    End Sub

End Class
