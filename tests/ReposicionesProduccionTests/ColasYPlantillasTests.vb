''' <summary>Queue trays (torberio_queue.QUEUE_MQ) and saved grid layouts.</summary>
Public Class ColasYPlantillasTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so Entorno.Iniciar runs before every test's
    ''' database calls.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>A message as the 008 consumers store it (downloaded: idqueue 1; sent: idqueue 2), pending ('09').</summary>
    Private Shared Function Mensaje(ByVal IdQueue As String, ByVal Queue As String, ByVal IdOrder As String, Optional ByVal Tipo As String = "1") As Integer
        Using cn As New SqlClient.SqlConnection(General.Conexion())
            cn.Open()
            ' The message body is '{}' and IDECOMMERCE is 'T1'. The three-part name targets
            ' torberio_queue whatever the connection's default database. SCOPE_IDENTITY hands back
            ' the new row's identity, which the tests look up as secuencial.
            Dim cmd As New SqlClient.SqlCommand("INSERT INTO torberio_queue.dbo.QUEUE_MQ (queue, fecha, txt, idqueue, estado, IDECOMMERCE, IDORDER, tipo) VALUES (@q, GETDATE(), '{}', @i, '09', 'T1', @o, @t); SELECT SCOPE_IDENTITY()", cn)
            cmd.Parameters.AddWithValue("@t", Tipo) : cmd.Parameters.AddWithValue("@q", Queue) : cmd.Parameters.AddWithValue("@i", IdQueue) : cmd.Parameters.AddWithValue("@o", IdOrder)
            Return CInt(cmd.ExecuteScalar())
        End Using
    End Function

    ''' <summary>The store-sales tray (FrmBandejaVentasTiendas) gets the pending store sales only, not the guides, orders or entries that
    ''' their consumers also store as tipo '3'.</summary>
    <Fact>
    Public Sub Bandeja_de_ventas_de_tiendas_lista_solo_las_ventas()
        ' Ticks make the order id unique. The sale gets orden & "0", so the two messages carry
        ' different orders.
        Dim orden = CStr(Now.Ticks)
        Dim guia = Mensaje("1", "guias_slx", orden, "3")
        Dim venta = Mensaje("1", "venta_asincrona_slx", orden & "0", "3")
        ' Both messages are pending with tipo '3', and only the sale is expected in this list.
        Dim pendientes = BandejaColas_BL.Listar_Todos_NUEVO()
        Assert.Empty(pendientes.Select("secuencial = " & guia))
        Assert.Single(pendientes.Select("secuencial = " & venta))
        ' Actualizar with "42", "1" takes each message out of the pending listings, as the next
        ' test checks, so later runs don't see them.
        BandejaColas_BL.Actualizar(guia, "42", "1")
        BandejaColas_BL.Actualizar(venta, "42", "1")
    End Sub

    <Fact>
    Public Sub Bandeja_lista_procesa_y_reenvia()
        Dim orden = CStr(Now.Ticks)
        ' Two pending downloads whose queue names both contain "prueba". Only the online store's
        ' queue is expected among the active queue names.
        Dim sec = Mensaje("1", "eco_shopify.prueba.pedidos_down", orden)
        Mensaje("1", "pedidos_down_prueba", orden & "0")
        ' The online stores' order trays list only the stores' queues.
        Assert.Equal({"eco_shopify.prueba.pedidos_down"}, BandejaColas_BL.Listar_Nombres_Colas_Activas().Select("queue like '*prueba*'").Select(Function(r) CStr(r("queue"))))
        Dim filtro = "[QUEUE]='eco_shopify.prueba.pedidos_down' and IDECOMMERCE='T1' and IDORDER='" & orden & "' "
        ' Listar_Todos takes raw SQL pieces: a TOP clause, the value 1, a WHERE condition on alias
        ' a, and an ORDER BY.
        Dim TB = BandejaColas_BL.Listar_Todos(" top 10 ", 1, " a.estado='09' and a.idqueue=1 and [queue]='eco_shopify.prueba.pedidos_down' and [group] is null ", " secuencial asc")
        Assert.Single(TB.Select("secuencial = " & sec))
        ' Existe matches queue, store and order, yet finds nothing while the message is pending,
        ' and finds one row once Actualizar has run.
        Assert.Empty(BandejaColas_BL.Existe(filtro).Rows)
        BandejaColas_BL.Actualizar(sec, "42", "1")
        Assert.Single(BandejaColas_BL.Existe(filtro).Rows)
        ' Once processed, the message no longer comes back, even without the estado condition.
        Assert.Empty(BandejaColas_BL.Listar_Todos(" top 10 ", 1, " a.idqueue=1 and a.IDORDER='" & orden & "' ", " secuencial asc").Rows)

        ' A sent message (idqueue 2): listed for resending while pending, dropped once processed,
        ' then listed again after ReenviarSqlCompact for its order.
        Dim enviado = Mensaje("2", "guias_slx_prueba", orden)
        Assert.Single(RabbitMQ_BL.ListarReenvios("2", "09").Select("secuencial = " & enviado))
        BandejaColas_BL.Actualizar(enviado, "42", "1")
        Assert.Empty(RabbitMQ_BL.ListarReenvios("2", "09").Select("secuencial = " & enviado))
        Reposiciones_BL.ReenviarSqlCompact(orden)
        Assert.Single(RabbitMQ_BL.ListarReenvios("2", "09").Select("secuencial = " & enviado))
    End Sub

    <Fact>
    Public Sub Vista_de_grilla_se_guarda_y_vuelve()
        Dim BL As New PlantillaERP_BL
        ' The ticks inside the XML make the layout unique, so the text read back from the file can
        ' only be this layout's.
        Dim xml = "<XtraSerializer version=""1.0""><property name=""Columns"">" & Now.Ticks & "</property></XtraSerializer>"
        Dim BE As New PlantillaERP_BE With {.IDPlantilla = 0, .IDTipo = Definiciones.eTipoConsulta.ANALISIS_VENTAS, .Plantilla = "VISTA PRUEBA", .Archivo = xml}
        ' Agregar is expected to fill BE.IDPlantilla, which the lookups below filter on.
        Assert.True(BL.Agregar(BE))
        Dim TB = BL.Lista(Definiciones.eTipoConsulta.ANALISIS_VENTAS, True)
        Dim fila = TB.Select("idplantilla = " & BE.IDPlantilla)(0)
        Assert.Equal("VISTA PRUEBA", fila("plantilla"))
        ' ObtenerArchivo gives a file path whose full text must equal the saved XML.
        Assert.Equal(xml, IO.File.ReadAllText(BL.ObtenerArchivo(CInt(fila("idplantilla")))))

        ' Delete only marks the row. Grabar saves the table's changes, so the layout is gone from
        ' the next listing.
        fila.Delete()
        Assert.True(BL.Grabar(TB))
        Assert.Empty(BL.Lista(Definiciones.eTipoConsulta.ANALISIS_VENTAS, True).Select("idplantilla = " & BE.IDPlantilla))
    End Sub

End Class
