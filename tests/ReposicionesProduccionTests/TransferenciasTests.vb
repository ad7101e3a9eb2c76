''' <summary>Transfers: the list that opens a transfer's dispatch (TransferenciasTiendas > TransferenciaTiendaEdit), and a
''' dispatch between warehouses as the warehouse document screen saves it (the exit with its entry in the destination).</summary>
Public Class TransferenciasTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so Entorno.Iniciar runs before every test's
    ''' database calls.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Lista_de_transferencias_da_los_datos_que_toma_su_despacho()
        Dim tienda = ReposicionesLocal_BL.Obtener_LocalxCodigo("001")
        Dim cd = ReposicionesLocal_BL.Obtener_LocalxCodigo("999")
        ' Origin is local "999"'s warehouse and destination is store "001"'s. Nuevo_Cabecera
        ' returns the new idreposicion.
        Dim id = Reposiciones_BL.Nuevo_Cabecera(New ReposicionesCabecera_BE With {.IdAlmacen_Origen = cd.IdAlmacen, .IdAlmacen_Destino = tienda.IdAlmacen,
            .IdLocal = tienda.IdLocal, .IdTipo = 1, .IdEmpresa = tienda.IdEmpresa, .Fecha_Emision = Today, .Fecha_Vence = Today})
        Assert.True(Reposiciones_BL.Nuevo_Detalle(New List(Of ReposicionesDetalle_BE) From {
            New ReposicionesDetalle_BE With {.IdReposicion = id, .Codigo_Producto = "1000100001", .Cantidad = 2, .Cantidad_Atendida = 2}}))
        ' The listing is filtered with raw SQL on a.idreposicion.
        Dim fila = Reposiciones_BL.transferenciaPorCentral(Today, Today, "a.idreposicion = " & id).Rows(0)
        Assert.Equal(cd.IdAlmacen, CInt(fila("idalmacen_origen")))
        Assert.Equal(tienda.IdAlmacen, CInt(fila("idalmacen_destino")))
        ' idpersona comes from the destination store's local.
        Assert.Equal(tienda.IdPersona, CInt(fila("idpersona")))
        Assert.Equal(1, CInt(fila("idtipo")))
        ' anular takes the idauditoria from the listing row. This removes the test's transfer from
        ' later listings.
        Assert.True(Reposiciones_BL.anular(id, fila("idauditoria")))
    End Sub

    <Fact>
    Public Sub Despacho_entre_almacenes_mueve_los_dos_stocks()
        ' A product code unique to this run, so both warehouses start this test with no stock of
        ' it.
        Dim p = "T" & Now.Ticks
        ' Builds one line whose quantity and cost are both c.
        Dim linea = Function(c As Decimal) New List(Of Kardex_BE.DetalleBE) From {New Kardex_BE.DetalleBE With {.Codigo_Producto = p, .Cantidad = c, .Costo_Movimiento = c}}
        ' Puts 10 units into warehouse 1.
        Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 1, .IdMovimiento = 1, .Codigo_Documento = "007", .Fecha = Now.AddMinutes(-1), .Detalles = linea(10)}, Nothing, Nothing, Nothing, Nothing)
        Dim salida As New Kardex_BE With {.IdAlmacen = 1, .IdMovimiento = 3, .Codigo_Documento = "008", .Idalmacen_destino = 2, .Detalles = linea(4)}
        Dim entrada As New Kardex_BE With {.IdAlmacen = 2, .IdMovimiento = 4, .Codigo_Documento = "007", .idalmacen_origen = 1}
        ' The exit of 4 from warehouse 1 carries the lines. The entry into warehouse 2 has no
        ' lines of its own, yet stock is expected as 10 − 4 = 6 in warehouse 1 and 4 in warehouse
        ' 2.
        Dim id = Kardex_BL.Nuevo(salida, entrada, Nothing, Nothing, Nothing)
        Assert.Equal(6D, Kardex_BL.buscarStock(p, 1))
        Assert.Equal(4D, Kardex_BL.buscarStock(p, 2))
        ' Nuevo is expected to fill entrada.IdKardex and store it as the exit header's
        ' Idkardex_destino.
        Assert.Equal(entrada.IdKardex, Kardex_BL.Obtener_Cabecera(id).Idkardex_destino)
    End Sub

    <Fact>
    Public Sub Generar_transferencia_CD_registra_la_transferencia_de_su_guia()
        ' 777 is a fixed value that must come back unchanged as IdKardex_Origen.
        Dim c As New ReposicionesCabecera_BE With {.IdAlmacen_Origen = 2, .IdAlmacen_Destino = 1, .IdTipo = 3, .IdEmpresa = 1, .Codigo_Estado = "01",
            .Fecha_Emision = Today, .Fecha_Vence = Today, .IdKardex_Origen = 777}
        ' GenerarTransferencia is expected to fill c.IdReposicion and save the one detail line.
        Assert.True(Kardex_BL.GenerarTransferencia(c, New List(Of ReposicionesDetalle_BE) From {
            New ReposicionesDetalle_BE With {.Codigo_Producto = "T" & Now.Ticks, .Cantidad = 1, .Cantidad_Atendida = 1}}))
        Dim r = Reposiciones_BL.traerReposicionesCabeceraPorID(c.IdReposicion)
        Assert.Equal(777, r.IdKardex_Origen)
        Assert.Equal(1, Reposiciones_BL.Listar_Todos_Detalle(c.IdReposicion).Rows.Count)
        ' The idauditoria for anular is read from the listing, as in the first test.
        Assert.True(Reposiciones_BL.anular(c.IdReposicion, Reposiciones_BL.transferenciaPorCentral(Today, Today, "a.idreposicion = " & c.IdReposicion).Rows(0)("idauditoria")))
    End Sub

End Class
