' Keeps payment schedules in documento_recepcion_programacion and links receptions to them. The
' link is codigo_programacion and flag_programado on documentos_recepcion_cabecera. Nuevo and
' Actualiza write the schedule and then let Documentos relink the receptions listed in the
' screen's table, all in one Datos.Lote. Envia, Aprueba and Anula go through Estado, which adds an
' audit entry and updates the schedule; Anula then frees its receptions. Codes are stored as text
' but numbered as integers.
Imports System.Collections.Generic

''' <summary>Payment schedules of received documents (documento_recepcion_programacion, alias a in the screens' filters): a
''' schedule groups receptions (their codigo_programacion, '0' when unscheduled), is sent and approved.</summary>
Public Class Documento_Recepcion_Programacion_BL

    ''' <summary>Schedules emitted between the dates (none: all) that meet the given filter over a, with their documents' counts and totals.</summary>
    Public Shared Function Listar_Todos(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        ' Counts and sums come from correlated subqueries per schedule. A schedule with no
        ' receptions shows counts of 0 and NULL totals, because SUM over no rows is NULL.
        Return Datos.Tabla("SELECT a.codigo_programacion, a.fecha_emision, a.fecha_pago, a.fecha_entrega, a.glosa, a.idproyecto, pr.proyecto, a.numeracion_proyecto, a.flag_enviado, a.flag_aprobado, " &
                           "a.codigo_estado, e.estado, a.idauditoria, (SELECT COUNT(*) FROM documentos_recepcion_cabecera d WHERE d.codigo_programacion = a.codigo_programacion) AS nro_documentos, " &
                           "(SELECT COUNT(*) FROM documentos_recepcion_cabecera d WHERE d.codigo_programacion = a.codigo_programacion AND d.flag_procesado = 'S') AS nro_documentos_procesado, " &
                           "(SELECT COUNT(*) FROM documentos_recepcion_cabecera d WHERE d.codigo_programacion = a.codigo_programacion AND d.flag_rechazado = 'S') AS nro_documentos_rechazado, " &
                           "(SELECT SUM(d.neto_pagar_soles) FROM documentos_recepcion_cabecera d WHERE d.codigo_programacion = a.codigo_programacion) AS total_soles, " &
                           "(SELECT SUM(d.neto_pagar_dolares) FROM documentos_recepcion_cabecera d WHERE d.codigo_programacion = a.codigo_programacion) AS total_dolares " &
                           "FROM documento_recepcion_programacion a LEFT JOIN proyecto pr ON pr.idproyecto = a.idproyecto LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado WHERE 1 = 1" &
                           Compra_Orden_BL.Fechas("a.fecha_emision", FechaIni, FechaFin) & Datos.Filtro(Filtro) & " ORDER BY a.fecha_pago DESC", "@ini", Compra_Orden_BL.Fecha(FechaIni), "@fin", Compra_Orden_BL.Fecha(FechaFin))
    End Function

    Public Shared Function Obtener(ByVal Codigo_Programacion As Object) As Documento_Recepcion_Programacion_BE
        ' The code is compared as text, and Nothing becomes "". A miss returns an empty entity.
        Return If(Datos.Obtener(Of Documento_Recepcion_Programacion_BE)("SELECT * FROM documento_recepcion_programacion WHERE codigo_programacion = @c", "@c", CStr(If(Codigo_Programacion, ""))),
                  New Documento_Recepcion_Programacion_BE)
    End Function

    Public Shared Function Obtener_Fecha() As Date
        Return Compra_Solicitud_BL.Obtener_Fecha()
    End Function

    ''' <summary>A new schedule (next code; numbered within its project) with the receptions of TB; returns its code.</summary>
    Public Shared Function Nuevo(ByVal BE As Documento_Recepcion_Programacion_BE, ByVal TB As DataTable) As Integer
        Using l As New Datos.Lote()
            ' The audit entry is made first so its id is written with the insert.
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "CREACION")
            ' The next code is the highest numeric code plus one: existing "1", "2" and "9" give
            ' 10, and an empty table gives 1. Casting matters, since as text "9" would outrank
            ' "10".
            Dim codigo = CInt(l.Escalar("SELECT COALESCE(MAX(CAST(codigo_programacion AS int)), 0) + 1 FROM documento_recepcion_programacion"))
            BE.Codigo_Programacion = CStr(codigo)
            ' Numbering within the project counts that project's schedules before the insert: a
            ' project with 3 gets "4".
            BE.Numeracion_Proyecto = CStr(l.Escalar("SELECT COUNT(*) + 1 FROM documento_recepcion_programacion WHERE idproyecto = @p", "@p", BE.IdProyecto))
            ' A NULL Codigo_Estado is stored as '03'.
            l.Ejecutar("INSERT INTO documento_recepcion_programacion (codigo_programacion, fecha_pago, fecha_entrega, glosa, idproyecto, numeracion_proyecto, codigo_estado, idempresa, idauditoria) " &
                       "VALUES (@Codigo_Programacion, @Fecha_Pago, @Fecha_Entrega, @Glosa, @IdProyecto, @Numeracion_Proyecto, COALESCE(@Codigo_Estado, '03'), @e, @IdAuditoria)",
                       Datos.DeBE(BE, "@e", Datos.IdEmpresa()))
            ' Receptions are linked in the same batch, so a failure leaves neither the schedule
            ' nor the links committed.
            Documentos(l, BE.Codigo_Programacion, TB)
            l.Confirmar()
            ' Returning inside Using still disposes the batch, and Confirmar has already run.
            Return codigo
        End Using
    End Function

    Public Shared Function Actualiza(ByVal BE As Documento_Recepcion_Programacion_BE, ByVal TB As DataTable) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            ' Neither numeracion_proyecto nor codigo_estado changes. An unmatched code returns
            ' False before relinking or Confirmar.
            If l.Ejecutar("UPDATE documento_recepcion_programacion SET fecha_pago = @Fecha_Pago, fecha_entrega = @Fecha_Entrega, glosa = @Glosa, idproyecto = @IdProyecto, idauditoria = @IdAuditoria " &
                          "WHERE codigo_programacion = @Codigo_Programacion", Datos.DeBE(BE)) = 0 Then Return False
            Documentos(l, BE.Codigo_Programacion, TB)
            l.Confirmar()
        End Using
        Return True
    End Function

    ' The receptions of TB (the schedule's grid, which has no mark of its own) belong to the schedule; the others leave it.
    Private Shared Sub Documentos(ByVal l As Datos.Lote, ByVal Codigo As String, ByVal TB As DataTable)
        ' A Nothing table, or one without codigo_recepcion, leaves the current links untouched.
        If TB Is Nothing OrElse Not TB.Columns.Contains("codigo_recepcion") Then Return
        ' Every reception is unlinked first, so those missing from the grid go back to '0' and
        ' 'N'.
        l.Ejecutar("UPDATE documentos_recepcion_cabecera SET codigo_programacion = '0', flag_programado = 'N' WHERE codigo_programacion = @c", "@c", Codigo)
        For Each r As DataRow In TB.Rows
            ' Deleted rows are skipped. Reading a value from a Deleted DataRow throws.
            If r.RowState = DataRowState.Deleted Then Continue For
            ' fecha_programacion is reset on every save for each reception in the grid, including
            ' ones already linked.
            l.Ejecutar("UPDATE documentos_recepcion_cabecera SET codigo_programacion = @c, flag_programado = 'S', fecha_programacion = CURRENT_TIMESTAMP WHERE codigo_recepcion = @r",
                       "@c", Codigo, "@r", FilasCompras.Id(r("codigo_recepcion")))
        Next
    End Sub

    Public Shared Function Envia(ByVal Codigo_Programacion As Object, ByVal IdAuditoria As Object) As Boolean
        ' fecha_entrega is overwritten with the moment of sending.
        Return Estado(Codigo_Programacion, IdAuditoria, "ENVIO", "flag_enviado = 'S', fecha_entrega = CURRENT_TIMESTAMP")
    End Function

    Public Shared Function Aprueba(ByVal Codigo_Programacion As Object, ByVal IdAuditoria As Object, ByVal Referencia As String) As Boolean
        ' Approval also sets codigo_estado to '25' and keeps Referencia as the note.
        Return Estado(Codigo_Programacion, IdAuditoria, "APROBACION", "flag_aprobado = 'S', codigo_estado = '25', obs_aprobado = @ref", "@ref", Referencia)
    End Function

    ''' <summary>Annulled (05); its receptions are unscheduled again.</summary>
    Public Shared Function Anula(ByVal Codigo_Programacion As Object, ByVal IdAuditoria As Object) As Boolean
        ' Receptions are freed only when the schedule row was updated. This runs through
        ' Datos.Ejecutar after Estado's batch is confirmed, outside it.
        If Not Estado(Codigo_Programacion, IdAuditoria, "ANULACION", "codigo_estado = '05'") Then Return False
        Datos.Ejecutar("UPDATE documentos_recepcion_cabecera SET codigo_programacion = '0', flag_programado = 'N' WHERE codigo_programacion = @c", "@c", CStr(Codigo_Programacion))
        Return True
    End Function

    Private Shared Function Estado(ByVal Codigo As Object, ByVal IdAuditoria As Object, ByVal Glosa As String, ByVal Sets As String, ParamArray Mas() As Object) As Boolean
        Using l As New Datos.Lote()
            Dim p As New List(Of Object)(Mas)
            ' The caller's pairs come first, then @c and @aud. The audit entry is created in the
            ' batch before the UPDATE.
            p.AddRange({"@c", CStr(If(Codigo, "")), "@aud", l.Auditar(FilasCompras.Id(IdAuditoria), Glosa)})
            If l.Ejecutar("UPDATE documento_recepcion_programacion SET " & Sets & ", idauditoria = @aud WHERE codigo_programacion = @c", p.ToArray()) = 0 Then Return False
            l.Confirmar()
        End Using
        Return True
    End Function

End Class
