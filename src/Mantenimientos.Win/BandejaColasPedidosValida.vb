' Shows a live grid of up to 1000 records from the validation-upload and confirmation-download
' queues, refreshed on a timer. Each tick calls Hilo1, which starts BackgroundWorker1 only when it
' is idle. The worker runs Actualizar, which fills the shared TB field away from the UI thread,
' and ActualizarFin then binds TB to the grid on the UI thread. When Estado_Ejecucion_Colas is on,
' Actualizar marks queue execution as running with "S" and Salir marks it stopped with "N".
' CargarData is a separate path that parses a JSON order into Pedidos_BE and passes it to
' Pedidos_BL.nuevo.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios
Imports Newtonsoft.Json
Imports System.Configuration
Imports TelviZo.BusinessLogic.RabbitMQ_BL

Public Class BandejaColasPedidosValida
    ''' <summary>
    ''' TB is written by Actualizar, on the worker thread during ticks, and read on the UI thread by
    ''' Inicio and ActualizarFin, so the grid shows new rows only after it is rebound.
    ''' </summary>
    Dim TB, TBLog, TBRabbitReenvio, TBMarca As DataTable
    Dim BL As New BandejaColas_BL
    Dim h1 As New System.Threading.Thread(AddressOf Hilo1)

    Dim mINI As New cIniArray

    Private Sub BandejaColasPedidos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Salir()
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub


#Region "Eventos Necesarios"


    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub


    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Actualizar()
    End Sub


#End Region


#Region "Procedimientos"
    Sub Valida_Usuario()

        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' The timer is stopped first so that no further tick can start the worker while the form is
    ''' closing.
    ''' </summary>
    Sub Salir()
        Timer1.Stop()
        Timer1.Dispose()
        ' The setting's string is implicitly converted to Boolean here and in the other checks of
        ' this flag.
        If ConfigurationManager.AppSettings("Estado_Ejecucion_Colas") Then
            Call RabbitMQ_BL.CambiarEjecucionColas("N")
        End If
        Me.Close()
    End Sub

    Sub Inicio()
        Try

            If ConfigurationManager.AppSettings("Estado_Ejecucion_Colas") Then
            End If
            Call Valida_Usuario()
            Call Actualizar()

            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
            ' The INI value is in seconds, so 30 gives 30000 ms. An empty or non-numeric value
            ' makes CDbl throw, the catch shows the alert, and the timer is never started.
            Timer1.Interval = 1000 * CDbl(mINI.IniGet(General.RutaIni, "Configuracion", "TIEMPO_VENTA_DESCARGA", ""))

            Timer1.Start()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try


    End Sub

    Sub Actualizar()

        Try

            If ConfigurationManager.AppSettings("Estado_Ejecucion_Colas") Then

                ' Queue execution is switched back on with "S" whenever the stored session time is
                ' not in the future.
                If Not (General.Session_RabbitMQ > Now()) Then
                    If General.Activar_Session_RabbitMQ = "SI" Then
                    End If

                    Call CambiarEjecucionColas("S")

                End If

            End If

            If ConfigurationManager.AppSettings("Estado_Ejecucion_Colas") Then

                ' Invoke is needed because this runs on the worker thread when called from DoWork.
                ' When Inicio calls it, it is already on the UI thread.
                Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() EstadoBandeja.Caption = "Bandeja Estado : ON LINE"))
                Try

                    LiberarMemoria.Liberar()
                Catch ex As Exception
                    MessageBox.Show("Metodo: Colas Listar Todos : " & ex.Message)
                    Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() AlertControl1.Show(Me, "Error", "Revisar Cola = " & "venta_asincrona_slx" & General.PrefijoColas, ex.Message, My.Resources.problema)))
                End Try
            Else
                Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() EstadoBandeja.Caption = "Bandeja Estado: OFF LINE"))
            End If


            ' The filter names both queues, each suffixed with PrefijoColas, and orders rows
            ' newest first by secuencial, then by group.
            TB = BandejaColas_BL.Listar_Todos("top 1000", 0, " [queue] In('valida_doc_vta_up_slx" & General.PrefijoColas & "','confirma_doc_vta_down_slx" & General.PrefijoColas & "') ", " secuencial desc, [group] desc ")

            LiberarMemoria.Liberar()

        Catch ex As Exception
            Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)))
        End Try
    End Sub

    Public Function CargarData(ByVal Cadena As String) As Boolean
        Dim flg As Boolean = False
        Try

            Dim Obj As New Pedidos_BE
            ' Each "&nbsp;" is turned into a plain space before the JSON is parsed.
            Obj = JsonConvert.DeserializeObject(Of Pedidos_BE)(Cadena.Replace("&nbsp;", " "))
            Dim Obj_bl As New Pedidos_BL
            Obj_bl.nuevo(Obj)
            flg = True

        Catch ex As Exception
            ' Because the catch always rethrows, the function either returns True or raises. It
            ' never returns False.
            Throw New Exception(ex.Message)

        End Try
        Return flg
    End Function

#End Region

#Region "Hilo"

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Hilo1()
    End Sub
    Public Sub Hilo1()
        ' Skipping the tick while busy prevents overlapping refreshes. RunWorkerAsync throws if
        ' the worker is still running.
        If BackgroundWorker1.IsBusy Then
            Exit Sub
        End If
        ' The busy indicator stays visible until ActualizarFin hides it.
        BarEditItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync()

    End Sub
#End Region

#Region "Background"

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ActualizarFin()
    End Sub

    Sub ActualizarFin()
        BarEditItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        GridControl1.DataSource = TB
        GridView2.BestFitColumns()
    End Sub
#End Region

End Class
