''' <summary>Reasons for consumption vouchers (vales_motivo).</summary>
Public Class ValesMotivo_BL

    Public Function nuevo(ByVal BE As ValesMotivo_BE) As Boolean
        ' A new reason starts a fresh audit record from 0. A missing codigo_estado becomes '01' in
        ' the insert.
        BE.idauditoria = Datos.Auditar(0, "CREACION")
        BE.idmotivo = Datos.Insertar("INSERT INTO vales_motivo (motivo, codigo_estado, idauditoria) VALUES (@motivo, COALESCE(@codigo_estado, '01'), @idauditoria)", Datos.DeBE(BE))
        ' Success is judged by the id that Insertar returned being positive.
        Return BE.idmotivo > 0
    End Function

    Public Function actualizar(ByVal BE As ValesMotivo_BE) As Boolean
        BE.idauditoria = Datos.Auditar(BE.idauditoria, "MODIFICACION")
        ' COALESCE keeps the stored state when BE brings none. Returns False when no row has the
        ' idmotivo.
        Return Datos.Ejecutar("UPDATE vales_motivo SET motivo = @motivo, codigo_estado = COALESCE(@codigo_estado, codigo_estado), idauditoria = @idauditoria WHERE idmotivo = @idmotivo",
                              Datos.DeBE(BE)) > 0
    End Function

    Public Function anula(ByVal IdMotivo As Object, ByVal IdAuditoria As Object) As Boolean
        Dim a = Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULACION")
        ' Annulling sets state '05' and keeps the row.
        Return Datos.Ejecutar("UPDATE vales_motivo SET codigo_estado = '05', idauditoria = @a WHERE idmotivo = @id", "@a", a, "@id", CInt(Val(If(IdMotivo, 0)))) > 0
    End Function

    ''' <summary>Deletes the reason unless a voucher uses it.</summary>
    Public Function eliminar(ByVal IdMotivo As Object) As Boolean
        ' False covers both an unknown id and a reason still used by a voucher.
        Return Datos.Ejecutar("DELETE FROM vales_motivo WHERE idmotivo = @id AND NOT EXISTS (SELECT 1 FROM vales_consumo v WHERE v.idmotivo = @id)",
                              "@id", CInt(Val(If(IdMotivo, 0)))) > 0
    End Function

    Public Function traerPorID(ByVal IdMotivo As Object) As ValesMotivo_BE
        ' An empty ValesMotivo_BE, not Nothing, comes back when not found.
        Return If(Datos.Obtener(Of ValesMotivo_BE)("SELECT idmotivo, motivo, codigo_estado, idauditoria FROM vales_motivo WHERE idmotivo = @id", "@id", CInt(Val(If(IdMotivo, 0)))), New ValesMotivo_BE)
    End Function

    ''' <summary>All reasons; the two arguments (the screen passes Nothing) filter by state and by given SQL text when set.</summary>
    Public Function traerTodos(ByVal Codigo_Estado As Object, ByVal Filtro As Object) As DataTable
        ' DBNull is passed as Nothing. With no state given, the CAST test lets every state
        ' through.
        Return Datos.Tabla("SELECT m.idmotivo, m.motivo, m.codigo_estado, e.estado, m.idauditoria FROM vales_motivo m LEFT JOIN estado e ON e.codigo_estado = m.codigo_estado " &
                           "WHERE (CAST(@e AS varchar(2)) IS NULL OR m.codigo_estado = @e)" & Datos.Filtro(Filtro) & " ORDER BY m.idmotivo", "@e", If(IsDBNull(Codigo_Estado), Nothing, Codigo_Estado))
    End Function

End Class
