''' <summary>Help desk tickets (incidente_ticket): opened by a store (emision, '06'), attended by the technician (fin tecnico, '10'),
''' closed by the store's conformity (aceptacion, '07'), annulled ('05') or deleted while no expense settlement holds them. ESTADO is the state's code, TIPO_ESTADO its name (the help desk's own); FECHA_FIN_TECNICO is 1900-01-01 while there is none.</summary>
Public Class IncidenteTicket_BL

    Private Const Consulta As String = "SELECT a.ticket AS ""TICKET"", emp.empresa AS ""EMPRESA"", s.sucursal AS ""SUCURSAL"", su.idzona AS ""ZONA"", a.grupo AS ""GRUPO"", " &
        "p.persona AS ""EMPLEADO"", i.tipo_incidente AS ""TIPO_INCIDENTE"", a.fecha_emision AS ""FECHA_EMISION"", a.descripcion_fecha_emision AS ""DESCRIPCION_FECHA_EMISION"", " &
        "a.fecha_aceptacion_solic AS ""FECHA_ACEPTACION_SOLIC"", a.descripcion_aceptacion_solic AS ""DESCRIPCION_ACEPTACION_SOLIC"", a.fecha_estimada_fin AS ""FECHA_ESTIMADA_FIN"", " &
        "COALESCE(a.fecha_fin_tecnico, '1900-01-01') AS ""FECHA_FIN_TECNICO"", a.descripcion_fin_tecnico AS ""DESCRIPCION_FIN_TECNICO"", a.codigo_estado AS ""ESTADO"", CASE a.codigo_estado WHEN '06' THEN 'EMITIDO' " &
        "WHEN '10' THEN 'ATENDIDO' WHEN '07' THEN 'CONFORME' WHEN '05' THEN 'ANULADO' END AS ""TIPO_ESTADO"", " &
        "a.idliquidacion, a.idincidentes AS ""IDINCIDENTES"", a.idpersona AS ""IDPERSONA"", a.idauditoria AS ""IDAUDITORIA"" FROM incidente_ticket a LEFT JOIN empresa emp ON emp.idempresa = a.idempresa " &
        "LEFT JOIN m_sucursales s ON s.idsucursal = a.idsucursal LEFT JOIN sucursales_ubicacion su ON su.idsucursal = a.idsucursal LEFT JOIN persona p ON p.idpersona = a.idpersona " &
        "LEFT JOIN incidentes i ON i.idincidentes = a.idincidentes " &
        "WHERE CAST(a.fecha_emision AS date) BETWEEN CAST(@fi AS date) AND CAST(@ff AS date)"

    ''' <summary>Tickets of every store opened in the dates.</summary>
    Public Shared Function Listar_IncidenteTicket(ByVal FechaInicio As Date, ByVal FechaFin As Date) As DataTable
        Return Datos.Tabla(Consulta & " ORDER BY a.ticket DESC", "@fi", FechaInicio, "@ff", FechaFin)
    End Function

    ''' <summary>Tickets of this store (setting idsucursal) opened in the dates.</summary>
    Public Shared Function Listar_IncidenteTicket_POS(ByVal FechaInicio As Date, ByVal FechaFin As Date) As DataTable
        Return Datos.Tabla(Consulta & " AND a.idsucursal = @s ORDER BY a.ticket DESC", "@fi", FechaInicio, "@ff", FechaFin, "@s", Datos.IdSucursal())
    End Function

    ''' <summary>Opens a ticket of this store (the edit dialog's save); its estimated end is the incident type's days ahead. Returns the ticket number.</summary>
    Public Shared Function Nuevo(ByVal IdIncidentes As Integer, ByVal IdPersona As Integer, ByVal Grupo As String, ByVal Descripcion As String) As Integer
        Return Datos.Insertar("INSERT INTO incidente_ticket (idempresa, idsucursal, idincidentes, idpersona, grupo, fecha_emision, descripcion_fecha_emision, fecha_estimada_fin, " &
            "usuario_creacion, codigo_estado, idauditoria) VALUES (@e, @s, @i, @p, @g, CURRENT_TIMESTAMP, @d, CURRENT_TIMESTAMP + (SELECT COALESCE(MAX(dias_estimados), 0) " &
            "FROM incidentes WHERE idincidentes = @i) * INTERVAL '1 day', @u, '06', @aud)", "@e", Datos.IdEmpresa(), "@s", Datos.IdSucursal(), "@i", IdIncidentes,
            "@p", IdPersona, "@g", Grupo, "@d", Descripcion, "@u", Datos.Usuario(), "@aud", Datos.Auditar(0, "CREACION"))
    End Function

    ''' <summary>The technician's attention finishes the open ticket ('06' to '10'): fin tecnico with its description; False when
    ''' the ticket is not open.</summary>
    Public Shared Function Atender(ByVal Ticket As Integer, ByVal Descripcion As String) As Boolean
        Return Datos.Ejecutar("UPDATE incidente_ticket SET fecha_fin_tecnico = CURRENT_TIMESTAMP, descripcion_fin_tecnico = @d, tec_responsable = COALESCE(tec_responsable, @u), " &
            "codigo_estado = '10' WHERE ticket = @t AND codigo_estado = '06'", "@d", Descripcion, "@u", Datos.Usuario(), "@t", Ticket) > 0
    End Function

    ''' <summary>The store's conformity with the technician's work (aceptacion: its date and description) closes the ticket ('10' to '07');
    ''' False when the technician has not finished it.</summary>
    Public Shared Function Conformidad(ByVal Ticket As Integer, ByVal Descripcion As String) As Boolean
        Return Datos.Ejecutar("UPDATE incidente_ticket SET fecha_aceptacion_solic = CURRENT_TIMESTAMP, descripcion_aceptacion_solic = @d, codigo_estado = '07' " &
            "WHERE ticket = @t AND codigo_estado = '10'", "@d", Descripcion, "@t", Ticket) > 0
    End Function

    Public Shared Function Anula(ByVal Ticket As Integer, ByVal IdAuditoria As Integer) As Boolean
        Return Datos.Ejecutar("UPDATE incidente_ticket SET codigo_estado = '05', idauditoria = @aud WHERE ticket = @t AND codigo_estado <> '05'",
                              "@aud", Datos.Auditar(IdAuditoria, "ANULACION"), "@t", Ticket) > 0
    End Function

    ''' <summary>Deletes the ticket and its expenses unless an expense settlement holds it.</summary>
    Public Shared Function Eliminar(ByVal Ticket As Integer) As Boolean
        Using l As New Datos.Lote()
            If l.Ejecutar("DELETE FROM incidente_ticket WHERE ticket = @t AND COALESCE(idliquidacion, 0) = 0", "@t", Ticket) = 0 Then Return False
            l.Ejecutar("DELETE FROM incidente_ticket_gasto WHERE ticket = @t", "@t", Ticket)
            l.Confirmar()
        End Using
        Return True
    End Function

End Class
