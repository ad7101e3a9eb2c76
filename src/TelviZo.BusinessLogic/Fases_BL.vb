''' <summary>Production phases (fase), in their order, each with its responsible people (fase_responsable_detalle: one person may be in several).</summary>
Public Class Fases_BL

    ''' <summary>
    ''' Double-quoted aliases keep their mixed case, so callers read columns such as IdFase,
    ''' Flag_produccion and Codigo_Estado exactly as spelled here. Sorting by idfase after orden
    ''' gives a fixed order when two phases share an orden.
    ''' </summary>
    Public Shared Function Listar_Todos() As DataTable
        Return Datos.Tabla("SELECT idfase AS ""IdFase"", fase, flag_desarrollo AS ""Flag_Desarrollo"", flag_produccion AS ""Flag_produccion"", secuencia, orden AS ""Orden"", " &
                           "codigo_estado AS ""Codigo_Estado"", idauditoria AS ""IdAuditoria"" FROM fase ORDER BY orden, idfase")
    End Function

    ''' <summary>Active phases after the given order (the ones an order can move on to); Desarrollo "S" keeps the development ones.</summary>
    Public Shared Function Listar_CB(ByVal Orden As Integer, ByVal Desarrollo As String) As DataTable
        ' A null Desarrollo becomes "N". Any value other than "S" skips the flag_desarrollo test,
        ' so only the active status and orden remain as filters. For example, Orden 3 with "N"
        ' lists every active phase with orden 4 or higher, and Orden 3 with "S" keeps only the
        ' development ones among them.
        Return Datos.Tabla("SELECT idfase, fase, orden FROM fase WHERE codigo_estado = '01' AND orden > @o AND (@d <> 'S' OR flag_desarrollo = 'S') ORDER BY orden",
                           "@o", Orden, "@d", If(Desarrollo, "N"))
    End Function

    ''' <summary>Responsible people of the phase (idresponsable, responsable).</summary>
    Public Shared Function Listar_Todos_Detalles(ByVal IdFase As Integer) As DataTable
        ' The inner join returns an empty table for a phase with no detail rows. Inactive
        ' responsible people are left out even when they are still linked to the phase.
        Return Datos.Tabla("SELECT r.idresponsable, r.responsable FROM fase_responsable r JOIN fase_responsable_detalle d ON d.idresponsable = r.idresponsable " &
                           "WHERE d.idfase = @f AND r.codigo_estado = '01' ORDER BY r.responsable", "@f", IdFase)
    End Function

    Public Shared Function Obtener(ByVal IdFase As Integer) As Fases_BE
        Return Datos.Obtener(Of Fases_BE)("SELECT * FROM fase WHERE idfase = @f", "@f", IdFase)
    End Function

    Public Shared Function Obtener_orden(ByVal IdFase As Integer) As Integer
        ' When the scalar comes back Nothing, If substitutes 0, and Val turns the value into a
        ' number before CInt. An unknown phase therefore reads as order 0.
        Return CInt(Val(If(Datos.Escalar("SELECT orden FROM fase WHERE idfase = @f", "@f", IdFase), 0)))
    End Function

    ''' <summary>The phase itself as the one an order comes from (idfase, fase).</summary>
    Public Shared Function Obtener_Fase_Anterior(ByVal IdFase As Integer) As DataTable
        Return Datos.Tabla("SELECT idfase, fase FROM fase WHERE idfase = @f", "@f", IdFase)
    End Function

    Public Shared Function Nuevo(ByVal BE As Fases_BE) As Boolean
        ' The audit record, the insert and the responsible rows all go through the same batch l.
        ' Confirmar is reached only after every step has run, so an exception skips it.
        Using l As New Datos.Lote()
            ' COALESCE gives the defaults: development 'N', production 'S' and status '01' when BE
            ' leaves them null. The creation audit is passed as the extra @aud parameter, and the
            ' generated id is written back to BE.IdFase.
            BE.IdFase = l.Insertar("INSERT INTO fase (fase, flag_desarrollo, flag_produccion, secuencia, orden, idfase_anterior, codigo_estado, idauditoria) VALUES (@Fase, " &
                                   "COALESCE(@Flag_Desarrollo, 'N'), COALESCE(@Flag_Produccion, 'S'), @secuencia, @orden, @Idfase_Anterior, COALESCE(@Codigo_Estado, '01'), @aud)",
                                   Datos.DeBE(BE, "@aud", l.Auditar(0, "CREACION")))
            ' This must come after the insert because Responsables keys its rows on the BE.IdFase
            ' just assigned.
            Responsables(l, BE)
            l.Confirmar()
        End Using
        Return BE.IdFase > 0
    End Function

    Public Shared Function actualiza(ByVal BE As Fases_BE) As Boolean
        Using l As New Datos.Lote()
            ' The audit is updated first, so the DeBE(BE) call below sends the new IdAuditoria.
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            ' When BE leaves the flags and the status null, COALESCE keeps the stored values.
            ' fase, secuencia, orden and idfase_anterior are always overwritten, even with nulls.
            l.Ejecutar("UPDATE fase SET fase = @Fase, flag_desarrollo = COALESCE(@Flag_Desarrollo, flag_desarrollo), flag_produccion = COALESCE(@Flag_Produccion, flag_produccion), " &
                       "secuencia = @secuencia, orden = @orden, idfase_anterior = @Idfase_Anterior, codigo_estado = COALESCE(@Codigo_Estado, codigo_estado), idauditoria = @IdAuditoria " &
                       "WHERE idfase = @IdFase", Datos.DeBE(BE))
            Responsables(l, BE)
            l.Confirmar()
        End Using
        ' The UPDATE's row count is not consulted; the method returns True whenever no exception
        ' escapes.
        Return True
    End Function

    ''' <summary>The phase keeps exactly the responsible people listed; their other phases keep them too.</summary>
    Private Shared Sub Responsables(ByVal l As Datos.Lote, ByVal BE As Fases_BE)
        ' A null detalles leaves the phase's people untouched, while an empty list falls through
        ' and removes them all.
        If BE.detalles Is Nothing Then Return
        ' Only this phase's links are deleted, so a person linked to other phases keeps those
        ' links.
        l.Ejecutar("DELETE FROM fase_responsable_detalle WHERE idfase = @f", "@f", BE.IdFase)
        For Each d In BE.detalles
            ' The NOT EXISTS guard makes repeated ids harmless. For example, detalles holding
            ' idresponsable 5 twice writes one row.
            l.Ejecutar("INSERT INTO fase_responsable_detalle (idfase, idresponsable) SELECT @f, @r WHERE NOT EXISTS (SELECT 1 FROM fase_responsable_detalle " &
                       "WHERE idfase = @f AND idresponsable = @r)", "@f", BE.IdFase, "@r", d.idresponsable)
        Next
    End Sub

End Class
