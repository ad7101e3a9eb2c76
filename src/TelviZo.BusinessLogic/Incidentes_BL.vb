''' <summary>Incident types of the help desk (incidentes) with the days a ticket of the type is expected to take, and the
''' expenses spent on tickets.</summary>
Public Class Incidentes_BL

    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        ' WHERE 1 = 1 gives whatever Datos.Filtro returns a complete condition to follow.
        ' idIncidente and dias_estimado are renamed for the columns the callers read.
        Return Datos.Tabla("SELECT a.idincidentes AS ""idIncidente"", a.tipo_incidente, a.dias_estimados AS dias_estimado, a.codigo_estado FROM incidentes a WHERE 1 = 1" &
                           Datos.Filtro(Filtro) & " ORDER BY a.tipo_incidente")
    End Function

    Public Shared Function Obtener(ByVal IdIncidentes As Integer) As Incidentes_BE
        ' Only the id, the type name and the estimated days are read; the state is not loaded.
        Return Datos.Obtener(Of Incidentes_BE)("SELECT idincidentes, tipo_incidente, dias_estimados FROM incidentes WHERE idincidentes = @id", "@id", IdIncidentes)
    End Function

    Public Shared Function Nuevo(ByVal BE As Incidentes_BE) As Boolean
        ' The generated id is written into BE, and success means that id is positive.
        BE.IdIncidentes = Datos.Insertar("INSERT INTO incidentes (tipo_incidente, dias_estimados) VALUES (@Tipo_incidente, @Dias_estimados)", Datos.DeBE(BE))
        Return BE.IdIncidentes > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Incidentes_BE) As Boolean
        ' Parameters come from BE's properties by name, so IdIncidentes must hold the id of the
        ' row to change; it returns False when no row matched.
        Return Datos.Ejecutar("UPDATE incidentes SET tipo_incidente = @Tipo_incidente, dias_estimados = @Dias_estimados WHERE idincidentes = @IdIncidentes", Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>Expenses of the tickets opened in the dates (TICKET, TIENDA, ZONA, GRUPO, INCIDENTE, REPORTADO_POR, TEC_RESPONSABLE, CONCEPTO, DESCRIPCION_GASTO, IMPORTE).</summary>
    Public Shared Function Listar_Todos_Gastos(ByVal FechaInicio As Object, ByVal FechaFin As Object) As DataTable
        ' The inner JOIN drops expenses whose ticket no longer exists, and annulled tickets ('05')
        ' are left out. Dates are compared by day, so the whole end day counts. Rows are ordered
        ' by ticket and then by secuencia, which keeps each ticket's expenses together in their
        ' order.
        Return Datos.Tabla("SELECT t.ticket AS ""TICKET"", s.sucursal AS ""TIENDA"", su.idzona AS ""ZONA"", t.grupo AS ""GRUPO"", i.tipo_incidente AS ""INCIDENTE"", " &
                           "p.persona AS ""REPORTADO_POR"", t.tec_responsable AS ""TEC_RESPONSABLE"", g.concepto AS ""CONCEPTO"", g.descripcion_gasto AS ""DESCRIPCION_GASTO"", " &
                           "g.importe AS ""IMPORTE"" FROM incidente_ticket_gasto g JOIN incidente_ticket t ON t.ticket = g.ticket LEFT JOIN m_sucursales s ON s.idsucursal = t.idsucursal " &
                           "LEFT JOIN sucursales_ubicacion su ON su.idsucursal = t.idsucursal LEFT JOIN incidentes i ON i.idincidentes = t.idincidentes " &
                           "LEFT JOIN persona p ON p.idpersona = t.idpersona WHERE t.codigo_estado <> '05' AND CAST(t.fecha_emision AS date) BETWEEN CAST(@fi AS date) AND CAST(@ff AS date) " &
                           "ORDER BY t.ticket, g.secuencia", "@fi", CDate(FechaInicio), "@ff", CDate(FechaFin))
    End Function

End Class
