''' <summary>Help desk of the stores: the store terminals (hd_tienda: IP, store, brand), the versions they report, the
''' information sent to them through the queue, pending queue rows per store, and views over the sales documents
''' (cabecera_documento / detalle_documento) and their credit notes.</summary>
Public Class Help_Desk_BL

    ''' <summary>Brands (IDMARCA, MARCA).</summary>
    Public Shared Function CargarMarcas() As DataTable
        Return Datos.Tabla("SELECT codigo_marca AS IDMARCA, marca AS MARCA FROM marca WHERE codigo_estado = '01' ORDER BY marca")
    End Function

    ''' <summary>Store terminals of the brand (IPTIENDA, TIENDA).</summary>
    Public Shared Function CargarTiendas(ByVal IdMarca As Object) As DataTable
        Return Datos.Tabla("SELECT iptienda AS IPTIENDA, tienda AS TIENDA FROM hd_tienda WHERE codigo_marca = @m ORDER BY tienda", "@m", CInt(Val(If(IdMarca, 0))))
    End Function

    ''' <summary>Queue rows per store, queue and state (IPTIENDA, SUCURSAL, queue, estado, cantidad); Filtro is given SQL
    ''' over fecha (the day), MARCA (the brand's id, as the brand list hands it) and IPTIENDA.</summary>
    Public Shared Function Listar_Colas(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT IPTIENDA, SUCURSAL, queue, estado, COUNT(*) AS cantidad FROM (SELECT t.iptienda AS IPTIENDA, s.sucursal AS SUCURSAL, t.codigo_marca AS MARCA, " &
                           "q.queue, q.estado, CAST(q.fecha AS date) AS fecha FROM torberio_queue.dbo.QUEUE_MQ q JOIN hd_tienda t ON CAST(t.idsucursal AS varchar(40)) = q.IDMESSAGE " &
                           "LEFT JOIN m_sucursales s ON s.idsucursal = t.idsucursal WHERE q.estado <> '42') x WHERE 1 = 1" &
                           Datos.Filtro(Filtro) & " GROUP BY IPTIENDA, SUCURSAL, queue, estado ORDER BY SUCURSAL, queue")
    End Function

    ''' <summary>Gathers the version each store terminal last ran, from the audit trail its sessions leave (machine, user, version).</summary>
    Public Shared Sub TraerVersionesTiendas()
        Using l As New Datos.Lote()
            l.Ejecutar("DELETE FROM hd_version_tienda")
            l.Ejecutar("INSERT INTO hd_version_tienda (iptienda, maquina, sistema, version, codigo_usuario, fecha) SELECT t.iptienda, m.maquina, 'ERP', m.version, m.usuario, m.fecha " &
                       "FROM hd_tienda t JOIN auditoria_movimiento m ON m.maquina = t.maquina WHERE m.fecha = (SELECT MAX(m2.fecha) FROM auditoria_movimiento m2 WHERE m2.maquina = t.maquina)")
            l.Confirmar()
        End Using
    End Sub

    Public Shared Function VerVersionTiendas() As DataTable
        Return Datos.Tabla("SELECT t.iptienda AS IPTIENDA, t.tienda AS TIENDA, m.marca AS MARCA, v.maquina AS MAQUINA, v.sistema AS SISTEMA, v.version AS VERSION, " &
                           "v.codigo_usuario AS CODIGO_USUARIO, v.fecha AS FECHA FROM hd_tienda t LEFT JOIN hd_version_tienda v ON v.iptienda = t.iptienda " &
                           "LEFT JOIN marca m ON m.codigo_marca = t.codigo_marca ORDER BY t.tienda")
    End Function

    ''' <summary>Refreshes what the store report shows (the versions the terminals report).</summary>
    Public Shared Sub TraerInfoTienda()
        TraerVersionesTiendas()
    End Sub

    ''' <summary>One row per store: terminal, brand, version, last sale, queue rows pending, and today's export packages that went
    ''' out to the stores (_DIARIO_01 .. _MOTORES_05: ENVIADO when Export Info Tiendas logged its file ..._DIARIO_01.zip).</summary>
    Public Shared Function VerRptTiendas() As DataTable
        Dim envios = String.Concat({"DIARIO_01", "DIARIO_02", "DIARIO_03", "MOTORES_01", "MOTORES_02", "MOTORES_03", "MOTORES_04", "MOTORES_05"}.Select(
            Function(n) "(SELECT CASE WHEN COUNT(*) > 0 THEN 'ENVIADO' END FROM torberio_faro.dbo.EXPORT_DATA_FECHAS_ARCHIVOS f WHERE f.FECHA = @hoy AND f.ARCHIVO LIKE '%_" & n & ".zip') AS _" & n & ", "))
        Return Datos.Tabla("SELECT t.iptienda AS IPTIENDA, t.tienda AS TIENDA, m.marca AS MARCA, v.version AS VERSION, v.fecha AS FECHA_VERSION, " & envios &
                           "(SELECT MAX(c.fecha_documento) FROM cabecera_documento c WHERE c.idsucursal = t.idsucursal) AS ULTIMA_VENTA, " &
                           "(SELECT COUNT(*) FROM torberio_queue.dbo.QUEUE_MQ q WHERE q.IDMESSAGE = CAST(t.idsucursal AS varchar(40)) AND q.estado = '09') AS COLAS_PENDIENTES " &
                           "FROM hd_tienda t LEFT JOIN hd_version_tienda v ON v.iptienda = t.iptienda LEFT JOIN marca m ON m.codigo_marca = t.codigo_marca ORDER BY t.tienda", "@hoy", Today.ToString("yyyyMMdd"))
    End Function

    ''' <summary>Queues the store information (its store row) to every terminal.</summary>
    Public Shared Sub EnviarInfoTienda()
        Enviar(Nothing)
    End Sub

    Public Shared Sub EnviarInfoTiendaxMarca(ByVal IdMarca As Object)
        Enviar(CInt(Val(If(IdMarca, 0))))
    End Sub

    Private Shared Sub Enviar(ByVal IdMarca As Object)
        Using l As New Datos.Lote()
            For Each t As DataRow In l.Tabla("SELECT t.iptienda, t.tienda, t.idsucursal, t.codigo_marca FROM hd_tienda t WHERE CAST(@m AS int) IS NULL OR t.codigo_marca = @m", "@m", IdMarca).Rows
                Dim sec = l.Insertar("INSERT INTO torberio_queue.dbo.QUEUE_MQ (queue, fecha, txt, idqueue, estado, IDORDER, tipo, IDMESSAGE, MAQUINA) " &
                                     "VALUES (@q, CURRENT_TIMESTAMP, @t, '2', '09', @ip, 'INFO', @s, @m)", "@q", "info_tienda" & General.PrefijoColas,
                                     "@t", t("tienda") & "|" & t("idsucursal") & "|" & t("codigo_marca"), "@ip", t("iptienda"), "@s", CStr(t("idsucursal")), "@m", Environment.MachineName)
                l.Ejecutar("INSERT INTO hd_envio_tienda (iptienda, estado, secuencial) VALUES (@ip, 'PENDIENTE', @sec)", "@ip", t("iptienda"), "@sec", sec)
            Next
            l.Confirmar()
        End Using
    End Sub

    ''' <summary>Stores and the state of the last information sent (ESTADO: ENVIADO once the queue row went out); Opcion 1
    ''' keeps the pending ones, 2 the sent ones, otherwise all.</summary>
    Public Shared Function EstadoEnvioTIendas(ByVal Opcion As Object) As DataTable
        Return Datos.Tabla("SELECT * FROM (SELECT t.iptienda AS IPTIENDA, t.tienda AS TIENDA, m.marca AS MARCA, CASE WHEN q.estado = '42' THEN 'ENVIADO' " &
                           "WHEN e.idenvio IS NULL THEN 'SIN ENVIO' ELSE 'PENDIENTE' END AS ESTADO, e.fecha AS FECHA FROM hd_tienda t LEFT JOIN marca m ON m.codigo_marca = t.codigo_marca " &
                           "LEFT JOIN hd_envio_tienda e ON e.idenvio = (SELECT MAX(e2.idenvio) FROM hd_envio_tienda e2 WHERE e2.iptienda = t.iptienda) " &
                           "LEFT JOIN torberio_queue.dbo.QUEUE_MQ q ON q.secuencial = e.secuencial) x WHERE @o = 0 OR (@o = 1 AND ESTADO <> 'ENVIADO') OR (@o = 2 AND ESTADO = 'ENVIADO') " &
                           "ORDER BY TIENDA", "@o", CInt(Val(If(Opcion, 0))))
    End Function

    ''' <summary>Sales payment forms (codigo_forma_pagoventa, forma_pagoventa).</summary>
    Public Shared Function Lista_FPV_HD() As DataTable
        Return Datos.Tabla("SELECT codigo_forma_pagoventa, forma_pagoventa, abreviado FROM forma_pago_venta ORDER BY codigo_forma_pagoventa")
    End Function

    ''' <summary>Sales documents of the dates; Filtro is given SQL over alias a; IdPersona 0 is any client.</summary>
    Public Shared Function ListaCabecera(ByVal FechaInicio As Object, ByVal FechaFin As Object, ByVal Filtro As String, ByVal IdPersona As Object) As DataTable
        Return Datos.Tabla("SELECT a.idtransaccion AS ""IDTRANSACCION"", s.sucursal AS ""SUCURSAL"", a.codigo_documento AS ""COD DOC"", a.documento AS ""DOCUMENTO"", " &
                           "a.fecha_documento AS ""FECHA"", a.identidad AS ""IDENTIDAD"", a.nombre AS ""CLIENTE"", a.codigo_moneda AS ""MONEDA"", a.importe_total AS ""IMPORTE TOTAL"", " &
                           "e.estado AS ""ESTADO"", a.usuario_creacion AS ""USUARIO"" FROM cabecera_documento a LEFT JOIN m_sucursales s ON s.idsucursal = a.idsucursal " &
                           "LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado WHERE CAST(a.fecha_documento AS date) BETWEEN CAST(@fi AS date) AND CAST(@ff AS date) " &
                           "AND (@p = 0 OR a.idpersona = @p)" & Datos.Filtro(Filtro) & " ORDER BY a.fecha_documento DESC",
                           "@fi", CDate(FechaInicio), "@ff", CDate(FechaFin), "@p", CInt(Val(If(IdPersona, 0))))
    End Function

    ''' <summary>Lines of the sale (the first column, idtransaccion, is hidden by the screen); Filtro is given SQL over alias d.</summary>
    Public Shared Function ListarDetalleVenta(ByVal IdTransaccion As Object, ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT d.idtransaccion, d.secuencia AS ""ITEM"", d.codigo_producto AS ""CODIGO"", d.producto AS ""PRODUCTO"", d.cantidad AS ""CANTIDAD"", " &
                           "d.precio_unitario AS ""PRECIO"", d.importe_descuento AS ""DESCUENTO"", d.importe_total AS ""IMPORTE TOTAL"" FROM detalle_documento d " &
                           "WHERE d.idtransaccion = @id" & Datos.Filtro(Filtro) & " ORDER BY d.secuencia", "@id", CInt(Val(If(IdTransaccion, 0))))
    End Function

    ''' <summary>Credit notes of the dates with the document they refer to.</summary>
    Public Shared Function Lista_NC_HD(ByVal FechaInicio As Object, ByVal FechaFin As Object) As DataTable
        Return Datos.Tabla("SELECT a.idtransaccion, s.sucursal, a.documento, a.fecha_documento, a.nombre AS cliente, a.importe_total, a.codigo_documento_ref, a.documento_ref, " &
                           "a.motivo_sunat, e.estado FROM cabecera_documento a LEFT JOIN m_sucursales s ON s.idsucursal = a.idsucursal LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado " &
                           "WHERE a.flag_notacredito = 'S' AND CAST(a.fecha_documento AS date) BETWEEN CAST(@fi AS date) AND CAST(@ff AS date) ORDER BY a.fecha_documento DESC",
                           "@fi", CDate(FechaInicio), "@ff", CDate(FechaFin))
    End Function

    ''' <summary>Credit notes not yet sent on (flag_enviado 'N').</summary>
    Public Shared Function ListaNCPendientes() As DataTable
        Return Datos.Tabla("SELECT a.idtransaccion, s.sucursal, a.documento, a.fecha_documento, a.nombre AS cliente, a.importe_total, a.documento_ref FROM cabecera_documento a " &
                           "LEFT JOIN m_sucursales s ON s.idsucursal = a.idsucursal WHERE a.flag_notacredito = 'S' AND COALESCE(a.flag_enviado, 'N') = 'N' ORDER BY a.fecha_documento")
    End Function

    ''' <summary>Text messages of the courier (queues named torbetor) with their state.</summary>
    Public Shared Function Lista_Txt_Torbetor_HD() As DataTable
        Return Datos.Tabla("SELECT a.secuencial, a.queue, a.fecha, a.IDORDER, a.estado, a.fechaproceso, a.txt FROM torberio_queue.dbo.QUEUE_MQ a WHERE a.queue LIKE '%torbetor%' ORDER BY a.secuencial DESC")
    End Function

End Class
