''' <summary>People responsible for the phases of product development (table fase_responsable).</summary>
Public Class Responsable_BL

    ''' <summary>
    ''' Lists every responsible person in any state, ordered by name; the IdFase and IdAuditoria
    ''' aliases fix the casing of those two columns for whoever binds the table.
    ''' </summary>
    Public Shared Function Listar_Todos() As DataTable
        Return Datos.Tabla("SELECT idresponsable, idfase AS IdFase, responsable, codigo_estado, idauditoria AS IdAuditoria FROM fase_responsable ORDER BY responsable")
    End Function

    ''' <summary>Active people for combos (idresponsable, responsable).</summary>
    Public Shared Function Listar_CB() As DataTable
        ' Only rows in state '01' are offered, so people in other states drop out of the combos
        ' but stay in Listar_Todos.
        Return Datos.Tabla("SELECT idresponsable, responsable FROM fase_responsable WHERE codigo_estado = '01' ORDER BY responsable")
    End Function

    Public Shared Function Obtener(ByVal IdResponsable As Integer) As Fase_Responsable_BE
        Return Datos.Obtener(Of Fase_Responsable_BE)("SELECT idresponsable, idfase, responsable, codigo_estado, idauditoria FROM fase_responsable WHERE idresponsable = @id", "@id", IdResponsable)
    End Function

    Public Shared Function Nuevo(ByVal BE As Fase_Responsable_BE) As Boolean
        ' The audit id returned by Datos.Auditar is written back into BE first, because
        ' Datos.DeBE(BE) builds the insert's @idauditoria from the entity.
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        ' When BE carries no state, COALESCE stores '01'; the generated id goes back into BE, and
        ' success is judged by it being positive.
        BE.idresponsable = Datos.Insertar("INSERT INTO fase_responsable (idfase, responsable, codigo_estado, idauditoria) VALUES (@IdFase, @responsable, COALESCE(@codigo_estado, '01'), @idauditoria)",
                                          Datos.DeBE(BE))
        Return BE.idresponsable > 0
    End Function

    Public Shared Function actualiza(ByVal BE As Fase_Responsable_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        ' COALESCE keeps the stored state when BE's is null; a missing idresponsable updates no
        ' row and returns False.
        Return Datos.Ejecutar("UPDATE fase_responsable SET idfase = @IdFase, responsable = @responsable, codigo_estado = COALESCE(@codigo_estado, codigo_estado), idauditoria = @IdAuditoria WHERE idresponsable = @idresponsable",
                              Datos.DeBE(BE)) > 0
    End Function

End Class
