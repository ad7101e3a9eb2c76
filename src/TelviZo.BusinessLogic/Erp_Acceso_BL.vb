''' <summary>Grants of programs and access types to groups or users (erp_acceso, lines in erp_acceso_detalle).</summary>
Public Class Erp_Acceso_BL

    ''' <summary>One row per grant and program (idacceso, grupo, codigo_usuario, programa, modulo, idauditoria).</summary>
    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return Datos.Tabla("SELECT DISTINCT a.idacceso, COALESCE(g.grupo, a.codigo_usuario) AS grupo, a.codigo_usuario, COALESCE(p.programa, '(TODOS)') AS programa, d.idmodulo AS modulo, a.idauditoria " &
                           "FROM erp_acceso a LEFT JOIN erp_grupo g ON g.idgrupo = a.idgrupo " &
                           "LEFT JOIN erp_acceso_detalle d ON d.idacceso = a.idacceso LEFT JOIN erp_programa p ON p.codigo = d.codigo ORDER BY a.idacceso")
    End Function

    Public Shared Function Elimina(ByVal IdAcceso As Integer) As Boolean
        ' The lines are deleted before their header inside one Lote. Confirmar runs only after
        ' both deletes.
        Using l As New Datos.Lote
            l.Ejecutar("DELETE FROM erp_acceso_detalle WHERE idacceso = @id", "@id", IdAcceso)
            Dim n = l.Ejecutar("DELETE FROM erp_acceso WHERE idacceso = @id", "@id", IdAcceso)
            l.Confirmar()
            ' The result reflects only the header delete: lines without a header row give False.
            Return n > 0
        End Using
    End Function

    ''' <summary>The grant with its lines.</summary>
    Public Shared Function Obtener(ByVal IdAcceso As Integer) As Erp_Acceso_BE
        ' When Datos.Obtener gives Nothing, a fresh Erp_Acceso_BE is used instead, so Detalles can
        ' still be assigned on the next line.
        Dim BE = If(Datos.Obtener(Of Erp_Acceso_BE)("SELECT idacceso, idgrupo, codigo_usuario, idauditoria FROM erp_acceso WHERE idacceso = @id", "@id", IdAcceso), New Erp_Acceso_BE)
        ' tipo_acceso is aliased TipoAcceso, which is the name Grabar binds back as @TipoAcceso.
        BE.Detalles = Datos.Lista(Of Erp_Acceso_BE.DetalleBE)("SELECT idmodulo, codigo, tipo_acceso AS TipoAcceso FROM erp_acceso_detalle WHERE idacceso = @id", "@id", IdAcceso)
        Return BE
    End Function

    ''' <summary>Every program of the module (all when IdModulo is 0) with the access types it offers (erp_programa_detalle: those its screens check); ok marks those the grant holds.</summary>
    Public Shared Function Listar_Programas(ByVal IdAcceso As Integer, ByVal IdModulo As Integer) As DataTable
        ' Builds a derived table from the eTipoAcceso enum, one SELECT per member joined by UNION
        ' ALL. For example, a member with value 3 yields SELECT 3 AS tipo_acceso, '<member name>'
        ' AS acceso. The SQL text comes only from enum values and names.
        Dim tipos = String.Join(" UNION ALL ", Array.ConvertAll(CType([Enum].GetValues(GetType(Definiciones.eTipoAcceso)), Definiciones.eTipoAcceso()),
                                Function(t) "SELECT " & CInt(t) & " AS tipo_acceso, '" & t.ToString() & "' AS acceso"))
        ' The inner joins keep only program and access-type pairs that are both listed in
        ' erp_programa_detalle and present in the enum. The LEFT JOIN to the grant's own lines
        ' sets ok to 1 where the grant holds the pair. @m = 0 turns off the module condition. The
        ' ok column is then passed to Datos.Booleano.
        Return Datos.Booleano(Datos.Tabla("SELECT CASE WHEN d.codigo IS NULL THEN 0 ELSE 1 END AS ok, p.codigo, p.programa, t.tipo_acceso, t.acceso, COALESCE(p.idmodulo, 0) AS idmodulo " &
            "FROM erp_programa p INNER JOIN erp_programa_detalle pd ON pd.codigo = p.codigo INNER JOIN (" & tipos & ") t ON t.tipo_acceso = pd.idacceso LEFT JOIN erp_acceso_detalle d ON d.idacceso = @id AND d.codigo = p.codigo AND d.tipo_acceso = t.tipo_acceso " &
            "WHERE (@m = 0 OR p.idmodulo = @m) ORDER BY p.programa, t.tipo_acceso", "@id", IdAcceso, "@m", IdModulo), "ok")
    End Function

    ''' <summary>Saves the grant (new when IdAcceso is 0) and its lines; returns its id.</summary>
    Public Shared Function Grabar(ByVal BE As Erp_Acceso_BE) As Integer
        ' Every write of one save goes through the same Lote, and Confirmar is called only at the
        ' end.
        Using l As New Datos.Lote
            ' The audit action is chosen from IdAcceso: 0 gives CREACION, anything else gives
            ' MODIFICACION.
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, If(BE.IdAcceso = 0, "CREACION", "MODIFICACION"))
            If BE.IdAcceso = 0 Then
                ' The new id is stored on BE before the lines are written, because each line
                ' insert binds it as @id.
                BE.IdAcceso = l.Insertar("INSERT INTO erp_acceso (idgrupo, codigo_usuario, idauditoria) VALUES (@IdGrupo, @Codigo_Usuario, @IdAuditoria)", Datos.DeBE(BE))
            Else
                l.Ejecutar("UPDATE erp_acceso SET idgrupo = @IdGrupo, codigo_usuario = @Codigo_Usuario, idauditoria = @IdAuditoria WHERE idacceso = @IdAcceso", Datos.DeBE(BE))
            End If
            ' Lines are replaced wholesale: all stored lines are deleted, then Detalles is
            ' reinserted. An empty Detalles leaves the grant with no lines.
            l.Ejecutar("DELETE FROM erp_acceso_detalle WHERE idacceso = @id", "@id", BE.IdAcceso)
            For Each d In BE.Detalles
                ' Datos.DeBE(d, "@id", BE.IdAcceso) binds the line's own values plus the header
                ' id.
                l.Ejecutar("INSERT INTO erp_acceso_detalle (idacceso, idmodulo, codigo, tipo_acceso) VALUES (@id, @IdModulo, @Codigo, @TipoAcceso)", Datos.DeBE(d, "@id", BE.IdAcceso))
            Next
            l.Confirmar()
        End Using
        ' For a new grant this is the id just inserted.
        Return BE.IdAcceso
    End Function

End Class
