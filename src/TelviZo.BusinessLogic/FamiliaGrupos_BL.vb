''' <summary>Groups, the fourth level of the product family (familia_grupo under a sub-line).</summary>
Public Class FamiliaGrupos_BL

    Private Const Clave As String = " WHERE idcategoria = @cat AND idlinea = @lin AND idsublinea = @sub"

    ''' <summary>
    ''' These are instance methods, not Shared, so callers need a FamiliaGrupos_BL object. Only
    ''' active groups are returned, ordered by name.
    ''' </summary>
    Public Function Lista_CB(ByVal IdCategoria As Object, ByVal IdLinea As Object, ByVal IdSubLinea As Object) As DataTable
        Return Datos.Tabla("SELECT idcategoria, idlinea, idsublinea, idgrupo, grupo, abreviado, secuencia_grupo FROM familia_grupo" & Clave & " AND codigo_estado = '01' ORDER BY grupo",
                           "@cat", CInt(Val(If(IdCategoria, 0))), "@lin", CInt(Val(If(IdLinea, 0))), "@sub", CInt(Val(If(IdSubLinea, 0))))
    End Function

    ''' <summary>
    ''' A sequence is unique only within one sub-line; the same number under another sub-line does
    ''' not count.
    ''' </summary>
    Public Function buscaSecuencia(ByVal IdCategoria As Integer, ByVal IdLinea As Integer, ByVal IdSubLinea As Object, ByVal Secuencia As Integer) As Boolean
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM familia_grupo" & Clave & " AND secuencia_grupo = @s", "@cat", IdCategoria, "@lin", IdLinea,
                                  "@sub", CInt(Val(If(IdSubLinea, 0))), "@s", Secuencia)) > 0
    End Function

    ''' <summary>
    ''' An empty Familia_Grupo_BE is returned when no row matches.
    ''' </summary>
    Public Function traerGrupoPorID(ByVal IdCategoria As Integer, ByVal IdLinea As Integer, ByVal IdSubLinea As Object, ByVal IdGrupo As Integer) As Familia_Grupo_BE
        Return If(Datos.Obtener(Of Familia_Grupo_BE)("SELECT * FROM familia_grupo" & Clave & " AND idgrupo = @g", "@cat", IdCategoria, "@lin", IdLinea,
                                                    "@sub", CInt(Val(If(IdSubLinea, 0))), "@g", IdGrupo), New Familia_Grupo_BE)
    End Function

    ''' <summary>Adds the group under its sub-line; returns the new idgrupo.</summary>
    Public Function Nuevo(ByVal BE As Familia_Grupo_BE) As Integer
        Using l As New Datos.Lote()
            ' The new idgrupo is the maximum within the sub-line plus one: groups 1, 2 and 4 give
            ' 5, and no groups give 1. It is read inside the same Lote just before the insert.
            BE.Idgrupo = CInt(l.Escalar("SELECT COALESCE(MAX(idgrupo), 0) + 1 FROM familia_grupo WHERE idcategoria = @Idcategoria AND idlinea = @Idlinea AND idsublinea = @IdsubLinea", Datos.DeBE(BE)))
            BE.IdAuditoria = l.Auditar(0, "CREACION")
            ' A null Codigo_Estado becomes '01'. The BE must already hold its category, line and
            ' sub-line ids.
            l.Ejecutar("INSERT INTO familia_grupo (idcategoria, idlinea, idsublinea, idgrupo, grupo, abreviado, secuencia_grupo, codigo_estado, usuario_comprador, idauditoria) " &
                       "VALUES (@Idcategoria, @Idlinea, @IdsubLinea, @Idgrupo, @Grupo, @Abreviado, @Secuencia_grupo, COALESCE(@Codigo_Estado, '01'), @Usuario_comprador, @IdAuditoria)", Datos.DeBE(BE))
            l.Confirmar()
            Return BE.Idgrupo
        End Using
    End Function

    Public Function Actualiza(ByVal BE As Familia_Grupo_BE) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            ' Only familia_grupo is updated. The audit id set just above is stored with the row.
            Dim n = l.Ejecutar("UPDATE familia_grupo SET grupo = @Grupo, abreviado = @Abreviado, secuencia_grupo = @Secuencia_grupo, codigo_estado = @Codigo_Estado, " &
                               "usuario_comprador = @Usuario_comprador, idauditoria = @IdAuditoria WHERE idcategoria = @Idcategoria AND idlinea = @Idlinea AND idsublinea = @IdsubLinea " &
                               "AND idgrupo = @Idgrupo", Datos.DeBE(BE))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

End Class
