' Runs the store-sales tray and the web-order queue tray against the database. Each test stores
' messages through a queue consumer, runs the screen's processing pass, checks the resulting rows
' with Ejecutar and deletes its rows in a Finally. Procesar can store the same sale more than once
' and returns how many were registered, so a repeated message should still count 1.
' Entorno.Iniciar runs in the constructor, which xUnit calls again for each test.
Imports Mantenimientos.Win

''' <summary>The store-sales tray (402, FrmBandejaVentasTiendas) on sales that the venta_asincrona consumer stored.</summary>
Public Class PantallasColasTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>Stores the store's ticket boleta (document "03", series 1) as the consumer does, once per copy, and runs the tray's pass;
    ''' returns the sales registered with that number.</summary>
    Private Shared Function Procesar(numero As Integer, copias As Integer) As Integer
        ' The number goes into the JSON unquoted, so it is read as a number; the amounts add up,
        ' since 101.69 + 18.31 = 120.00.
        Dim venta = "{""Codigo_Documento"":""03"",""Numero_Serie"":1,""Numero_Documento"":" & numero & ",""Fecha_Documento"":""2001-09-10T10:00:00"",""Idpersona"":1," &
                    """Identidad"":""00000000"",""Nombre"":""CLIENTE TIENDA"",""idSucursal"":1,""Codigo_Moneda"":""01"",""Importe_SubTotal"":101.69,""Importe_IGV"":18.31," &
                    """Importe_Total"":120.00,""Codigo_Estado"":""12"",""Maquina_creacion"":""CAJA-9"",""Detalles"":[{""Secuencia"":1,""Codigo_Producto"":""P001"",""Cantidad"":1,""Precio_Unitario"":120.00,""Importe_Total"":120.00}]}"
        ' Each pass stores the identical message again, so copias = 2 stands for a sale delivered
        ' twice.
        For i = 1 To copias
            Call New RabbitMQ.DescargarColaVentas().Nuevo(venta, "venta_asincrona_slx", General.ConexionMQ(), "SERVIDOR")
        Next
        Using pantalla As New FrmBandejaVentasTiendas
            pantalla.ProcesarVentas()
        End Using
        ' A count, not an existence check, is returned so that a double registration shows up as
        ' 2.
        Return CInt(Ejecutar("SELECT COUNT(*) FROM cabecera_documento WHERE codigo_documento = '03' AND numero_serie = 1 AND numero_documento = @n", "@n", numero))
    End Function

    Private Shared Sub Borrar(numero As Integer)
        ' Details are deleted first, because their subquery finds the ids through the headers,
        ' which the second statement removes.
        Ejecutar("DELETE FROM detalle_documento WHERE idtransaccion IN (SELECT idtransaccion FROM cabecera_documento WHERE codigo_documento = '03' AND numero_serie = 1 AND numero_documento = @n); " &
                 "DELETE FROM cabecera_documento WHERE codigo_documento = '03' AND numero_serie = 1 AND numero_documento = @n", "@n", numero)
    End Sub

    <Fact>
    Public Sub VentaDeTiendaRepetidaNoSeRegistraDosVeces()
        ' Ticks modulo 100000000 gives at most 8 digits, which fits an Integer and the "00000000"
        ' format used below.
        Dim numero = CInt(Now.Ticks Mod 100000000)
        Try
            Assert.Equal(1, Procesar(numero, 2))
            ' The queue's IDORDER is "31" followed by the number, and estado is text, so MIN
            ' compares strings: no row for this order may sort below "26".
            Assert.Equal("26", Ejecutar("SELECT MIN(estado) FROM torberio_queue.dbo.QUEUE_MQ WHERE queue = 'venta_asincrona_slx' AND IDORDER = @o", "@o", "31" & numero))
        Finally
            Borrar(numero)
        End Try
    End Sub

    <Fact>
    Public Sub VentaDeTiendaGuardaSuImpuestoEmpresaYDocumento()
        Dim numero = CInt(Now.Ticks Mod 100000000)
        Try
            Procesar(numero, 1)
            ' For example, numero 1234 must read back as "18.31/1/B001-00001234".
            Assert.Equal("18.31/1/B001-" & numero.ToString("00000000"), Ejecutar("SELECT CAST(importe_impuesto AS varchar(20)) || '/' || CAST(idempresa AS varchar(10)) || '/' || documento " &
                                                                           "FROM cabecera_documento WHERE codigo_documento = '03' AND numero_serie = 1 AND numero_documento = @n", "@n", numero))
        Finally
            Borrar(numero)
        End Try
    End Sub

    <Fact>
    Public Sub BandejaPedidosECMuestraElAvisoDelPedidoQueNoCarga()
        Dim numero = CStr(Now.Ticks Mod 100000000)
        Call New RabbitMQ.DescargarColaMQPedidosEC().Nuevo("{""order_number"":" & numero & ",""line_items"":[]}", "eco_shopify.1.pedidos_down", General.ConexionMQ(), "SERVIDOR")
        Try
            Using pantalla As New BandejaColasPedidosEC
                pantalla.Show()
                Dim antes = Errores()
                pantalla.Hilo1() ' the timer's pass, on the tray's worker
                Dim limite = Now.AddSeconds(20)
                Dim avisos As New List(Of System.Windows.Forms.Form)
                ' The warning window appears later on the UI thread, so messages are pumped for up
                ' to 20 seconds; the InvokeRequired filter keeps only forms owned by this thread.
                While avisos.Count = 0 AndAlso Now < limite
                    System.Windows.Forms.Application.DoEvents()
                    avisos = Errores().Except(antes).Where(Function(f) Not f.InvokeRequired).ToList()
                End While
                ' The order without lines is not loaded: the tray reports it in a window of the program's thread and leaves it in 09.
                Assert.NotEmpty(avisos)
                Assert.Equal("09", Ejecutar("SELECT estado FROM torberio_queue.dbo.QUEUE_MQ WHERE queue = 'eco_shopify.1.pedidos_down' AND IDORDER = @o", "@o", numero))
            End Using
        Finally
            ' The queue row is removed even when an assertion fails.
            Ejecutar("DELETE FROM torberio_queue.dbo.QUEUE_MQ WHERE queue = 'eco_shopify.1.pedidos_down' AND IDORDER = @o", "@o", numero)
        End Try
    End Sub

End Class
