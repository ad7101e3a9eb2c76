' A Windows form that starts RabbitMQ queue consumers when the Estado_Ejecucion_Colas app setting
' is on, then shows up to 500 queue records in state '09' in a grid that refreshes every 30
' seconds. Load runs Inicio, which opens the consumers at most once per process, guarded by the
' shared General.Conexion_RabbitMQ flag. Inicio then fills TB through Actualizar, binds the grid
' and starts Timer1. Each tick goes through Hilo1 to BackgroundWorker1: DoWork reloads TB off the
' UI thread, and RunWorkerCompleted rebinds the grid. Closing the form or pressing an exit button
' runs Salir, which stops the timer and reports the queues as not running.
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports System.Threading 'importante declararlo aqui
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports TelviZo.BusinessEntities
Imports System.ComponentModel
Imports System.Configuration

Public Class BandejaDescargaColas
    ''' <summary>
    ''' Holds the latest queue records. Actualizar replaces it, possibly on the worker thread, and
    ''' only Inicio and ActualizarFin bind it to GridControl1 on the UI thread.
    ''' </summary>
    Dim TB As DataTable
    Dim TBLog As DataTable
    Dim TBRabbitReenvio As DataTable

    Dim BL As New BandejaColas_BL
    Dim h1 As New Thread(AddressOf Hilo1)

    ''' <summary>
    ''' Each field is a separate consumer object, so ColasGenerales can check EstadoConexion on each
    ''' one and reopen only the consumers that dropped.
    ''' </summary>
    Dim MQPedidos = New RabbitMQ.DescargarColaMQPedidos()
    Dim MQGuias = New RabbitMQ.DescargarColaMQGuias()
    Dim MQParteEntrada = New RabbitMQ.DescargarColaMQParteEntrada()
    Dim MQVentas = New RabbitMQ.DescargarColaVentas()
    Dim MQVentas1 = New RabbitMQ.DescargarColaVentasExchange()

    ''' <summary>
    ''' These are seven instances of one consumer class, each meant for the fixed queue name of one
    ''' store number.
    ''' </summary>
    Dim MQPedidosEC_1Prod = New RabbitMQ.DescargarColaMQPedidosEC()
    Dim MQPedidosEC_9Prod = New RabbitMQ.DescargarColaMQPedidosEC()
    Dim MQPedidosEC_12Prod = New RabbitMQ.DescargarColaMQPedidosEC()
    Dim MQPedidosEC_14Prod = New RabbitMQ.DescargarColaMQPedidosEC()
    Dim MQPedidosEC_8Prod = New RabbitMQ.DescargarColaMQPedidosEC()
    Dim MQPedidosEC_16Prod = New RabbitMQ.DescargarColaMQPedidosEC()
    Dim MQPedidosLINIO_12Prod = New RabbitMQ.DescargarColaMQPedidosEC()

    Dim MQValidar1 = New RabbitMQ.DescargarColaValidarServer()
    Dim MQValidar8 = New RabbitMQ.DescargarColaValidarServer()
    Dim MQValidar9 = New RabbitMQ.DescargarColaValidarServer()
    Dim MQValidar12 = New RabbitMQ.DescargarColaValidarServer()
    Dim MQValidar16 = New RabbitMQ.DescargarColaValidarServer()

    Dim MensajeWhatsApp As String = ""
    Dim BolEnvio As Boolean = False


    ''' <summary>
    ''' Closing the form by any path runs Salir. The exit buttons call Salir and then Close, which
    ''' raises this handler again, so Salir runs twice on those paths.
    ''' </summary>
    Private Sub BandejaColasPedidos_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If (BolEnvio = False) Then
            BolEnvio = True
        End If
        Salir()


    End Sub

    Private Sub Con_ListaVentas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()

    End Sub


    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
        Me.Close()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Actualizar()
    End Sub

    ''' <summary>
    ''' Stopping and disposing Timer1 keeps new refreshes from starting. The execution state is set
    ''' to "N" only when the setting enables queue execution, matching the condition under which
    ''' Inicio opened the consumers.
    ''' </summary>
    Public Sub Salir()
        Timer1.Stop()
        Timer1.Dispose()
        If (ConfigurationManager.AppSettings("Estado_Ejecucion_Colas") = True) Then
            RabbitMQ_BL.CambiarEjecucionColas("N")
        End If


    End Sub
    ''' <summary>
    ''' Reconnect pass over the consumers. Each block calls downQueue only when EstadoConexion is
    ''' False. If reading the state throws, the catch calls downQueue anyway. An exception raised
    ''' inside a catch is not handled here, so it leaves the method and skips every later queue.
    ''' </summary>
    Public Sub ColasGenerales()
        Try
            If (MQPedidos.EstadoConexion = False) Then
                MQPedidos.downQueue("pedidos_down" & General.PrefijoColas, General.ConexionMQ, Definiciones.Maquina, False)
            End If
        Catch ex As Exception
            MQPedidos.downQueue("pedidos_down" & General.PrefijoColas, General.ConexionMQ, Definiciones.Maquina, False)
        End Try

        Try
            If (MQGuias.EstadoConexion = False) Then
                MQGuias.downQueue("guias_slx" & General.PrefijoColas, General.ConexionMQ, Definiciones.Maquina, False)
            End If
        Catch ex As Exception
            MQGuias.downQueue("guias_slx" & General.PrefijoColas, General.ConexionMQ, Definiciones.Maquina, False)
        End Try

        Try
            If (MQParteEntrada.EstadoConexion = False) Then
                MQParteEntrada.downQueue("parte_entrada_slx" & General.PrefijoColas, General.ConexionMQ, Definiciones.Maquina, False)
            End If
        Catch ex As Exception
            MQParteEntrada.downQueue("parte_entrada_slx" & General.PrefijoColas, General.ConexionMQ, Definiciones.Maquina, False)
        End Try

        ' Only store brands are listed. MQVentas1 subscribes once per brand, passing the brand
        ' code apart from the queue name. For example, two brand rows give two downQueue calls,
        ' and an empty table gives none.
        Dim d As DataTable = Marca_BL.Listar_Todos(" FLAG_MARCA_TIENDA = 'S' ")
        Try
            If (MQVentas1.EstadoConexion = False) Then
                For Each x As DataRow In d.Rows
                    MQVentas1.downQueue("venta_asincrona_slx" & General.PrefijoColas, General.ConexionMQ, Definiciones.Maquina, x("codigo_marca"), False)
                Next
            End If

        Catch ex As Exception
            For Each x As DataRow In d.Rows
                MQVentas1.downQueue("venta_asincrona_slx" & General.PrefijoColas, General.ConexionMQ, Definiciones.Maquina, x("codigo_marca"), False)
            Next
        End Try

        ' MQVentas uses the same base queue name as MQVentas1 but takes no brand code.
        Try
            If (MQVentas.EstadoConexion = False) Then
                MQVentas.downQueue("venta_asincrona_slx" & General.PrefijoColas, General.ConexionMQ, Definiciones.Maquina, False)
            End If
        Catch ex As Exception
            MQVentas.downQueue("venta_asincrona_slx" & General.PrefijoColas, General.ConexionMQ, Definiciones.Maquina, False)
        End Try

        ' The store queue names are literal and, unlike the queues above, carry no PrefijoColas
        ' suffix.
        Try
            If (MQPedidosEC_16Prod.EstadoConexion = False) Then
                MQPedidosEC_16Prod.downQueue("eco_shopify.16.pedidos_down", General.ConexionMQ, Definiciones.Maquina, False)
            End If
        Catch ex As Exception
            MQPedidosEC_16Prod.downQueue("eco_shopify.16.pedidos_down", General.ConexionMQ, Definiciones.Maquina, False)
        End Try

        Try
            If (MQPedidosEC_1Prod.EstadoConexion = False) Then
                MQPedidosEC_1Prod.downQueue("eco_shopify.1.pedidos_down", General.ConexionMQ, Definiciones.Maquina, False)
            End If
        Catch ex As Exception
            MQPedidosEC_1Prod.downQueue("eco_shopify.1.pedidos_down", General.ConexionMQ, Definiciones.Maquina, False)
        End Try

        Try
            If (MQPedidosEC_9Prod.EstadoConexion = False) Then
                MQPedidosEC_9Prod.downQueue("eco_shopify.9.pedidos_down", General.ConexionMQ, Definiciones.Maquina, False)
            End If
        Catch ex As Exception
            MQPedidosEC_9Prod.downQueue("eco_shopify.9.pedidos_down", General.ConexionMQ, Definiciones.Maquina, False)
        End Try

        Try
            If (MQPedidosEC_12Prod.EstadoConexion = False) Then
                MQPedidosEC_12Prod.downQueue("eco_shopify.12.pedidos_down", General.ConexionMQ, Definiciones.Maquina, False)
            End If
        Catch ex As Exception
            MQPedidosEC_12Prod.downQueue("eco_shopify.12.pedidos_down", General.ConexionMQ, Definiciones.Maquina, False)
        End Try

        Try
            If (MQPedidosEC_14Prod.EstadoConexion = False) Then
                MQPedidosEC_14Prod.downQueue("eco_shopify.14.pedidos_down", General.ConexionMQ, Definiciones.Maquina, False)
            End If
        Catch ex As Exception
            MQPedidosEC_14Prod.downQueue("eco_shopify.14.pedidos_down", General.ConexionMQ, Definiciones.Maquina, False)
        End Try

        Try
            If (MQPedidosEC_8Prod.EstadoConexion = False) Then
                MQPedidosEC_8Prod.downQueue("eco_shopify.8.pedidos_down", General.ConexionMQ, Definiciones.Maquina, False)
            End If
        Catch ex As Exception
            MQPedidosEC_8Prod.downQueue("eco_shopify.8.pedidos_down", General.ConexionMQ, Definiciones.Maquina, False)
        End Try

        'Validador
        Dim MV As DataTable = Marca_BL.Listar_Todos(" FLAG_MARCA_TIENDA = 'S' ")
        ' The validator reloads the brand list into MV and subscribes once per brand. It passes
        ' PrefijoColas both in the queue name and as its own argument.
        Try
            If (MQValidar1.EstadoConexion = False) Then
                For Each x As DataRow In MV.Rows
                    MQValidar1.downQueue("valida_doc_vta_up_slx" & General.PrefijoColas, x("codigo_marca"), General.ConexionMQ, Definiciones.Maquina, General.PrefijoColas, False)
                Next
            End If
        Catch ex As Exception
            For Each x As DataRow In MV.Rows
                MQValidar1.downQueue("valida_doc_vta_up_slx" & General.PrefijoColas, x("codigo_marca"), General.ConexionMQ, Definiciones.Maquina, General.PrefijoColas, False)
            Next
        End Try

    End Sub

    ''' <summary>
    ''' Inicio opens a subset of the consumers: MQVentas, MQPedidosEC_14Prod and the validator are
    ''' opened only by ColasGenerales.
    ''' </summary>
    Public Sub Inicio()
        Try

            If (ConfigurationManager.AppSettings("Estado_Ejecucion_Colas") = True) Then
                If (TelviZo.BusinessEntities.General.Conexion_RabbitMQ = False) Then
                    MQPedidos.downQueue("pedidos_down" & General.PrefijoColas, General.ConexionMQ, Definiciones.Maquina, False)
                    MQGuias.downQueue("guias_slx" & General.PrefijoColas, General.ConexionMQ, Definiciones.Maquina, False)
                    MQParteEntrada.downQueue("parte_entrada_slx" & General.PrefijoColas, General.ConexionMQ, Definiciones.Maquina, False)
                    Dim d As DataTable = Marca_BL.Listar_Todos(" FLAG_MARCA_TIENDA = 'S' ")
                    For Each x As DataRow In d.Rows
                        MQVentas1.downQueue("venta_asincrona_slx" & General.PrefijoColas, General.ConexionMQ, Definiciones.Maquina, x("codigo_marca"), False)
                    Next
                    MQPedidosEC_16Prod.downQueue("eco_shopify.16.pedidos_down", General.ConexionMQ, Definiciones.Maquina, False)
                    MQPedidosEC_1Prod.downQueue("eco_shopify.1.pedidos_down", General.ConexionMQ, Definiciones.Maquina, False)
                    MQPedidosEC_9Prod.downQueue("eco_shopify.9.pedidos_down", General.ConexionMQ, Definiciones.Maquina, False)
                    MQPedidosEC_12Prod.downQueue("eco_shopify.12.pedidos_down", General.ConexionMQ, Definiciones.Maquina, False)
                    MQPedidosEC_8Prod.downQueue("eco_shopify.8.pedidos_down", General.ConexionMQ, Definiciones.Maquina, False)
                    ' The flag is set only after every downQueue call above returns. If one
                    ' throws, the flag stays False and the alert is shown. A later Inicio then
                    ' calls downQueue again on all of them, including the ones already opened.
                    TelviZo.BusinessEntities.General.Conexion_RabbitMQ = True
                End If

            Else
                MensajeWhatsApp = "Torberio Online : Bandeja Descarga Colas Inactiva"

            End If

            ' Here Actualizar runs on the UI thread, so EnHiloUI runs its actions directly.
            Actualizar()

            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
            ' 30000 ms is 30 seconds between refresh attempts. If anything above throws, the catch
            ' is reached before Start, so the grid never refreshes automatically.
            Timer1.Interval = 30000
            Timer1.Start()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Called from Inicio on the UI thread and from DoWork on a worker thread. Every control update
    ''' therefore goes through EnHiloUI. TB is only assigned here, and binding it is left to the
    ''' caller.
    ''' </summary>
    Public Sub Actualizar()
        Try

            If (ConfigurationManager.AppSettings("Estado_Ejecucion_Colas") = True) Then
                EnHiloUI(Sub() EstadoBandeja.Caption = "Bandeja Estado : ON LINE")
            Else
                EnHiloUI(Sub() EstadoBandeja.Caption = "Bandeja Estado: OFF LINE")
            End If
            ' The "top 500" limit with order secuencial desc and then [group] desc keeps the 500
            ' records with the highest sequence numbers whose estado is '09'.
            TB = BandejaColas_BL.Listar_Todos("top 500", 0, " a.estado='09'", " secuencial desc, [group] desc ")
            Utilitarios.LiberarMemoria.Liberar()
        Catch ex As Exception
            ' Errors are shown and swallowed, not rethrown. RunWorkerCompleted still runs
            ' ActualizarFin, which rebinds whatever TB holds, possibly the previous table.
            EnHiloUI(Sub() AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema))
        End Try

    End Sub

    ''' <summary>
    ''' Invoke is synchronous, so a worker-thread caller waits until the UI thread has run the
    ''' action.
    ''' </summary>
    Private Sub EnHiloUI(accion As Action)
        If Me.InvokeRequired Then
            Me.Invoke(accion)
        Else
            accion()
        End If
    End Sub

    ''' <summary>
    ''' Every 30 seconds a refresh is attempted through Hilo1.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Hilo1()
    End Sub

    Public Sub Hilo1()

        ' If the previous refresh is still running, this tick is skipped. Calling RunWorkerAsync
        ' on a busy BackgroundWorker throws InvalidOperationException.
        If BackgroundWorker1.IsBusy Then
            Exit Sub
        End If
        ' The busy indicator is shown before the work starts and hidden again in ActualizarFin.
        BarEditItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync() 'llamar hilo secundario


    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread, which is why Actualizar marshals its control updates.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar()

    End Sub

    ''' <summary>
    ''' Because the worker was started from the UI thread, this handler runs back on the UI thread,
    ''' where touching the grid is allowed.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ActualizarFin()
    End Sub
    Public Sub ActualizarFin()

        BarEditItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' Assigning the newly loaded TB replaces the grid contents. BestFitColumns then resizes
        ' the columns to fit the new data.
        GridControl1.DataSource = TB
        GridView2.BestFitColumns()
    End Sub


End Class
