''' <summary>Groups of users (erp_grupo, members in erp_grupo_usuario).</summary>
Public Class Erp_Grupo_BL

    ''' <summary>Groups with their users (idgrupo, grupo, codigo_estado as the number 1 active / 2 inactive that Grupos' Activo check takes, idauditoria, codigo_usuario, nombre, cargo);
    ''' Filtro is given SQL over a (group) and c (user).</summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal Filtro As String) As DataTable
        ' An idestado of 1 maps to 1 and any other value maps to 2. The LEFT JOINs give one row
        ' per member, and a group with no members appears once with null user columns. Filtro is
        ' appended after WHERE 1 = 1.
        Return Datos.Tabla("SELECT a.idgrupo, a.grupo, a.obs, CASE WHEN a.idestado = 1 THEN 1 ELSE 2 END AS codigo_estado, a.idauditoria, " &
                           "c.codigo_usuario, c.nombre, c.cargo FROM erp_grupo a LEFT JOIN erp_grupo_usuario b ON b.idgrupo = a.idgrupo " &
                           "LEFT JOIN usuario c ON c.codigo_usuario = b.codigo_usuario WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.grupo, c.nombre")
    End Function

    Public Shared Function Listar_Todos_Detalles(ByVal IdGrupo As Integer) As DataTable
        ' Because of the inner join, members whose codigo_usuario has no usuario row are not
        ' returned.
        Return Datos.Tabla("SELECT b.codigo_usuario, c.nombre, c.cargo FROM erp_grupo_usuario b INNER JOIN usuario c ON c.codigo_usuario = b.codigo_usuario " &
                           "WHERE b.idgrupo = @id ORDER BY c.nombre", "@id", IdGrupo)
    End Function

    Public Shared Function Obtener(ByVal IdGrupo As Integer) As Erp_Grupo_BE
        ' The result is returned as is, with no empty-object fallback.
        Return Datos.Obtener(Of Erp_Grupo_BE)("SELECT idgrupo, grupo, obs, idestado, idauditoria FROM erp_grupo WHERE idgrupo = @id", "@id", IdGrupo)
    End Function

    Public Shared Function Nuevo(ByVal BE As Erp_Grupo_BE) As Boolean
        ' The audit id is taken before the Lote opens, so it is not part of the group's writes.
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        Using l As New Datos.Lote
            ' IdGrupo is set before GrabarDetalles, which keys every membership on it.
            BE.IdGrupo = l.Insertar("INSERT INTO erp_grupo (grupo, obs, idestado, idauditoria) VALUES (@Grupo, @Obs, @IdEstado, @IdAuditoria)", Datos.DeBE(BE))
            GrabarDetalles(l, BE)
            l.Confirmar()
        End Using
        ' Nuevo has no failure path of its own: True is returned whenever Confirmar is reached.
        Return True
    End Function

    Public Shared Function Actualiza(ByVal BE As Erp_Grupo_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        Using l As New Datos.Lote
            ' When no group row matched, this returns False before the members are written or
            ' Confirmar is called.
            If l.Ejecutar("UPDATE erp_grupo SET grupo = @Grupo, obs = @Obs, idestado = @IdEstado, idauditoria = @IdAuditoria WHERE idgrupo = @IdGrupo", Datos.DeBE(BE)) = 0 Then Return False
            GrabarDetalles(l, BE)
            l.Confirmar()
        End Using
        Return True
    End Function

    Private Shared Sub GrabarDetalles(ByVal l As Datos.Lote, ByVal BE As Erp_Grupo_BE)
        ' A null Detalles leaves the stored memberships untouched. An empty list clears them
        ' through the delete below.
        If BE.Detalles Is Nothing Then Exit Sub
        ' Memberships are replaced as a whole: delete, then reinsert each Codigo_Usuario.
        l.Ejecutar("DELETE FROM erp_grupo_usuario WHERE idgrupo = @id", "@id", BE.IdGrupo)
        For Each d In BE.Detalles
            l.Ejecutar("INSERT INTO erp_grupo_usuario (idgrupo, codigo_usuario) VALUES (@id, @u)", "@id", BE.IdGrupo, "@u", d.Codigo_Usuario)
        Next
    End Sub

    Public Shared Function Elimina(ByVal IdGrupo As Integer) As Boolean
        Using l As New Datos.Lote
            ' Rows are deleted children first: the grant lines, then the grants, then the
            ' memberships, then the group. The result depends only on the last delete.
            l.Ejecutar("DELETE FROM erp_acceso_detalle WHERE idacceso IN (SELECT idacceso FROM erp_acceso WHERE idgrupo = @id)", "@id", IdGrupo)
            l.Ejecutar("DELETE FROM erp_acceso WHERE idgrupo = @id", "@id", IdGrupo)
            l.Ejecutar("DELETE FROM erp_grupo_usuario WHERE idgrupo = @id", "@id", IdGrupo)
            Dim n = l.Ejecutar("DELETE FROM erp_grupo WHERE idgrupo = @id", "@id", IdGrupo)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

End Class
