''' <summary>Warehouse maintenance's project tick list and the requirement lists as their screens filter them.</summary>
Public Class AlmacenRequerimientoTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>Man_Almacen_Edit saves the rows of almacenesProyectos ticked in ok: every project comes, ticked where held.</summary>
    <Fact>
    Public Sub Proyectos_del_almacen_vienen_con_su_marca()
        Dim nuevo = Almacen_BL.almacenesProyectos(0)
        Assert.NotEmpty(nuevo.Rows)
        Assert.True(nuevo.Rows.Cast(Of DataRow).All(Function(r) CBool(r("ok")) = False))
        Dim BE As New Almacen_BE With {.Almacen = "ALMACEN PROYECTO " & Now.Ticks, .Abreviado = "PRY", .empresas = New List(Of Empresa_BE)({New Empresa_BE With {.IdEmpresa = 1}}),
                                       .proyectos = New List(Of Almacen_BE.ProyectosBE)({New Almacen_BE.ProyectosBE With {.idproyecto = 1}})}
        Assert.True(Almacen_BL.Nuevo(BE, "1", "", Nothing, Nothing, Nothing))
        Dim marcados = Almacen_BL.almacenesProyectos(BE.IdAlmacen).Select("ok='" & True.ToString() & "'")
        Assert.Equal(1, CInt(Assert.Single(marcados)("idproyecto")))
    End Sub

    ''' <summary>Tran_Requerimiento_Kardex's pending list: its filter names the header a and its document f.</summary>
    <Fact>
    Public Sub Lista_de_requerimientos_con_el_filtro_de_la_pantalla()
        Dim BE As New Requerimiento_Kardex_BE With {.IdAlmacen = 1, .Codigo_Documento = "RQ", .Area_Trabajo = "LOGISTICA", .Obs = "PRUEBA",
            .Detalles = New List(Of Requerimiento_Kardex_BE.DetalleBE)({New Requerimiento_Kardex_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 2}})}
        Dim id = Requerimiento_Kardex_BL.Nuevo(BE)
        Dim pendientes = "ISNULL(f.flag_requerimiento,'N')='S' AND (ISNULL(a.flag_aprobado,'N')<>'S' OR ISNULL(a.flag_recepcionado,'N')<>'S') AND a.codigo_estado<>'05'"
        Dim fila = Requerimiento_Kardex_BL.Listar_Todos_Cabecera(Nothing, Nothing, pendientes).Select("idrequerimiento=" & id)
        Assert.Equal(2D, CDec(Assert.Single(fila)("cantidad")))
    End Sub

End Class
