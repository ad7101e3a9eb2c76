''' <summary>Loyalty points earned and spent through quick sales, and a separation kept and given back.</summary>
Public Class PuntosSeparacionesTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so the environment is started again before every
    ''' test in this class.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Puntos_se_ganan_y_se_gastan_hasta_el_saldo()
        Dim BL As New Puntos_BL
        Dim idtarjeta = BL.buscarTarjetaPorIDPersona(3)
        ' A lambda rather than a value, so each call reads the card's current balance again after
        ' the sales below.
        Dim saldo = Function() CDec(BL.saldoPorTarjeta(idtarjeta, "T").Rows(0)("Puntos Disponibles"))
        Dim antes = saldo()
        Dim gana = Venta.Nueva(100, Today, "0001", Venta.Pago("001", "01", 100))
        gana.Puntos_ganados = 5
        DocumentoVenta_BL.NuevoComercial(gana, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, New Puntos_Chic_BE With {.idtarjeta = idtarjeta, .porcentaje = "0.05"})
        ' Earns 5 points on the first sale and spends 2 on this one, so the balance should end at
        ' antes + 5 - 2 = antes + 3.
        DocumentoVenta_BL.NuevoComercial(Venta.Nueva(10, Today, "0001", Venta.Pago("001", "01", 10)), Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing,
                                         New Puntos_Chic_BE With {.idtarjeta = idtarjeta, .porcentaje = "0.05", .puntos_consumidos = "2"})
        Assert.Equal(antes + 3D, saldo())
        ' The points earned today fall due within the year: listed among those due between 300 and 400 days.
        Assert.Single(BL.puntosVencidos("a.idtarjeta = " & idtarjeta & " AND datediff(dd, GETDATE(), a.vence) between 300 and 400").Rows)
        ' Asks to spend antes + 4 points, one more than the balance of antes + 3, so the save must
        ' throw.
        Assert.ThrowsAny(Of Exception)(Function() DocumentoVenta_BL.NuevoComercial(Venta.Nueva(10, Today, "0001", Venta.Pago("001", "01", 10)), Nothing, Nothing, Nothing, Nothing,
                                       Nothing, False, Nothing, New Puntos_Chic_BE With {.idtarjeta = idtarjeta, .puntos_consumidos = CStr(antes + 4)}))
        ' An unchanged balance shows that the failed sale recorded no points.
        Assert.Equal(antes + 3D, saldo())
    End Sub

    <Fact>
    Public Sub Separacion_se_guarda_y_se_cierra_al_devolverla()
        Dim BL As New Separaciones_BL
        Dim BE As New Separaciones_BE With {.FECHA = Today, .IDALMACEN = 1, .Responsable = "ADMIN", .GLOSA = "SEPARACION PRUEBA",
            .Detalles = New List(Of Separaciones_BE.DetallesBE) From {New Separaciones_BE.DetallesBE With {.Codigo_producto = Venta.Producto, .Cantidad = 3}}}
        Dim id = BL.nuevo(BE)
        Assert.Equal("SEPARACION PRUEBA", BL.traerSeparacionPoriD(id).GLOSA)
        ' Nothing has been returned yet, so the pending quantity equals the 3 units separated.
        Assert.Equal(3D, CDec(BL.traerDetalleSeparacionesPorID(id).Rows(0)("por_atender")))
        ' The screen checks the quantities against the stock of the separation's warehouse (disponible).
        Assert.Equal(Kardex_BL.buscarStock(Venta.Producto, 1), CDec(BL.traerDetalleSeparacionesPorID(id).Rows(0)("disponible")))
        Dim devolver As New Kardex_BE With {.Detalles = New List(Of Kardex_BE.DetalleBE) From {New Kardex_BE.DetalleBE With {.Idseparacion = id, .Codigo_Producto = Venta.Producto, .Cantidad = 4}}}
        ' Returning 4 units against a separation of 3 must be refused.
        Assert.False(BL.devolucion(devolver))
        devolver.Detalles(0).Cantidad = 3
        ' Returning exactly the 3 separated units succeeds, and the separation's state is then
        ' expected to be "10".
        Assert.True(BL.devolucion(devolver))
        Assert.Equal("10", BL.traerSeparacionPoriD(id).CODIGO_ESTADO)
    End Sub

End Class
