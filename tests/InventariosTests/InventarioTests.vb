''' <summary>Inventory jobs through the calls their screens make: warehouse documents, stock queries, requirements, separations, counts.</summary>
Public Class InventarioTests

    Public Sub New()
        ' xUnit creates an instance per test, so the environment is set up before every test.
        Entorno.Iniciar()
    End Sub

    ''' <summary>A new warehouse (as the warehouse screen saves it) and a product code of its own.</summary>
    Private Shared Function Almacen(ByRef Producto As String) As Integer
        ' The random nine-digit suffix keeps product codes and warehouse names apart between tests
        ' and runs. The code reaches the caller through the ByRef parameter.
        Producto = "T" & New Random().Next(100000000, 999999999).ToString()
        Dim BE As New Almacen_BE With {.Almacen = "ALMACEN PRUEBA " & Producto, .Abreviado = "PRU", .empresas = New List(Of Empresa_BE)({New Empresa_BE With {.IdEmpresa = 1}})}
        ' Nuevo fills BE.IdAlmacen, and that id is what the function returns to the test.
        Assert.True(Almacen_BL.Nuevo(BE, "1,2", "", Nothing, Nothing, Nothing))
        Return BE.IdAlmacen
    End Function

    ''' <summary>An entry (movement 1, document 007) or exit (movement 2, document 008) of one line, as the warehouse document screen saves it.</summary>
    Private Shared Function Parte(IdAlmacen As Integer, Entrada As Boolean, Producto As String, Cantidad As Decimal, Fecha As Date,
                                  Optional Costo As Decimal = 0, Optional Req As Requerimiento_Kardex_BE = Nothing) As Integer
        ' The Entrada flag picks both the movement id and the document code. IdRequerimiento is 0
        ' when no requirement is given.
        Dim BE As New Kardex_BE With {.IdAlmacen = IdAlmacen, .IdMovimiento = If(Entrada, 1, 2), .Codigo_Documento = If(Entrada, "007", "008"), .Fecha = Fecha,
            .Codigo_Moneda = "01", .Glosa = "PRUEBA", .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = Producto, .Cantidad = Cantidad,
            .Costo_Movimiento = Costo, .IdRequerimiento = If(Req Is Nothing, 0, Req.IdRequerimiento)}})}
        ' The same requirement object also goes to Nuevo, so an exit that serves a requirement
        ' records what it served.
        Dim id = Kardex_BL.Nuevo(BE, Nothing, Nothing, Req, Nothing)
        ' Nuevo returns the new kardex id. An id not above zero fails the calling test right here.
        Assert.True(id > 0)
        Return id
    End Function

    <Fact>
    Public Sub Stock_con_lista_de_precios_da_la_lista_y_el_precio_del_producto()
        ' VB initialises declarators left to right, so Almacen fills p through ByRef while it is
        ' computing a.
        Dim p As String = Nothing, a = Almacen(p)
        ' The entry is of the fixed catalogue product 1000100001, not the generated code, because
        ' the test expects that product's list and price.
        Parte(a, True, "1000100001", 3, Now)
        Dim fila = ConsultasStock_BL.stockConListaPrecios(a, 1).Select("codigo_producto = '1000100001'").Single()
        Assert.Equal("LISTA GENERAL", fila("lista"))
        Assert.Equal(89.9D, CDec(fila("precio")))
    End Sub

    <Fact>
    Public Sub Ingreso_y_salida_quedan_en_el_stock_y_el_kardex()
        Dim p As String = Nothing, a = Almacen(p)
        ' The entry of 10, with a line total of 50, is dated a minute before the exit of 4. The
        ' kardex therefore lists entry then exit, with running balances of 10 then 6.
        Dim ingreso = Parte(a, True, p, 10, Now.AddMinutes(-1), 50)
        Dim salida = Parte(a, False, p, 4, Now)
        Assert.Equal(6D, Kardex_BL.buscarStock(p, a))
        Assert.Equal(6D, Saldo(a, p))
        Assert.Equal("S", Kardex_BL.Obtener_Cabecera(salida).Tipo_movimiento)
        ' The first entry in a new warehouse takes number 1, so the warehouse's next entry number
        ' reads "2".
        Assert.Equal(1, Kardex_BL.Obtener_Cabecera(ingreso).Numero_Documento)
        Assert.Equal("2", Almacen_BL.Obtener_Numero_Documento("E", a))
        Dim kardex = ConsultasStock_BL.Kardex_Producto(Today, Today, a, p, "01")
        Assert.Equal({10D, 6D}, kardex.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("saldo"))))
        ' costo_movimiento is the line's total, as the warehouse screens write it: the kardex shows the unit cost and the entry's value.
        Assert.Equal(5D, CDec(kardex.Rows(0)("Costo")))
        Assert.Equal(50D, CDec(kardex.Rows(0)("cIngresos")))
        ' Recalculation values the exit at the running unit cost: 50 / 10 = 5 per unit, and 4
        ' units × 5 = 20.
        Assert.True(ConsultasStock_BL.Kardex_Producto_Recalculo(p, a, Today, Today))
        Assert.Equal(20D, CDec(Kardex_BL.Listar_Todos_Detalles(salida, a).Rows(0)("costo_movimiento")))
        ' Annulling the exit puts its 4 units back. Both the kardex stock and almacen_saldo return
        ' to 10.
        Assert.True(Kardex_BL.Anula(salida, 0, "008", a, 0))
        Assert.Equal(10D, Kardex_BL.buscarStock(p, a))
        Assert.Equal(10D, Saldo(a, p))
    End Sub

    ''' <summary>Anular of an invoice in Reg. Doc. Ventas' list (with its kardex, as the list passes it) gives the goods of its exit back to the stock;
    ''' deleting it then (the list's action on an annulled document) moves nothing more.</summary>
    <Fact>
    Public Sub Anular_una_factura_devuelve_su_mercaderia_al_stock()
        Dim p As String = Nothing, a = Almacen(p)
        Parte(a, True, p, 10, Now.AddMinutes(-1))
        ' The exit of 4, on document 005, is built here and handed to Nuevo together with the
        ' invoice. Nuevo saves both and sets factura.IdKardex, which the later calls use.
        Dim salida As New Kardex_BE With {.IdAlmacen = a, .IdMovimiento = 2, .Codigo_Documento = "005", .Numero_Serie = 1, .Fecha = Now, .Codigo_Moneda = "01",
            .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = p, .Cantidad = 4}})}
        Dim factura As New Documento_Transaccion_BE With {.Codigo_Documento = "001", .Numero_Serie = 1, .Fecha_Documento = Today, .IdPersona = 3, .Codigo_Moneda = "01",
            .Tipo_Cambio = 3.75D, .Codigo_ForPag = "001", .Importe_Total = 40, .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE)({
            New Documento_Transaccion_BE.DetalleBE With {.Codigo_Producto = p, .Cantidad = 4, .Precio_Unitario = 10, .Importe_Total = 40}})}
        Dim id = Documento_Transaccion_BL.Nuevo(factura, Nothing, salida)
        ' The invoice's exit of 4 leaves 10 - 4 = 6 in the running balance.
        Assert.Equal(6D, Saldo(a, p))
        ' Anula is given the invoice's kardex id, so the exit is reversed along with the invoice.
        Assert.True(Documento_Transaccion_BL.Anula(id, 0, "", 0, 0, factura.IdKardex, 0, 0, "ANULACION DE LA OPERACION"))
        Assert.Equal(10D, Saldo(a, p))
        Assert.True(Documento_Transaccion_BL.Elimina(id, 0, factura.IdKardex))
        Assert.Equal(10D, Saldo(a, p))
    End Sub

    ''' <summary>The running balance (almacen_saldo) that the register and the quick sale read.</summary>
    Private Shared Function Saldo(IdAlmacen As Integer, Producto As String) As Decimal
        ' Parameters carry the warehouse and product, so neither value is placed in the SQL text.
        Using cn As New SqlClient.SqlConnection(General.Conexion()), cmd As New SqlClient.SqlCommand("SELECT saldo FROM almacen_saldo WHERE idalmacen = @a AND codigo_producto = @p", cn)
            cmd.Parameters.AddWithValue("@a", IdAlmacen)
            cmd.Parameters.AddWithValue("@p", Producto)
            cn.Open()
            ' With no matching row, ExecuteScalar returns Nothing and CDec turns it into 0.
            Return CDec(cmd.ExecuteScalar())
        End Using
    End Function

    <Fact>
    Public Sub Stock_por_criterios_y_a_una_fecha()
        Dim p As String = Nothing, a = Almacen(p)
        ' The entry is five days back and the exit of 3 is today. As of yesterday the stock is 10,
        ' today's balance is 7, and as of six days back there are no movements, so no row is
        ' returned.
        Parte(a, True, p, 10, Today.AddDays(-5))
        Parte(a, False, p, 3, Now)
        Dim alaFecha = ConsultasStock_BL.StockFecha(a, "", "", "", "", p, eTipoBusqueda.Codigo, Today.AddDays(-1), "N", "", False, False)
        Assert.Equal(10D, CDec(alaFecha.Rows(0)("stock_fecha")))
        ' Stock por criterios passes the ticked brands as a list: none ticked ({""}) filters nothing, a brand only its products.
        Dim hoy = ConsultasStock_BL.Listar_Saldos_Almacen(a, "", Nothing, Nothing, New String() {""}, p, eTipoBusqueda.Codigo, False, "N", False, False)
        ' A brand list that does not include this product's brand returns no rows.
        Assert.Empty(ConsultasStock_BL.Listar_Saldos_Almacen(a, "", Nothing, Nothing, New String() {"998", "999"}, p, eTipoBusqueda.Codigo, False, "N", False, False).Rows)
        Assert.Equal(p, hoy.Rows(0)("codigo_producto"))
        Assert.Equal(7D, CDec(hoy.Rows(0)("saldo")))
        Assert.Empty(ConsultasStock_BL.StockFecha(a, "", "", "", "", p, eTipoBusqueda.Codigo, Today.AddDays(-6), "N", "", False, False).Rows)
    End Sub

    <Fact>
    Public Sub Requerimiento_se_atiende_y_se_recepciona()
        Dim p As String = Nothing, a = Almacen(p)
        ' A stock of 10 lets the requirement of 4 be served in full.
        Parte(a, True, p, 10, Now.AddMinutes(-1))
        Dim BE As New Requerimiento_Kardex_BE With {.IdAlmacen = a, .Codigo_Documento = "RQ", .Area_Trabajo = "LOGISTICA", .Obs = "PRUEBA",
            .Detalles = New List(Of Requerimiento_Kardex_BE.DetalleBE)({New Requerimiento_Kardex_BE.DetalleBE With {.Codigo_Producto = p, .Cantidad = 4}})}
        Dim id = Requerimiento_Kardex_BL.Nuevo(BE)
        Assert.True(id > 0)
        ' MinValue is passed for both dates, and the filter on the new id picks the single row.
        Dim fila = Requerimiento_Kardex_BL.Listar_Todos_Cabecera(DateTime.MinValue, DateTime.MinValue, "a.idrequerimiento = " & id).Rows(0)
        ' A new requirement is in state 03. Its idauditoria is the audit id that Aprueba needs.
        Assert.Equal("03", fila("codigo_estado"))
        Assert.True(Requerimiento_Kardex_BL.Aprueba(id, fila("idauditoria"), "OK"))
        Dim req = Requerimiento_Kardex_BL.Obtener_Cabecera(id)
        Assert.Equal("S", req.Flag_Aprobado)
        req.Detalles(0).Cantidad_Atendida = 4   ' what the parte serves, as its screen works it out (Grabar_Requerimiento)
        ' The exit of 4 is given the requirement, so its served quantity is recorded. Stock drops
        ' from 10 to 6, which the detail's stock column then shows.
        Parte(a, False, p, 4, Now, 0, req)
        Dim det = Requerimiento_Kardex_BL.Listar_Todos_Detalles(id).Rows(0)
        Assert.Equal(4D, CDec(det("cantidad_atendida")))
        Assert.Equal(6D, CDec(det("stock")))
        ' Reception uses the audit id read after approval. It sets Flag_Recepcionado and puts the
        ' requirement in state 15.
        Assert.True(Requerimiento_Kardex_BL.Recepciona(id, req.IdAuditoria, "RECIBIDO"))
        req = Requerimiento_Kardex_BL.Obtener_Cabecera(id)
        Assert.Equal("S", req.Flag_Recepcionado)
        Assert.Equal("15", req.Codigo_Estado)
    End Sub

    <Fact>
    Public Sub Separacion_aparta_stock_y_anularla_lo_libera()
        Dim p As String = Nothing, a = Almacen(p)
        Parte(a, True, p, 10, Now.AddMinutes(-1))
        ' Filtering on idseparacion 0 gives a table with the detail's columns. The test adds one
        ' row to it, the way the screen fills the grid.
        Dim detalle = SeparacionStock_BL.Buscar_Detalle("b.idseparacion = 0")
        Dim r = detalle.NewRow() : r("codigo_producto") = p : r("cantidad") = 4 : detalle.Rows.Add(r)
        Dim BE As New SeparacionStock_BE With {.IDSEPARACION_TIPO = 1, .GLOSA = "PRUEBA"}
        Assert.True(SeparacionStock_BL.Nuevo(BE, detalle))
        Assert.True(SeparacionStock_BL.BuscarEnSeparacion(p, Today))
        ' Separating 4 of the 10 units leaves 6 in the warehouse figure and 6 available in the
        ' kardex.
        Assert.Equal(6, SeparacionStock_BL.BuscarEnAlmacen(p))
        Assert.Equal(6D, Kardex_BL.buscarStockDisponible(p, a))
        Dim cab = SeparacionStock_BL.Buscar_Cabecera(BE, Today, Today).Select("IDSEPARACION = " & BE.IDSEPARACION)(0)
        ' Anular takes the audit id read from the header list. Afterwards the product is no longer
        ' separated and all 10 units count again.
        Assert.True(SeparacionStock_BL.Anular(BE.IDSEPARACION, cab("IDAUDITORIA")))
        Assert.False(SeparacionStock_BL.BuscarEnSeparacion(p, Today))
        Assert.Equal(10, SeparacionStock_BL.BuscarEnAlmacen(p))
    End Sub

    <Fact>
    Public Sub Toma_de_inventario_guarda_lo_contado_y_el_stock_del_sistema()
        Dim p As String = Nothing, a = Almacen(p)
        Parte(a, True, p, 10, Now.AddMinutes(-1))
        ' Codigo_Almacen is a string, so the warehouse id is passed through ToString here and in
        ' every read below.
        Dim BE As New TomaInventario_BE With {.Codigo_Almacen = a.ToString(), .Fecha = Today, .Glosa = "CONTEO",
            .Detalles = New List(Of TomaInventario_BE.DetalleBE)({New TomaInventario_BE.DetalleBE With {.Secuencia = 1, .Codigo_Producto = p, .Cantidad = 8}})}
        ' Nuevo fills BE.Codigo_Inventario, which is the key for the header and detail reads.
        Assert.True(TomaInventario_BL.Nuevo(BE))
        Assert.Equal("CONTEO", TomaInventario_BL.Obtener_Cabecera(BE.Codigo_Inventario, a.ToString()).Glosa)
        Dim linea = TomaInventario_BL.Listar_Todos_Detalles(BE.Codigo_Inventario, a.ToString()).Rows(0)
        Assert.Equal(8D, CDec(linea("cantidad")))
        Assert.Equal(10D, CDec(linea("cantidad_sistema")))
        ' cantidad_sistema is the stock when the count is saved (10), and diferencia is counted
        ' minus system: 8 - 10 = -2.
        Assert.Equal(-2D, CDec(linea("diferencia")))
    End Sub

    ''' <summary>A guide saved without a number (as Guías Corporativas saves a new one, which shows its series' next) takes its series' next number, not the warehouse's.</summary>
    <Fact>
    Public Sub Guia_sin_numero_toma_el_siguiente_de_su_serie()
        Dim p As String = Nothing, a = Almacen(p)
        Parte(a, True, p, 5, Now.AddMinutes(-1))
        ' The series' current number plus one is the lowest the guide may take. The check uses >=
        ' so that other guides saved on the same series meanwhile do not break it.
        Dim siguiente = CInt(SeriesDocumento_BL.buscaCorrelativoPorDocumentoPorSerie("005", 1, 0).Rows(0)("numero_actual")) + 1
        ' Numero_Documento is left at its default, so the number comes from series 1 of document
        ' 005.
        Dim id = Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = a, .IdMovimiento = 2, .Codigo_Documento = "005", .Numero_Serie = 1, .Fecha = Now, .Codigo_Moneda = "01",
            .Tipo_Persona = 1, .IdPersona = 15, .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = p, .Cantidad = 1}})}, Nothing, Nothing, Nothing, Nothing)
        Assert.True(Kardex_BL.Obtener_Cabecera(id).Numero_Documento >= siguiente)
    End Sub

    ''' <summary>A document saved with its person and no name of its own (as a sale's guide is) is read with the person's name, the recipient its print shows.</summary>
    <Fact>
    Public Sub Documento_sin_nombre_se_lee_con_el_de_su_persona()
        Dim p As String = Nothing, a = Almacen(p)
        Parte(a, True, p, 5, Now.AddMinutes(-1))
        ' Nombre is empty while Tipo_Persona 1 and IdPersona 15 are set, so the name comes from
        ' that person's record.
        Dim id = Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = a, .IdMovimiento = 2, .Codigo_Documento = "008", .Fecha = Now, .Codigo_Moneda = "01", .Tipo_Persona = 1, .IdPersona = 15,
            .Nombre = "", .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = p, .Cantidad = 1}})}, Nothing, Nothing, Nothing, Nothing)
        Assert.Equal("CLIENTE DEMO S.A.C.", Kardex_BL.Obtener_Cabecera(id).Nombre)
    End Sub

End Class
