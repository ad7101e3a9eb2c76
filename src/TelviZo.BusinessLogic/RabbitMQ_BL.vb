''' <summary>Queue processing switch and resends (torberio_queue: QUEUE_MQ and cola_ejecucion).</summary>
Public Class RabbitMQ_BL

    ''' <summary>Records whether this machine's tray processes queues ("S") or not ("N").</summary>
    Public Shared Sub CambiarEjecucionColas(ByVal Estado As String)
        Using l As New Datos.Lote()
            If l.Ejecutar("UPDATE torberio_queue.dbo.cola_ejecucion SET estado = @e, fecha = CURRENT_TIMESTAMP WHERE maquina = @m",
                          "@e", Estado, "@m", Environment.MachineName) = 0 Then
                l.Ejecutar("INSERT INTO torberio_queue.dbo.cola_ejecucion (maquina, estado, fecha) VALUES (@m, @e, CURRENT_TIMESTAMP)",
                           "@e", Estado, "@m", Environment.MachineName)
            End If
            l.Confirmar()
        End Using
    End Sub

    ''' <summary>Rows of the queue kind (IdQueue "2": sent) in the estado given ("09": not yet confirmed), oldest first.</summary>
    Public Shared Function ListarReenvios(ByVal IdQueue As String, ByVal Estado As String) As DataTable
        Return Datos.Tabla("SELECT " & BandejaColas_BL.Columnas & " FROM torberio_queue.dbo.QUEUE_MQ a WHERE a.idqueue = @q AND a.estado = @e ORDER BY a.secuencial",
                           "@q", IdQueue, "@e", Estado)
    End Function

End Class
