' Polls active message queues every 30 seconds and loads each pending e-commerce order into the
' system, marking each row it handles. Load runs one pass right away, then Timer1 calls Hilo1,
' which starts BackgroundWorker1 only when it is idle. The worker runs Actualizar off the UI
' thread, and its completion hides the busy indicator. Actualizar and Salir both read the
' Estado_Ejecucion_Colas setting, which turns processing on and off.
Imports TelviZo.BusinessLogic

Public Class BandejaColasPedidosEC
    ''' <summary>
    ''' TB is reused: it first holds each queue's pending rows, then is overwritten by the
    ''' shopify/vtex listing at the end of every pass.
    ''' </summary>
    Dim TB, TBLog, TBRabbitReenvio As DataTable
    Dim TbListaColasActivas As DataTable
    Dim BL As New BandejaColas_BL
    Dim h1 As New Threading.Thread(AddressOf Hilo1)


    Dim MensajeWhatsApp As String = ""
    Dim BolEnvio As Boolean = False

    Private Sub BandejaColasPedidos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not BolEnvio Then
            BolEnvio = True
        End If
    End Sub
    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Actualizar()
    End Sub

    Sub Valida_Usuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' The timer is stopped before closing so that no later tick can start another background pass.
    ''' </summary>
    Sub Salir()
        Timer1.Stop()
        Timer1.Dispose()

        If System.Configuration.ConfigurationManager.AppSettings("Estado_Ejecucion_Colas") Then
            RabbitMQ_BL.CambiarEjecucionColas("N")
        End If

        Me.Close()
    End Sub




    ''' <summary>
    ''' The first pass runs on the UI thread during Load, so the form waits until it ends. After
    ''' that, a 30000 ms interval repeats the work every 30 seconds.
    ''' </summary>
    Sub Inicio()
        Try
            Actualizar()
            Timer1.Interval = 30000
            Timer1.Start()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Doubles single quotes so a value stays inside its SQL literal, e.g. O'Brien becomes
    ''' O''Brien. Every value spliced into a filter below goes through it.
    ''' </summary>
    Private Function TextoSql(ByVal valor As Object) As String
        Return Convert.ToString(valor).Replace("'", "''")
    End Function

    Sub Actualizar()
        Try
            ' The setting is read as text and converted to Boolean by the If, so it is expected to
            ' hold True or False.
            Dim estEjecColas = System.Configuration.ConfigurationManager.AppSettings("Estado_Ejecucion_Colas")
            If estEjecColas Then
                ' Invoke is needed because Actualizar also runs on the worker thread, and controls
                ' may only be touched from the UI thread.
                Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() EstadoBandeja.Caption = "Bandeja Estado : ON LINE"))
                'Listado de colas que se van a procesar.
                TbListaColasActivas = BandejaColas_BL.Listar_Nombres_Colas_Activas()
                For Each di As DataRow In TbListaColasActivas.Rows
                    Try
                        ' Takes at most 10 rows per queue, with the lowest secuencial first. Rows
                        ' must have estado 09, idqueue 1 and no group, and vtex queues are left
                        ' out.
                        TB = BandejaColas_BL.Listar_Todos(" top 10 ", 1, " a.estado='09' and a.idqueue=1 and [queue]='" & TextoSql(di("queue")) & "' and [group] is null and [queue] not like '%vtex%' ", " secuencial asc")
                        For Each dr As DataRow In TB.Rows
                            If dr("queue") = di("queue") Then
                                ' A matching QUEUE, IDECOMMERCE and IDORDER means the order is
                                ' already present. It is then marked with 26/2 instead of being
                                ' loaded a second time.
                                If BandejaColas_BL.Existe("[QUEUE]='" & TextoSql(dr("queue")) & "' and IDECOMMERCE='" & TextoSql(dr("IDECOMMERCE")) & "' and IDORDER='" & TextoSql(dr("IDORDER")) & "' and [queue]='" & TextoSql(di("queue")) & "' ").Rows.Count > 0 Then
                                    'para no pasar datos que han sido enviados a Tablet
                                    BandejaColas_BL.Actualizar(dr.Item("secuencial"), "26", "2")
                                Else
                                    Try
                                        Dim cargar As New RabbitMQ.CargarDataSoluFlexMQ
                                        cargar.CargarDataPedidosEC(dr("txt"))
                                        ' The row is marked 42/1 only after CargarDataPedidosEC
                                        ' returns. If loading throws, the row is left unmarked.
                                        BandejaColas_BL.Actualizar(dr.Item("secuencial"), "42", "1")
                                        'Liberamos los objetos
                                        Utilitarios.LiberarMemoria.Liberar()
                                    Catch ex As Exception
                                        ' A failing row only raises an alert, and the loop goes on
                                        ' to the next row of the same queue.
                                        Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() AlertControl1.Show(Me, "Error", "Revisar Cola = " & di("queue") & " : " & dr("secuencial"), ex.Message, My.Resources.problema)))
                                    End Try
                                End If
                            End If
                        Next
                        'Liberamos los objetos
                        Utilitarios.LiberarMemoria.Liberar()
                    Catch ex As Exception
                        ' Catches errors in listing or scanning one queue, so the other active
                        ' queues are still processed.
                        Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() AlertControl1.Show(Me, "Error", "Revisar Cola = " & di("queue") & TelviZo.BusinessEntities.General.PrefijoColas, ex.Message, My.Resources.problema)))
                    End Try
                Next
            Else
                Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() EstadoBandeja.Caption = "Bandeja Estado: OFF LINE"))
            End If

            ' Runs whether or not processing is on, with the newest secuencial first.
            TB = BandejaColas_BL.Listar_Todos("top 10", 0, " [queue] like '%eco_shopify%' or [queue] like '%eco_vtex%'", " secuencial desc, [group] desc ")
            'Liberamos los objetos
            Utilitarios.LiberarMemoria.Liberar()
        Catch ex As Exception
            Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)))
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Hilo1()

    End Sub

    ''' <summary>
    ''' If a pass is still running, the tick is dropped rather than queued, so passes never overlap.
    ''' </summary>
    Sub Hilo1()

        If BackgroundWorker1.IsBusy Then
            Return
        End If

        BarEditItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ActualizarFin()
    End Sub

    ''' <summary>
    ''' Runs on the UI thread through RunWorkerCompleted, so the indicator can be hidden directly.
    ''' </summary>
    Sub ActualizarFin()
        BarEditItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    End Sub
End Class
