''' <summary>Incidences: the help desk tickets of the dates, one row each with their times.</summary>
Public Class Incidencia_BL

    Public Shared Function traerIncidencias(ByVal FechaInicio As Object, ByVal FechaFin As Object) As DataTable
        ' The bounds and fecha_emision are all cast to date, so a ticket at any hour of the end
        ' day is included. The LEFT JOINs keep tickets whose store, type or state is missing,
        ' leaving those columns null. CDate throws on an argument that is not a date.
        Return Datos.Tabla("SELECT t.ticket, s.sucursal AS tienda, i.tipo_incidente, t.descripcion_fecha_emision AS descripcion, t.fecha_emision, t.fecha_aceptacion_solic, " &
                           "t.fecha_estimada_fin, t.fecha_fin_tecnico, t.tec_responsable, e.estado FROM incidente_ticket t LEFT JOIN m_sucursales s ON s.idsucursal = t.idsucursal " &
                           "LEFT JOIN incidentes i ON i.idincidentes = t.idincidentes LEFT JOIN estado e ON e.codigo_estado = t.codigo_estado " &
                           "WHERE CAST(t.fecha_emision AS date) BETWEEN CAST(@fi AS date) AND CAST(@ff AS date) ORDER BY t.ticket", "@fi", CDate(FechaInicio), "@ff", CDate(FechaFin))
    End Function

End Class
