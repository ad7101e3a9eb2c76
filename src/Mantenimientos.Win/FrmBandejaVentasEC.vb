' Polls sales queues on a timer and forwards each new order to a loader. Each pass lists the
' active queues, reads each queue's sales rows and checks whether a matching queue, store and
' order record already exists. An existing record gets Actualizar with "26" and "2"; a new one has
' its txt column loaded through the RabbitMQ class and then gets "42" and "1". Errors are logged
' per order, per queue and for the queue listing, so one failure does not stop the rest of the
' pass.
Imports DevExpress.XtraEditors

Public Class FrmBandejaVentasEC

    ''' <summary>
    ''' Both tables are replaced on every pass and only read inside ProcesarVentas.
    ''' </summary>
    Dim dtVentasTiendas As New DataTable
    Dim dtListaColasActivas As New DataTable

    Private Sub FrmBandejaVentasEC_Load(sender As Object, e As EventArgs) Handles Me.Load
        TimerReactivar.Start()
    End Sub

    Sub ProcesarVentas()
        ' Stopping first means the next pass can only be scheduled once this one ends.
        TimerReactivar.Stop()

        Try

            dtListaColasActivas = TelviZo.BusinessLogic.BandejaColas_BL.Listar_Nombres_Colas_Activas

            For Each dr_cola As DataRow In dtListaColasActivas.Rows
            ' A failing queue is logged here and the loop moves on to the next queue.
            Try

                dtVentasTiendas = TelviZo.BusinessLogic.BandejaColas_BL.Listar_Todos_NUEVO(dr_cola("queue"))

                For Each dr As DataRow In dtVentasTiendas.Rows
                    Dim varExisteVenta As Boolean
                    ' Quotes are doubled so that values containing apostrophes still form a valid
                    ' filter on queue, store and order.
                    varExisteVenta = TelviZo.BusinessLogic.BandejaColas_BL.Existe("[QUEUE]='" & dr("queue").ToString().Replace("'", "''") & "' and IDECOMMERCE='" & dr("IDECOMMERCE").ToString().Replace("'", "''") & "' and IDORDER='" & dr("IDORDER").ToString().Replace("'", "''") & "' ").Rows.Count > 0
                    If varExisteVenta = True Then
                        'si existe pedido actualizamos 
                        TelviZo.BusinessLogic.BandejaColas_BL.Actualizar(CStr(dr("secuencial")), "26", "2")
                    Else
                        'si no existe lo graba
                        Try
                            Dim cargaMQ As New RabbitMQ.CargarDataSoluFlexMQ
                            ' The row is marked only if loading succeeds; a failed load leaves it
                            ' unmarked and the loop continues.
                            cargaMQ.CargarDataPedidosEC(CStr(dr("txt")))
                            'se actualiza bandeja ventas
                            TelviZo.BusinessLogic.BandejaColas_BL.Actualizar(CStr(dr("secuencial")), "42", "1")
                        Catch ex As Exception
                            System.Diagnostics.Trace.TraceError("Error cargando pedido " & CStr(dr("secuencial")) & ": " & ex.ToString())
                        End Try

                    End If
                Next

            Catch ex As Exception
                System.Diagnostics.Trace.TraceError("Error procesando cola " & dr_cola("queue").ToString() & ": " & ex.ToString())
            End Try
            Next

        Catch ex As Exception
            ' Only a failure to list the queues reaches here, and the timer still restarts so the
            ' next tick retries.
            System.Diagnostics.Trace.TraceError("Error listando colas activas: " & ex.ToString())
        End Try

        TimerReactivar.Start()
    End Sub

#Region "TIMER"

    Private Sub TimerReactivar_Tick(sender As Object, e As EventArgs) Handles TimerReactivar.Tick
        ProcesarVentas()

    End Sub

#End Region

End Class
