''' <summary>The point of sale's reports over the day's quick sales: payment forms (88), products sold (79) and the seller's commissions (104).</summary>
Public Class ReportesPuntoVentaTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    Private Shared Function Importe(ByVal Forma As String, Optional ByVal Moneda As String = "01") As Decimal
        Return CDec(If(Documento_Transaccion_BL.VentasFormasPago(Today, Today).Select("codigo_forma_pagoventa = '" & Forma & "' AND codigo_moneda = '" & Moneda & "'").Select(Function(r) r("importe")).FirstOrDefault(), 0D))
    End Function

    <Fact>
    Public Sub Ventas_formas_pago_cuenta_los_pagos_de_la_caja()
        ' The change given back (000) is netted into cash.
        Dim efectivo = Importe("001"), visa = Importe("002"), dolares = Importe("001", "02")
        DocumentoVenta_BL.NuevoComercial(Venta.Nueva(50, Today, "0001", Venta.Pago("001", "01", 25), Venta.Pago("000", "01", -5), Venta.Pago("002", "01", 30)), Nothing, Nothing)
        Assert.Equal(efectivo + 20D, Importe("001"))
        Assert.Equal(visa + 30D, Importe("002"))
        ' A wholesale invoice's collection (kept at the register and as the document's collection) counts once.
        Dim doc As New Documento_Transaccion_BE With {.Codigo_Documento = "001", .Numero_Serie = 1, .Fecha_Documento = Today, .Fecha_Vencimiento = Today.AddDays(30),
            .IdPersona = 3, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Codigo_ForPag = "003", .IdVendedor = 1, .Importe_Total = 70D,
            .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE)({New Documento_Transaccion_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 1,
            .Precio_Unitario = 70D, .Importe_Total = 70D}})}
        Documento_Transaccion_BL.Nuevo(doc, Nothing, Nothing, Nothing, Nothing, Nothing)
        Documento_Caja_BL.NuevoMovimiento(New Documento_Caja_BE With {.Codigo_Movimiento_Caja = doc.IdTransaccion, .Movimientos = New List(Of Documento_Caja_BE.MovimientoBE) From {
            New Documento_Caja_BE.MovimientoBE With {.Codigo_Forma_PagoVenta = "001", .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Importe_Total = 40D, .Fecha = Today},
            New Documento_Caja_BE.MovimientoBE With {.Codigo_Forma_PagoVenta = "001", .Codigo_Moneda = "02", .Tipo_Cambio = 3.75D, .Importe_Total = 4D, .Fecha = Today}}}, Nothing)
        Assert.Equal(efectivo + 60D, Importe("001"))
        ' one in dollars under its currency at its soles value
        Assert.Equal(dolares + 15D, Importe("001", "02"))
    End Sub

    <Fact>
    Public Sub Productos_vendidos_entre_horas_dan_stock_clase_y_hora()
        Dim id = DocumentoVenta_BL.NuevoComercial(Venta.Nueva(10, Today, "0001", Venta.Pago("001", "01", 10)), Nothing, Nothing)
        Dim documento = DocumentoVenta_BL.ObtenerCabecera(id, "").Documento
        ' The screen sends the hours as two digits ("00" to "23").
        Dim fila = ConsultasVentasCaja_BL.ProductosVendidosDetallado(0, Today, Today, "00", "23").Select("documento = '" & documento & "'").Single()
        Assert.Equal("ROPA", fila("categoria"))
        Assert.False(IsDBNull(fila("stock_fecha")) OrElse IsDBNull(fila("fecha_hora_creacion")))
        Assert.Equal(1, ConsultasVentasCaja_BL.ProductosVendidosResumen(0, Today, Today, "00", "23").Select("codigo_producto = '" & Venta.Producto & "' AND marca IS NOT NULL").Length)
    End Sub

    ''' <summary>The letters of a letters credit (035), whose lines hold no product, are no products sold (79) nor sales analysed (7).</summary>
    <Fact>
    Public Sub Letras_no_cuentan_como_productos_vendidos()
        Documento_Transaccion_BL.Nuevo(New Documento_Transaccion_BE With {.Codigo_Documento = "035", .Numero_Serie = 1, .Fecha_Documento = Today, .IdPersona = 15,
            .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Importe_Total = 90, .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE) From {
            New Documento_Transaccion_BE.DetalleBE With {.Cantidad = 1, .Precio_Unitario = 90, .Importe_SubTotal = 90, .Importe_Total = 90}}})
        Assert.Empty(ConsultasVentasCaja_BL.ProductosVendidosResumen(0, Today, Today, "00", "23").Select("codigo_producto IS NULL OR codigo_producto = ''"))
        Assert.Empty(VentasBI_BL.AnalisisVentas(Today, Today, Nothing, 0).Select("codigo_producto IS NULL OR codigo_producto = ''"))
    End Sub

    ''' <summary>A credit note's line is a unit returned: products sold (79) count it off, as its amount is.</summary>
    <Fact>
    Public Sub Nota_de_credito_descuenta_sus_unidades_de_los_productos_vendidos()
        Dim vendidos = Function() CDec(If(ConsultasVentasCaja_BL.ProductosVendidosResumen(0, Today, Today, "00", "23").Compute("SUM(cantidad)", "codigo_producto = '" & Venta.Producto & "'"), 0))
        Dim antes = vendidos()
        DocumentoVenta_BL.NuevoComercial(Venta.Nueva(10, Today, "0001", Venta.Pago("001", "01", 10)), Nothing, Nothing)
        DocumentoVenta_BL.NuevoComercial(Venta.Nota(-10, "03"), Nothing, Nothing)
        Assert.Equal(antes, vendidos())
    End Sub

    <Fact>
    Public Sub Comisiones_del_vendedor_cuentan_sus_ventas_al_contado()
        Dim antes = UnidadesContado()
        Dim BE = Venta.Nueva(10, Today, "0001", Venta.Pago("001", "01", 10))
        BE.Idvendedor = 3
        DocumentoVenta_BL.NuevoComercial(BE, Nothing, Nothing)
        Assert.Equal(antes + 1D, UnidadesContado())
    End Sub

    ''' <summary>The units of the demo product that seller 3 (the store's seller) sold cash today.</summary>
    Private Shared Function UnidadesContado() As Decimal
        Return CDec(If(Documento_Transaccion_BL.ComisionesPorVendedorPorFechas(3, Today, Today).Select("codigo_producto = '" & Venta.Producto & "'").Select(Function(r) r("cantidad_contado")).FirstOrDefault(), 0D))
    End Function

End Class
