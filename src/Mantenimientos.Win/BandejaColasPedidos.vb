' Polls the queue tables every 30 seconds while the form is open and shows their latest rows in a
' grid. Each timer tick starts a BackgroundWorker that runs Actualizar off the UI thread; a tick
' is skipped if the previous run is still busy, and when the worker completes, the newly loaded TB
' is bound to the grid. When the Estado_Ejecucion_Colas setting is on, Actualizar pairs guia and
' parte_entrada records, pushes kardex log and reposicion data to the cruce_saldos_up queue, and
' resends pending records. Each stage has its own Try, so one failing stage does not stop the
' others. Alerts and the status caption reach the UI through helpers that marshal with Invoke, and
' closing the form sends a one-time notification.
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraEditors
Imports System.Net.Mail
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Security
Imports System.Collections.Generic
Imports TelviZo.BusinessLogic.RabbitMQ_BL
Imports Utilitarios
Imports System.ComponentModel
Imports System.Threading
Imports RabbitMQ
Imports System.Threading.Thread

Public Class BandejaColasPedidos

    ''' <summary>
    ''' Actualizar first fills TB with the state '09' guia and parte_entrada rows it works on, then
    ''' replaces it with the display list; Inicio and ActualizarFin bind whatever TB holds last to
    ''' GridControl1.
    ''' </summary>
    Private TB As DataTable
    ''' <summary>
    ''' Reused within one run, first for the kardex log headers and then for the reposiciones list.
    ''' </summary>
    Private TBLog As DataTable
    Private TBRabbitReenvio As DataTable
    Dim BL As BandejaColas_BL = New BandejaColas_BL()
    Private h1 As Thread = New Thread(AddressOf Me.Hilo1)

    Dim MensajeWhatsApp As String = ""
    ''' <summary>
    ''' Set once the closing notification has been sent, so a later FormClosing on the same form
    ''' instance sends nothing more.
    ''' </summary>
    Dim BolEnvio As Boolean = False

    Private Sub BandejaColasPedidos_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Envio de Whatsapp
        If BolEnvio = False Then
            BolEnvio = True
            MensajeWhatsApp = "Soluflex Online : Bandeja Colas Pedidos Cerrada"
            ' Spaces are passed as '+', the form-encoding for a space, so Enviar receives the text
            ' already in that form.
            Notificaciones.Notificaciones.Enviar(MensajeWhatsApp.Replace(" ", "+"))
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Actualizar()
    End Sub

    Sub Valida_Usuario()
        Try
        Catch Ex As Exception
            Me.AlertControl1.Show(Me, CStr("Error"), CStr("Comuniquese con el Departamento de Soporte Tecnico del Sistema"), CStr(Ex.Message), CType(My.Resources.problema, System.Drawing.Image))
        End Try
    End Sub

    ''' <summary>
    ''' The timer is stopped and disposed first, so no tick can start another run while the form
    ''' closes. Close then raises FormClosing, which sends the notification.
    ''' </summary>
    Sub Salir()
        Timer1.Stop()
        Timer1.Dispose()
        ' VB converts the AppSettings string to Boolean implicitly, so the setting has to hold a
        ' value such as "True" or "False".
        If ConfigurationManager.AppSettings("Estado_Ejecucion_Colas") Then
            TelviZo.BusinessLogic.RabbitMQ_BL.CambiarEjecucionColas("N")
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs one Actualizar synchronously on the UI thread at load and binds its result. After that,
    ''' the 30 000 ms (30 s) timer drives every later run in the background.
    ''' </summary>
    Sub Inicio()
        Try
            Me.Actualizar()
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
            Timer1.Interval = 30000
            Timer1.Start()
        Catch Ex As Exception
            Me.AlertControl1.Show(Me, CStr("Error"), CStr("Comuniquese con el Departamento de Soporte Tecnico del Sistema"), CStr(Ex.Message), CType(My.Resources.problema, System.Drawing.Image))
        End Try
    End Sub

    ''' <summary>
    ''' When called from DoWork this runs on the worker thread, so it reaches the UI only through
    ''' MostrarEstado and MostrarAlerta.
    ''' </summary>
    Sub Actualizar()
        Try
            If ConfigurationManager.AppSettings("Estado_Ejecucion_Colas") Then

                MostrarEstado("Bandeja Estado : ON LINE")

                '  PEDIDOS 	
                ' LIBERA 
                Try
                    LiberarMemoria.Liberar()
                Catch ex As Exception
                    MostrarAlerta(CStr("Error"), CStr("Revisar Cola = pedidos_down" + General.PrefijoColas), CStr(ex.Message), CType(My.Resources.problema, System.Drawing.Image))
                End Try

                ' GUIAS
                Try
                    ' Loads state '09' rows of idqueue 1 with a non-null group from both queues.
                    ' They are ordered by idorder, secuencial and group, so guias are handled
                    ' oldest first within each order.
                    TB = BL.Listar_Todos("", 1, "a.estado='09' and a.idqueue=1 and [group] is not null and a.queue In('guias_slx" + General.PrefijoColas + "','parte_entrada_slx" + General.PrefijoColas + "') ", " idorder asc, secuencial asc, [group] asc ")

                    Dim i As Integer = 0

                    Dim filas As DataRow() = Nothing
                    ' Only guia rows drive the outer loop; matching parte_entrada rows are looked
                    ' up for each guia below.
                    filas = TB.Select("queue='guias_slx" + General.PrefijoColas + "'")

                    ' If a state-42 record with the same IDHASH already exists in idqueue 1, the
                    ' guia was processed before and is set to '26' instead of being loaded again.
                    ' Quotes in IDHASH are doubled so the value stays a single SQL string literal.
                    For Each dr As DataRow In filas
                        ' Existe en memoria el registro
                        If BandejaColas_BL.ExisteMQ(" idqueue=1 AND ESTADO='42' and IDHASH='" & dr("IDHASH").ToString().Replace("'", "''") & "'").Rows.Count > 0 Then
                            BandejaColas_BL.Actualizar(dr.Item("secuencial"), "26", "2")
                        Else
                            ' GUIAS y PEDIDOS
                            ' Obtener registro de parte_entrada_slx del estado '09' ( como los datatables son referencia buscar la fila que se actualizo y poner mismo estado 
                            Dim filasp As DataRow() = Nothing
                            ' This Select is re-run for every guia, and rows set to '26' or '42'
                            ' in TB below drop out of it, so a parte_entrada row is paired with at
                            ' most one guia per run.
                            filasp = TB.Select("queue='parte_entrada_slx" + General.PrefijoColas + "' and estado='09' ")
                            For Each drp As DataRow In filasp
                                i = i + 1
                                ' Same duplicate check for the parte_entrada row: it is set to
                                ' '26' both in the database and in TB.
                                If BandejaColas_BL.ExisteMQ(" idqueue=1 AND ESTADO='42' and IDHASH='" & drp("IDHASH").ToString().Replace("'", "''") & "'").Rows.Count > 0 Then
                                    BandejaColas_BL.Actualizar(drp.Item("secuencial"), "26", "2")
                                    drp("estado") = "26"
                                Else

                                    ' Pairing needs equal IDORDER and group. For example, a guia
                                    ' (IDORDER 100, group 1) facing parte_entrada rows (100,1) and
                                    ' (100,2) loads only with the first; the second waits for a
                                    ' guia of group 2.
                                    If dr("IDORDER") = drp("IDORDER") And dr("group") = drp("group") Then
                                        Try
                                            Dim cr As New RabbitMQ.CargarDataSoluFlexMQ()
                                            ' Both records are set to '42' only after
                                            ' CargarDataGuias returns. On an exception both stay
                                            ' '09' and are picked up again on the next tick.
                                            cr.CargarDataGuias(dr("txt"), drp("txt"))
                                            BandejaColas_BL.Actualizar(dr.Item("secuencial"), "42", "1")
                                            BandejaColas_BL.Actualizar(drp.Item("secuencial"), "42", "1")
                                            ' Updating the local row keeps later guias in this run
                                            ' from pairing with it again.
                                            drp("estado") = "42"
                                        Catch ex As Exception
                                            MostrarAlerta(CStr("Error"), CStr("Revisar Cola = guias_slx" + General.PrefijoColas + " : " & dr.Item("secuencial") & " y parte_entrada_slx" & General.PrefijoColas & " : " & drp.Item("secuencial")), CStr(ex.Message), CType(My.Resources.problema, System.Drawing.Image))
                                        End Try
                                    End If
                                End If
                            Next

                        End If
                    Next
                Catch ex As Exception
                    MostrarAlerta(CStr("Error"), CStr("Revisar Cola = guias_slx" + General.PrefijoColas + " y parte_entrada_slx" + General.PrefijoColas), CStr(ex.Message), CType(My.Resources.problema, System.Drawing.Image))
                End Try
                Try
                    'Trae Cabeceras Que no este eliminados	
                    TBLog = Kardex_BL.TraerLogTxtCabecera()

                    For Each dr As DataRow In TBLog.Rows

                        ' Llenar Listamq con el objeto MQLog	
                        Try
                            ' sendQueue sends the shared General.ListaDetMQLog list for this
                            ' header. The header is marked through ActualizarLogTxtCabecera only
                            ' after the send returns, so a failed send leaves it to be retried on
                            ' the next run.
                            Kardex_BL.EnviarColasRabbitLog(dr("idkardex"))
                            Dim colas As RabbitMQ.EnviarColaMQ = New RabbitMQ.EnviarColaMQ()
                            colas.sendQueue("cruce_saldos_up" + General.PrefijoColas, General.ListaDetMQLog, "", General.ConexionMQ(), General.ConexionMQSQLCompact(), Definiciones.Maquina())

                            ' Si se Enviaron 	elimina la Cabecera Actualizar a Eliminado	
                            Kardex_BL.ActualizarLogTxtCabecera(dr("idtxt"))
                        Catch ex As Exception
                            MostrarAlerta(CStr("Error"), CStr("Revisar Cola = cruce_saldos_up" + General.PrefijoColas), CStr(ex.Message), CType(My.Resources.problema, System.Drawing.Image))
                        End Try
                    Next
                Catch ex As Exception
                    MostrarAlerta(CStr("Error"), CStr("Revisar Cola = cruce_saldos_up" + General.PrefijoColas), CStr(ex.Message), CType(My.Resources.problema, System.Drawing.Image))
                End Try

                Try
                    ' DATOS PARA ENVIAR COLAS DE REPOSICIONES
                    'Trae Cabeceras Que no este eliminados	
                    TBLog = Kardex_BL.ListarReposicionesParaEnviarColas()

                    For Each dr As DataRow In TBLog.Rows
                        ' Llenar Listamq con el objeto MQLog	
                        Try
                            ' The shared list is emptied before each reposicion, so one
                            ' reposicion's details are not sent again with the next.
                            General.ListaDetMQ.Clear()
                            ' IDREPOSICION and TIPO select the data for this reposicion. As with
                            ' the log headers, ActualizarReposicionesParaEnviarColas runs only
                            ' after a successful send.
                            Kardex_BL.EnviarColasRabbitTransferencias(dr("IDREPOSICION"), dr("TIPO"))
                            Dim colas As RabbitMQ.EnviarColaMQ = New RabbitMQ.EnviarColaMQ()
                            colas.sendQueue("cruce_saldos_up" + General.PrefijoColas, General.ListaDetMQ, "", General.ConexionMQ(), General.ConexionMQSQLCompact(), Definiciones.Maquina())

                            ' Si se Enviaron 	elimina la Cabecera Actualizar a Eliminado	
                            Kardex_BL.ActualizarReposicionesParaEnviarColas(dr("IDREPOSICION"))
                        Catch ex As Exception
                            MostrarAlerta(CStr("Error"), CStr("Revisar Cola = cruce_saldos_up" + General.PrefijoColas), CStr(ex.Message), CType(My.Resources.problema, System.Drawing.Image))
                        End Try
                    Next

                    LiberarMemoria.Liberar()

                Catch ex As Exception
                    MostrarAlerta(CStr("Error"), CStr("Revisar Cola = cruce_saldos_up" + General.PrefijoColas), CStr(ex.Message), CType(My.Resources.problema, System.Drawing.Image))
                End Try

                '
                ' Traer TXT que no estan en 42
                '
                Try
                    ' Each row's txt is resent to the queue named in that row. The row becomes
                    ' '42' only after sendQueueReenvio returns, so a failed resend stays listed
                    ' for the next run.
                    TBRabbitReenvio = RabbitMQ_BL.ListarReenvios("2", "09")
                    For Each dr As DataRow In TBRabbitReenvio.Rows
                        Try
                            Dim data As EnviarColaMQ = New EnviarColaMQ()
                            data.sendQueueReenvio(dr("queue"), dr("txt"), "", General.ConexionMQ(), General.ConexionMQSQLCompact(), Definiciones.Maquina())
                            BandejaColas_BL.Actualizar(dr("secuencial"), "42", "1")
                        Catch ex As Exception
                            MostrarAlerta(CStr("Error"), CStr("Revisar Reenvio de Colas " & dr("queue") & " : " & dr("secuencial")), CStr(ex.Message), CType(My.Resources.problema, System.Drawing.Image))
                        End Try
                    Next
                    ' Libera Memoria
                    LiberarMemoria.Liberar()
                Catch ex As Exception
                    MostrarAlerta(CStr("Error"), CStr("Revisar Reenvio de Colas" + General.PrefijoColas), CStr(ex.Message), CType(My.Resources.problema, System.Drawing.Image))
                End Try

            Else
                ' When offline, all queue stages are skipped, but the display list below is still
                ' reloaded.
                MostrarEstado("Bandeja Estado: OFF LINE")
            End If

            ' Display list: the newest 500 rows of the three queues in any state, highest
            ' secuencial first.
            TB = BL.Listar_Todos("top 500", 0, " [queue] In('parte_entrada_slx" + General.PrefijoColas + "','guias_slx" + General.PrefijoColas + "','pedidos_down" + General.PrefijoColas + "') ", " secuencial desc, [group] desc ")

            ' Libera Memoria
            LiberarMemoria.Liberar()
        Catch ex As Exception
            MostrarAlerta(CStr("Error"), CStr("Comuniquese con el Departamento de Soporte Tecnico del Sistema"), CStr(ex.Message), CType(My.Resources.problema, System.Drawing.Image))
        End Try

    End Sub

    ''' <summary>
    ''' Actualizar runs on the worker thread, so this re-invokes itself on the UI thread. Invoke
    ''' blocks the worker until the alert has been shown.
    ''' </summary>
    Private Sub MostrarAlerta(ByVal titulo As String, ByVal texto As String, ByVal detalle As String, ByVal imagen As System.Drawing.Image)
        If Me.InvokeRequired Then
            Me.Invoke(New Action(Of String, String, String, System.Drawing.Image)(AddressOf MostrarAlerta), titulo, texto, detalle, imagen)
        Else
            Me.AlertControl1.Show(Me, titulo, texto, detalle, imagen)
        End If
    End Sub

    ''' <summary>
    ''' Same marshalling pattern for the status caption.
    ''' </summary>
    Private Sub MostrarEstado(ByVal texto As String)
        If Me.InvokeRequired Then
            Me.Invoke(New Action(Of String)(AddressOf MostrarEstado), texto)
        Else
            Me.EstadoBandeja.Caption = texto
        End If
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Hilo1()

    End Sub

    ''' <summary>
    ''' Ticks that arrive while the worker is busy are dropped, not queued, so runs never overlap.
    ''' BarEditItem3 stays visible until ActualizarFin hides it.
    ''' </summary>
    Sub Hilo1()
        If BackgroundWorker1.IsBusy = True Then
        Else
            Me.BarEditItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub


    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar()
    End Sub

    ''' <summary>
    ''' The worker is started from the UI thread, so BackgroundWorker raises this event there and
    ''' ActualizarFin can touch the grid directly.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ActualizarFin()
    End Sub

    ''' <summary>
    ''' Hides the busy item and binds the TB left by the finished run, so the grid changes only
    ''' between runs.
    ''' </summary>
    Sub ActualizarFin()
        Me.BarEditItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        GridControl1.DataSource = TB
        GridView2.BestFitColumns()
    End Sub


End Class
