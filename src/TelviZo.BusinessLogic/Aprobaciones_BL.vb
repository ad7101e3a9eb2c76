' Stores and reads the approval setup: rules by currency and amount whose levels name approver
' groups, the groups with their users and accounting accounts, and the approver types. The lookups
' join rules, levels, groups and group users through the shared Aprobadores query text, and most
' of them take only rules in state '01'. Annulment sets state '05' and keeps the row. Each save
' runs in one Datos.Lote in a fixed order: the audit entry first, then the header is inserted or
' updated, then the child rows (levels, or group users and accounts) are deleted and written again
' from the entity's lists, then Confirmar. The by-id readers load those same lists back, with
' levels in the sequence the writer gave them.
Imports System.Collections.Generic

''' <summary>Approval rules (aprobaciones: from an amount in a currency, levels of approver groups, each required or not),
''' the groups of approvers (grupo_aprobacion: users and the accounting accounts they approve) and the approver types.</summary>
Public Class Aprobaciones_BL

    ''' <summary>The approvers for an amount: the active rule of the currency with the least limit that covers it, one row per
    ''' user of each level's group (idaprobacion, idgrupo_aprobacion, nombre_grupo, nivel, requerido, codigo_usuario, usuario, email).</summary>
    Public Shared Function traerAprobadores(ByVal Importe As Object, ByVal Codigo_Moneda As String) As DataTable
        ' The subquery takes the smallest importe among the active, non-request, non-budget rules
        ' of the currency that is at least the amount. The outer query then returns every such
        ' rule at exactly that importe. Example: with limits 1000 and 5000, an amount of 1200
        ' gives the 5000 rule; an amount of 6000 finds no limit, so the subquery is null and no
        ' rows come back. A null flag counts as 'N'. Val reads only the leading number of the
        ' text, so Nothing or non-numeric text becomes 0 and picks the smallest limit.
        Return Datos.Tabla(Aprobadores & " WHERE a.codigo_estado = '01' AND a.codigo_moneda = @m AND COALESCE(a.flag_solicitud, 'N') = 'N' AND COALESCE(a.flag_ppto, 'N') = 'N' AND a.importe = " &
                           "(SELECT MIN(x.importe) FROM aprobaciones x WHERE x.codigo_estado = '01' AND x.codigo_moneda = @m AND x.importe >= @i " &
                           "AND COALESCE(x.flag_solicitud, 'N') = 'N' AND COALESCE(x.flag_ppto, 'N') = 'N') ORDER BY d.nivel, d.idgrupo_aprobacion, gu.codigo_usuario",
                           "@m", Codigo_Moneda, "@i", CDec(Val(If(Importe, 0).ToString())))
    End Function

    ''' <summary>The users of a group at a level, as traerAprobadores gives them.</summary>
    Public Shared Function traerAprobadoresServicios(ByVal IdGrupo As Integer, ByVal Nivel As Integer) As DataTable
        ' Filters by group and level across every active rule with no DISTINCT, so a user whose
        ' group sits at that level in two rules comes back twice.
        Return Datos.Tabla(Aprobadores & " WHERE d.idgrupo_aprobacion = @g AND d.nivel = @n AND a.codigo_estado = '01' ORDER BY gu.codigo_usuario", "@g", IdGrupo, "@n", Nivel)
    End Function

    ''' <summary>
    ''' The inner joins drop a level whose group has no users. The user join is a left join, so a
    ''' group user missing from usuario still comes back, with a null name and email.
    ''' </summary>
    Private Const Aprobadores As String = "SELECT a.idaprobacion, d.idgrupo_aprobacion, g.nombre_grupo, d.nivel, d.requerido, gu.codigo_usuario, u.nombre AS usuario, u.email " &
        "FROM aprobaciones a JOIN aprobaciones_detalle d ON d.idaprobacion = a.idaprobacion JOIN grupo_aprobacion g ON g.idgrupo_aprobacion = d.idgrupo_aprobacion " &
        "JOIN grupo_aprobacion_usuario gu ON gu.idgrupo_aprobacion = d.idgrupo_aprobacion LEFT JOIN usuario u ON u.codigo_usuario = gu.codigo_usuario"

    ''' <summary>The group and level that approve the order's accounts (grupo, nivel), lowest level first.</summary>
    Public Shared Function traerAprobadoresGrupoNivel(ByVal IdOrden As Object) As DataTable
        ' Goes from each order line's account to the groups that approve it, then to any level
        ' those groups hold in aprobaciones_detalle, with no filter on the rule's state. Lines
        ' whose account has no group add nothing, and DISTINCT collapses repeats.
        Return Datos.Tabla("SELECT DISTINCT c.idgrupo_aprobacion AS grupo, d.nivel FROM compras_orden_detalle o JOIN grupo_aprobacion_cuenta c ON c.cuenta = o.cuenta " &
                           "JOIN aprobaciones_detalle d ON d.idgrupo_aprobacion = c.idgrupo_aprobacion WHERE o.idorden = @id ORDER BY d.nivel", "@id", FilasCompras.Id(IdOrden))
    End Function

    ''' <summary>The rule with its levels; an empty entity when none.</summary>
    Public Shared Function traeAprobacionPoriD(ByVal IdAprobacion As Object) As Aprobaciones_BE
        Dim BE = Datos.Obtener(Of Aprobaciones_BE)("SELECT a.*, g.nombre_grupo FROM aprobaciones a LEFT JOIN grupo_aprobacion g ON g.idgrupo_aprobacion = a.idgrupo_aprobacion " &
                                                   "WHERE a.idaprobacion = @id", "@id", FilasCompras.Id(IdAprobacion))
        ' A missing rule yields a fresh entity, not Nothing.
        If BE Is Nothing Then Return New Aprobaciones_BE
        ' Levels come back ordered by secuencia_aprobacion, the position Niveles gave them, so a
        ' load followed by a save keeps their order.
        BE.Detalles = Datos.Lista(Of Aprobaciones_BE.AprobacionesDetalle_BE)("SELECT * FROM aprobaciones_detalle WHERE idaprobacion = @id ORDER BY secuencia_aprobacion", "@id", BE.Idaprobacion)
        Return BE
    End Function

    ''' <summary>The rules (idaprobacion, glosa, importe, moneda, nombre_grupo of the first level, requerido).</summary>
    Public Shared Function traerAprobaciones() As DataTable
        ' nombre_grupo joins the group names of all the rule's levels with commas, in no set
        ' order, and requerido counts the levels marked 'S'. A company id of 0 lists the rules of
        ' every company.
        Return Datos.Tabla("SELECT a.idaprobacion, a.glosa, a.importe, a.codigo_moneda, m.moneda, a.flag_secuencia, a.flag_solicitud, a.flag_ppto, a.idauditoria, " &
                           "(SELECT STRING_AGG(g.nombre_grupo, ', ') FROM aprobaciones_detalle d JOIN grupo_aprobacion g ON g.idgrupo_aprobacion = d.idgrupo_aprobacion WHERE d.idaprobacion = a.idaprobacion) AS nombre_grupo, " &
                           "(SELECT COUNT(*) FROM aprobaciones_detalle d WHERE d.idaprobacion = a.idaprobacion AND d.requerido = 'S') AS requerido " &
                           "FROM aprobaciones a LEFT JOIN moneda m ON m.codigo_moneda = a.codigo_moneda WHERE a.codigo_estado = '01' AND (a.idempresa = @e OR @e = 0) ORDER BY a.codigo_moneda, a.importe",
                           "@e", Datos.IdEmpresa())
    End Function

    Public Shared Function traerDetalleAprobaciones(ByVal IdAprobacion As Object) As DataTable
        ' Ordered by level, then by sequence within a level.
        Return Datos.Tabla("SELECT d.idaprobacion, d.secuencia_aprobacion, d.idgrupo_aprobacion, g.nombre_grupo, d.nivel, d.requerido, d.no_requerido, d.tipo_aprobador FROM aprobaciones_detalle d " &
                           "LEFT JOIN grupo_aprobacion g ON g.idgrupo_aprobacion = d.idgrupo_aprobacion WHERE d.idaprobacion = @id ORDER BY d.nivel, d.secuencia_aprobacion", "@id", FilasCompras.Id(IdAprobacion))
    End Function

    Public Shared Function nuevo(ByVal BE As Aprobaciones_BE) As Boolean
        Using l As New Datos.Lote()
            ' The audit entry is written first so that its id is already in BE when DeBE reads the
            ' insert's parameters from the entity.
            BE.Idauditoria = l.Auditar(BE.Idauditoria, "CREACION")
            ' Insertar returns the new key, which Niveles needs as the parent id. Null flags and a
            ' null state fall back to 'N' and '01'.
            BE.Idaprobacion = l.Insertar("INSERT INTO aprobaciones (glosa, idempresa, idgrupo_aprobacion, codigo_moneda, importe, flag_secuencia, flag_solicitud, flag_ppto, codigo_estado, idauditoria) " &
                                         "VALUES (@Glosa, @Idempresa, @Idgrupo_aprobacion, @Codigo_moneda, @Importe, COALESCE(@Flag_secuencia, 'N'), COALESCE(@Flag_solicitud, 'N'), " &
                                         "COALESCE(@Flag_ppto, 'N'), COALESCE(@Codigo_estado, '01'), @Idauditoria)", Datos.DeBE(BE))
            Niveles(l, BE)
            l.Confirmar()
        End Using
        Return BE.Idaprobacion > 0
    End Function

    Public Shared Function actualiza(ByVal BE As Aprobaciones_BE) As Boolean
        Using l As New Datos.Lote()
            BE.Idauditoria = l.Auditar(BE.Idauditoria, "MODIFICACION")
            ' If no rule has this id, the method returns before touching the levels or confirming.
            ' A null flag_secuencia resets to 'N', while null flag_solicitud and flag_ppto keep
            ' the stored values. idgrupo_aprobacion and codigo_estado are not changed here.
            If l.Ejecutar("UPDATE aprobaciones SET glosa = @Glosa, idempresa = @Idempresa, codigo_moneda = @Codigo_moneda, importe = @Importe, flag_secuencia = COALESCE(@Flag_secuencia, 'N'), " &
                          "flag_solicitud = COALESCE(@Flag_solicitud, flag_solicitud), flag_ppto = COALESCE(@Flag_ppto, flag_ppto), idauditoria = @Idauditoria WHERE idaprobacion = @Idaprobacion",
                          Datos.DeBE(BE)) = 0 Then Return False
            ' Levels are replaced wholesale: all are deleted and Niveles writes the entity's list
            ' again, renumbering the sequence. With Detalles Nothing, the rule ends with no
            ' levels.
            l.Ejecutar("DELETE FROM aprobaciones_detalle WHERE idaprobacion = @id", "@id", BE.Idaprobacion)
            Niveles(l, BE)
            l.Confirmar()
        End Using
        Return True
    End Function

    Private Shared Sub Niveles(ByVal l As Datos.Lote, ByVal BE As Aprobaciones_BE)
        ' With no list, no levels are written; a rule created this way has none.
        If BE.Detalles Is Nothing Then Return
        ' n is the 1-based position in the list and becomes secuencia_aprobacion; for example, the
        ' third entry gets 3 whatever its Nivel.
        Dim n = 0
        For Each d In BE.Detalles
            n += 1
            ' Each level's own fields come from DeBE of the detail, with the parent id and
            ' position added. Requerido defaults to 'S' and No_requerido to 'N' when null.
            l.Ejecutar("INSERT INTO aprobaciones_detalle (idaprobacion, secuencia_aprobacion, nivel, idgrupo_aprobacion, codigo_usuario, requerido, no_requerido, tipo_aprobador) " &
                       "VALUES (@id, @n, @Nivel, @Idgrupo_aprobacion, @Codigo_usuario, COALESCE(@Requerido, 'S'), COALESCE(@No_requerido, 'N'), @Tipo_aprobador)", Datos.DeBE(d, "@id", BE.Idaprobacion, "@n", n))
        Next
    End Sub

    Public Shared Function anular(ByVal IdAprobacion As Object) As Boolean
        ' Marking state '05' removes the rule from every lookup here that requires '01'. The
        ' result is true when a row changed.
        Return Datos.Ejecutar("UPDATE aprobaciones SET codigo_estado = '05' WHERE idaprobacion = @id", "@id", FilasCompras.Id(IdAprobacion)) > 0
    End Function

    ''' <summary>The active groups (idgrupo_aprobacion, nombre_grupo, nombre).</summary>
    Public Shared Function traerCabecerasGrupoAprobaciones() As DataTable
        ' The group id and name are also returned under the column names idaprobacion and nombre.
        Return Datos.Tabla("SELECT g.idgrupo_aprobacion, g.nombre_grupo, g.nombre_grupo AS nombre, g.idgrupo_aprobacion AS idaprobacion FROM grupo_aprobacion g " &
                           "WHERE g.codigo_estado = '01' ORDER BY g.nombre_grupo")
    End Function

    ''' <summary>The group's users (codigo_usuario, nombre).</summary>
    Public Shared Function traerDetalleGrupoAprobacion(ByVal IdGrupo As Object) As DataTable
        Return Datos.Tabla("SELECT gu.idgrupo_aprobacion, gu.codigo_usuario, u.nombre FROM grupo_aprobacion_usuario gu LEFT JOIN usuario u ON u.codigo_usuario = gu.codigo_usuario " &
                           "WHERE gu.idgrupo_aprobacion = @g ORDER BY gu.codigo_usuario", "@g", FilasCompras.Id(IdGrupo))
    End Function

    ''' <summary>The accounts the group approves (cuenta, idplancontable, descripcion).</summary>
    Public Shared Function traerCuentasContablesPorGrupo(ByVal IdGrupo As Object) As DataTable
        Return Datos.Tabla("SELECT c.idgrupo_aprobacion, c.cuenta, c.idplancontable FROM grupo_aprobacion_cuenta c WHERE c.idgrupo_aprobacion = @g ORDER BY c.cuenta",
                           "@g", FilasCompras.Id(IdGrupo))
    End Function

    Public Shared Function traerGrupoAprobacionPorID(ByVal IdGrupo As Object) As Aprobaciones_BE
        Dim BE = Datos.Obtener(Of Aprobaciones_BE)("SELECT * FROM grupo_aprobacion WHERE idgrupo_aprobacion = @g", "@g", FilasCompras.Id(IdGrupo))
        ' A missing group yields a fresh entity whose user and account lists stay unloaded.
        If BE Is Nothing Then Return New Aprobaciones_BE
        ' Users and accounts are loaded into the same lists Miembros writes, so a read, edit and
        ' save keeps them.
        BE.Grupos = Datos.Lista(Of Aprobaciones_BE.AprobacionesGrupos_BE)("SELECT idgrupo_aprobacion, codigo_usuario FROM grupo_aprobacion_usuario WHERE idgrupo_aprobacion = @g", "@g", BE.Idgrupo_aprobacion)
        BE.Cuentas_contables = Datos.Lista(Of Aprobaciones_BE.AprobacionCuentaContable_BE)("SELECT idgrupo_aprobacion, cuenta FROM grupo_aprobacion_cuenta WHERE idgrupo_aprobacion = @g", "@g", BE.Idgrupo_aprobacion)
        Return BE
    End Function

    Public Shared Function nuevoGrupoAprobador(ByVal BE As Aprobaciones_BE) As Boolean
        Using l As New Datos.Lote()
            BE.Idauditoria = l.Auditar(BE.Idauditoria, "CREACION")
            ' Same order as nuevo: the audit id first, then the insert returns the group key that
            ' Miembros uses for the child rows.
            BE.Idgrupo_aprobacion = l.Insertar("INSERT INTO grupo_aprobacion (nombre_grupo, idempresa, idauditoria) VALUES (@Nombre_grupo, @Idempresa, @Idauditoria)", Datos.DeBE(BE))
            Miembros(l, BE)
            l.Confirmar()
        End Using
        Return BE.Idgrupo_aprobacion > 0
    End Function

    Public Shared Function actualizaGrupoAprobador(ByVal BE As Aprobaciones_BE) As Boolean
        Using l As New Datos.Lote()
            BE.Idauditoria = l.Auditar(BE.Idauditoria, "MODIFICACION")
            ' A group id with no row returns False before any user or account is deleted.
            If l.Ejecutar("UPDATE grupo_aprobacion SET nombre_grupo = @Nombre_grupo, idauditoria = @Idauditoria WHERE idgrupo_aprobacion = @Idgrupo_aprobacion", Datos.DeBE(BE)) = 0 Then Return False
            ' Users and accounts are replaced from the entity's lists. If Grupos or
            ' Cuentas_contables is Nothing, that set is left empty.
            l.Ejecutar("DELETE FROM grupo_aprobacion_usuario WHERE idgrupo_aprobacion = @g", "@g", BE.Idgrupo_aprobacion)
            l.Ejecutar("DELETE FROM grupo_aprobacion_cuenta WHERE idgrupo_aprobacion = @g", "@g", BE.Idgrupo_aprobacion)
            Miembros(l, BE)
            l.Confirmar()
        End Using
        Return True
    End Function

    Private Shared Sub Miembros(ByVal l As Datos.Lote, ByVal BE As Aprobaciones_BE)
        If BE.Grupos IsNot Nothing Then
            For Each g In BE.Grupos
                ' ON CONFLICT DO NOTHING skips a row that would break a unique constraint, so a
                ' user listed twice does not stop the batch wherever such a constraint exists.
                l.Ejecutar("INSERT INTO grupo_aprobacion_usuario (idgrupo_aprobacion, codigo_usuario) VALUES (@g, @u) ON CONFLICT DO NOTHING", "@g", BE.Idgrupo_aprobacion, "@u", g.Codigo_usuario)
            Next
        End If
        If BE.Cuentas_contables IsNot Nothing Then
            For Each c In BE.Cuentas_contables
                ' Accounts follow the same rule. These account rows are what buscarCuentaContable
                ' and traerAprobadoresGrupoNivel match against.
                l.Ejecutar("INSERT INTO grupo_aprobacion_cuenta (idgrupo_aprobacion, cuenta) VALUES (@g, @c) ON CONFLICT DO NOTHING", "@g", BE.Idgrupo_aprobacion, "@c", c.Cuenta)
            Next
        End If
    End Sub

    ''' <summary>The rules that use the group ("" when none): a group in use can't be annulled.</summary>
    Public Shared Function buscarGrupoenAprobacion(ByVal IdGrupo As Object) As String
        ' Only active rules count, so a group used only by annulled rules gives "". DISTINCT names
        ' each rule once.
        Dim dt = Datos.Tabla("SELECT DISTINCT a.glosa FROM aprobaciones a JOIN aprobaciones_detalle d ON d.idaprobacion = a.idaprobacion WHERE d.idgrupo_aprobacion = @g AND a.codigo_estado = '01'",
                             "@g", FilasCompras.Id(IdGrupo))
        Return String.Join(", ", dt.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
    End Function

    Public Shared Function anulaGrupoAprobacion(ByVal IdGrupo As Object) As Boolean
        ' Sets state '05' without checking whether the group is in use, so buscarGrupoenAprobacion
        ' has to be consulted before this call.
        Return Datos.Ejecutar("UPDATE grupo_aprobacion SET codigo_estado = '05' WHERE idgrupo_aprobacion = @g", "@g", FilasCompras.Id(IdGrupo)) > 0
    End Function

    ''' <summary>The group that approves purchases charged to the account (Idgrupo_aprobacion 0 when none).</summary>
    Public Shared Function buscarCuentaContable(ByVal Cuenta As Object) As Aprobaciones_BE.AprobacionCuentaContable_BE
        ' Only active groups match. When several hold the account, ordering by group id puts the
        ' lowest first. No match gives a fresh entity.
        Return If(Datos.Obtener(Of Aprobaciones_BE.AprobacionCuentaContable_BE)("SELECT c.cuenta, c.idgrupo_aprobacion FROM grupo_aprobacion_cuenta c JOIN grupo_aprobacion g " &
                  "ON g.idgrupo_aprobacion = c.idgrupo_aprobacion WHERE c.cuenta = @c AND g.codigo_estado = '01' ORDER BY c.idgrupo_aprobacion", "@c", CStr(If(Cuenta, ""))),
                  New Aprobaciones_BE.AprobacionCuentaContable_BE)
    End Function

    Public Shared Function traerTipoAprobador(ByVal Id As Object) As Aprobaciones_BE.AprobacionesTipo_BE
        ' When no type has the id, a fresh entity is returned.
        Return If(Datos.Obtener(Of Aprobaciones_BE.AprobacionesTipo_BE)("SELECT * FROM aprobaciones_tipo WHERE idtipo_aprobacion = @id", "@id", FilasCompras.Id(Id)),
                  New Aprobaciones_BE.AprobacionesTipo_BE)
    End Function

    Public Shared Function nuevoTipoAprobador(ByVal BE As Aprobaciones_BE.AprobacionesTipo_BE) As Boolean
        ' The new key is stored on BE, and the result is true when that key is positive.
        BE.Idtipo_aprobacion = Datos.Insertar("INSERT INTO aprobaciones_tipo (descripcion, peso) VALUES (@Descripcion, @Peso)", Datos.DeBE(BE))
        Return BE.Idtipo_aprobacion > 0
    End Function

    Public Shared Function actualizarTipoAprobador(ByVal BE As Aprobaciones_BE.AprobacionesTipo_BE) As Boolean
        Return Datos.Ejecutar("UPDATE aprobaciones_tipo SET descripcion = @Descripcion, peso = @Peso WHERE idtipo_aprobacion = @Idtipo_aprobacion", Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>Active users whose post is a designer's (codigo_usuario, nombre); Filtro is given SQL over u.</summary>
    Public Shared Function traerDisenadores(ByVal Filtro As String) As DataTable
        ' cargo must contain DISE anywhere in it. Filtro is appended as further conditions before
        ' the ordering.
        Return Datos.Tabla("SELECT u.codigo_usuario, u.nombre FROM usuario u WHERE u.codigo_estado = '01' AND u.cargo LIKE '%DISE%'" & Datos.Filtro(Filtro) & " ORDER BY u.nombre")
    End Function

    ''' <summary>The users of the budget group (codigo_usuario).</summary>
    Public Function traerUsuariosPPTO(ByVal IdGrupo As Object) As DataTable
        ' An instance method that returns the same rows as traerDetalleGrupoAprobacion, nombre
        ' included.
        Return traerDetalleGrupoAprobacion(IdGrupo)
    End Function

    ''' <summary>The users of the groups of the active rules for purchase requests (codigo_usuario).</summary>
    Public Function traerUsuariosSolicitudes() As DataTable
        ' flag_solicitud must be exactly 'S', so a null flag does not match. DISTINCT lists a user
        ' who belongs to several groups once.
        Return Datos.Tabla("SELECT DISTINCT gu.codigo_usuario FROM aprobaciones a JOIN aprobaciones_detalle d ON d.idaprobacion = a.idaprobacion " &
                           "JOIN grupo_aprobacion_usuario gu ON gu.idgrupo_aprobacion = d.idgrupo_aprobacion WHERE a.codigo_estado = '01' AND a.flag_solicitud = 'S' ORDER BY gu.codigo_usuario")
    End Function

End Class
