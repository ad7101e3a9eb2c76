''' <summary>An import of an order of the exterior (ImportacionesEdit, closed from Importaciones) and its packing list
''' (PackingListEdit, PackingList).</summary>
Public Class ImportacionTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Importacion_se_registra_y_se_cierra()
        ' The shared helper saves an order with no request, marked "E", totalling 118 with one
        ' line of 10 at 10.
        Dim orden = OrdenTests.Orden(0, "P" & Now.Ticks, "E")
        Dim BL As New Importaciones_BL
        ' Called with 0, these give the tables whose columns the screen fills. The rows added
        ' below are passed to nuevo as they are.
        Dim TBCompras = BL.traerCompras(0), TBDet = BL.traerDetalles(0), TBGastos = BL.traerDetalleGastos(0)
        Dim c = TBCompras.NewRow()
        ' A porcentaje of 100 brings the whole order into the import.
        c("idorden") = orden : c("porcentaje") = 100
        TBCompras.Rows.Add(c)
        Dim d = TBDet.NewRow()
        ' The 130 valued total is the FOB 100 plus the 30 of the expense line below.
        d("idorden") = orden : d("codigo_producto") = "X1" : d("cantidad") = 10 : d("valor_fob") = 100 : d("total_valorizado") = 130
        TBDet.Rows.Add(d)
        Dim g = TBGastos.NewRow()
        ' Concept 1 is read back as FLETE, and the "02" currency is checked again through
        ' traerImportacionPoriD.
        g("idimportacion_concepto") = 1 : g("importe_total_mn") = 30 : g("codigo_estado") = "01" : g("flag_automatico") = "S" : g("codigo_moneda") = "02"
        TBGastos.Rows.Add(g)
        Dim BE As New Importaciones_BE With {.glosa = "IMPORTACION PRUEBA", .codigo_moneda = "02", .fecha_Embarque = Today}
        ' nuevo fills BE.Idimportacion, which every later lookup uses. The expense table is passed
        ' for both of the last two parameters.
        BL.nuevo(BE, TBCompras, TBDet, TBGastos, TBGastos)

        ' The imported amount in soles is the order's total of 118.
        Dim fila = BL.traerImportaciones(Today, Today).Select("idimportacion=" & BE.Idimportacion)(0)
        Assert.Equal(118D, CDec(fila("importe_soles")))
        Assert.Equal(orden, CInt(BL.traerCompras(BE.Idimportacion).Rows(0)("idorden")))
        Assert.Equal(130D, CDec(BL.traerDetalles(BE.Idimportacion).Rows(0)("total_valorizado")))
        Assert.Equal("FLETE", BL.traerDetalleGastos(BE.Idimportacion).Rows(0)("concepto"))
        Assert.Equal("S", BL.traerDetalleGastos(BE.Idimportacion).Rows(0)("flag_automatico"))
        Assert.Equal("02", BL.traerImportacionPoriD(BE.Idimportacion).Gastos(0).Codigo_moneda)
        ' Once the order belongs to an import, the exterior-order list, given this import's
        ' orders, no longer offers it.
        Assert.Empty(Compra_Orden_BL.Listar_Todos_Cabecera_Impo(Nothing, Nothing, "a.local_exterior='E'", BL.traerCompras(BE.Idimportacion)).Select("idorden=" & orden))

        ' The idauditoria from the list row ties the state change to this import's audit trail.
        Assert.True(BL.cambiarEstado(BE.Idimportacion, fila("idauditoria"), "15", "CAMBIO AL ESTADO CERRADO"))
        ' The closed list takes its dates as yyyy-MM-dd text, while traerImportaciones takes Date
        ' values.
        Assert.Single(BL.traerImportacionesCerradas(Today.ToString("yyyy-MM-dd"), Today.ToString("yyyy-MM-dd")).Select("idimportacion=" & BE.Idimportacion))
        Assert.Empty(BL.traerImportacionesSegunFiltro(" and codigo_estado <> '15'").Select("idimportacion=" & BE.Idimportacion))
    End Sub

    <Fact>
    Public Sub Packing_list_guarda_ordenes_lineas_y_bultos()
        Dim orden = OrdenTests.Orden(0, "P" & Now.Ticks, "E")
        Dim BL As New PackingList_BL
        ' Agregar OC takes the order's lines with their unit's abbreviation (PackingListEdit.cmdAgregarOC_Click).
        Assert.Equal("UND", Compra_Orden_BL.Listar_Todos_Detalles(orden).Rows(0)("abreviadoUM"))
        Dim TBOC = BL.traerComprasPackingOrden(0), TBDet = BL.traerComprasPackingDetalle(0), TBBultos = BL.traerComprasPackingBultos(0)
        Dim o = TBOC.NewRow()
        o("idorden") = orden
        TBOC.Rows.Add(o)
        ' Rows.Add fills the columns by position, so the values must follow the column order of
        ' the table returned by traerComprasPackingDetalle.
        TBDet.Rows.Add(0, orden, Nothing, 1, "X1", "TELA", 50, "MT", "MT")
        TBBultos.Rows.Add(0, orden, Nothing, "B1", 1, "X1", "MT", "MT", 3, "AZUL", 50, 0, Nothing, Nothing, Nothing, 100)
        Dim BE As New PackingList_BE With {.IdPersona = 2, .Fecha_Emision = Today, .glosa = "PACKING PRUEBA"}
        ' nuevo sets BE.IdPacking, which the reads and the deletion below use.
        BL.nuevo(BE, TBOC, TBDet, TBBultos)

        Dim fila = BL.traerPackingList(Today, Today).Select("idpacking=" & BE.IdPacking)(0)
        Assert.Equal("PROVEEDOR DEMO S.A.C.", fila("persona"))
        Assert.Equal(orden, CInt(BL.traerComprasPackingOrden(BE.IdPacking).Rows(0)("idorden")))
        Assert.Equal("AZUL", BL.traerComprasPackingBultos(BE.IdPacking).Rows(0)("item"))
        Assert.Equal("PACKING PRUEBA", BL.traerPackingListId(BE.IdPacking).glosa)
        ' Deleting needs the audit id from the list row. Afterwards the packing list is gone from
        ' the date's list.
        Assert.True(BL.eliminar(BE.IdPacking, fila("idauditoria")))
        Assert.Empty(BL.traerPackingList(Today, Today).Select("idpacking=" & BE.IdPacking))
    End Sub

End Class
