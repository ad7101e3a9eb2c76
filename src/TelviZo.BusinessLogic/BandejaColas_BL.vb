''' <summary>Queue trays over torberio_queue.QUEUE_MQ (db/40_queue.sql): messages downloaded from the broker (idqueue '1')
''' or sent to it (idqueue '2'); estado '09' pending, '42' processed, '26' repeated. Filters and orders are given SQL over alias a.</summary>
Public Class BandejaColas_BL

    Friend Const Columnas As String = "a.secuencial, a.queue, a.fecha, a.txt, a.idqueue, a.estado, a.IDECOMMERCE, a.IDORDER, a.tipo, a.idpersona, " &
        "a.fechaproceso, a.""group"", a.MAQUINA, a.IDHASH, a.IDMESSAGE, a.destination, a.validado"

    ''' <summary>Rows of the tray: Top is given text ("top 500" or ""), Filtro and Orden given SQL; Pendientes 1 keeps
    ''' the rows not yet processed (no fechaproceso later than their arrival is required: estado is the mark).</summary>
    Public Shared Function Listar_Todos(ByVal Top As String, ByVal Pendientes As Integer, ByVal Filtro As String, ByVal Orden As String) As DataTable
        Return Datos.Tabla("SELECT " & Top & " " & Columnas & ", p.numero_identidad, e.estado AS descripcion, CAST(NULL AS varchar(100)) AS zona, CAST(NULL AS varchar(250)) AS comentario " &
                           "FROM torberio_queue.dbo.QUEUE_MQ a LEFT JOIN persona p ON CAST(p.idpersona AS varchar(40)) = a.idpersona " &
                           "LEFT JOIN estado e ON e.codigo_estado = a.estado WHERE (@p = 0 OR a.estado NOT IN ('42', '26'))" & Datos.Filtro(Filtro) &
                           If(String.IsNullOrEmpty(Trim(Orden)), "", " ORDER BY " & Orden), "@p", Pendientes)
    End Function

    ''' <summary>Pending store sales (tipo '3' of the venta_asincrona queues; guides, orders and entries are tipo '3' too), or the pending
    ''' rows of the queue named, oldest first.</summary>
    Public Shared Function Listar_Todos_NUEVO(Optional ByVal Queue As String = Nothing) As DataTable
        Return Datos.Tabla("SELECT " & Columnas & " FROM torberio_queue.dbo.QUEUE_MQ a WHERE a.idqueue = '1' AND a.estado = '09' " &
                           "AND ((CAST(@q AS varchar(150)) IS NULL AND a.tipo = '3' AND a.queue LIKE 'venta_asincrona%') OR a.queue = @q) ORDER BY a.secuencial", "@q", If(String.IsNullOrEmpty(Queue), Nothing, Queue))
    End Function

    ''' <summary>Names of the online stores' order queues (eco_shopify.*, eco_vtex.*) with downloaded rows still pending.</summary>
    Public Shared Function Listar_Nombres_Colas_Activas() As DataTable
        Return Datos.Tabla("SELECT DISTINCT a.queue FROM torberio_queue.dbo.QUEUE_MQ a WHERE a.idqueue = '1' AND a.estado = '09' " &
                           "AND (a.queue LIKE '%eco_shopify%' OR a.queue LIKE '%eco_vtex%') ORDER BY a.queue")
    End Function

    ''' <summary>Already processed rows (estado '42') that meet the given SQL filter: an order already loaded.</summary>
    Public Shared Function Existe(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.secuencial FROM torberio_queue.dbo.QUEUE_MQ a WHERE a.estado = '42'" & Datos.Filtro(Filtro))
    End Function

    ''' <summary>Rows of the queue table that meet the given SQL filter.</summary>
    Public Shared Function ExisteMQ(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.secuencial, a.estado FROM torberio_queue.dbo.QUEUE_MQ a WHERE 1 = 1" & Datos.Filtro(Filtro))
    End Function

    ''' <summary>Sales documents already registered that meet the given SQL filter (over cabecera_documento).</summary>
    Public Shared Function ExisteAsincrono(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT idtransaccion FROM cabecera_documento WHERE 1 = 1" & Datos.Filtro(Filtro))
    End Function

    ''' <summary>Marks the row with its new estado ('42' processed, '26' repeated) and the result (Validado "1" done,
    ''' "2" skipped), stamping fechaproceso.</summary>
    Public Shared Function Actualizar(ByVal Secuencial As Object, ByVal Estado As String, ByVal Validado As String) As Boolean
        Return Datos.Ejecutar("UPDATE torberio_queue.dbo.QUEUE_MQ SET estado = @e, validado = @v, fechaproceso = CURRENT_TIMESTAMP WHERE secuencial = @s",
                              "@e", Estado, "@v", Validado, "@s", CInt(Secuencial)) > 0
    End Function

    ''' <summary>The same mark, for the rows read from the queue database (ConexionMQ's catalog is the same table here).</summary>
    Public Shared Function ActualizarMQ(ByVal Secuencial As Object, ByVal Estado As String, ByVal Validado As String) As Boolean
        Return Actualizar(Secuencial, Estado, Validado)
    End Function

End Class
