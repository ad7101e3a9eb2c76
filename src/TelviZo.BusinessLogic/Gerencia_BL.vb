''' <summary>Managements of the company (table gerencia).</summary>
Public Class Gerencia_BL

    ''' <summary>Every row (IDGERENCIA, GERENCIA, idauditoria); Filtro is given SQL.</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        ' Filtro goes through Datos.Filtro after "WHERE 1 = 1". The upper-case aliases are the
        ' column names callers read.
        Return Datos.Tabla("SELECT idgerencia AS IDGERENCIA, gerencia AS GERENCIA, idauditoria FROM gerencia WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY gerencia")
    End Function

    Public Shared Function Obtener(ByVal Id As Integer) As Mantenimiento_BE.GerenciaBE
        ' The aliases match the entity's property names, IdGerencia and Gerencia, for the mapping
        ' into GerenciaBE.
        Return Datos.Obtener(Of Mantenimiento_BE.GerenciaBE)("SELECT idgerencia AS IdGerencia, gerencia AS Gerencia, idauditoria FROM gerencia WHERE idgerencia = @id", "@id", Id)
    End Function

    Public Shared Function Nuevo(ByVal BE As Mantenimiento_BE.GerenciaBE) As Boolean
        ' The audit is made from BE's current IdAuditoria before the insert, so DeBE(BE) sends its
        ' result.
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        ' The generated id is written back to BE, and the result is true only when that id is
        ' positive.
        BE.IdGerencia = Datos.Insertar("INSERT INTO gerencia (gerencia, idauditoria) VALUES (@Gerencia, @IdAuditoria)", Datos.DeBE(BE))
        Return BE.IdGerencia > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Mantenimiento_BE.GerenciaBE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        Return Datos.Ejecutar("UPDATE gerencia SET gerencia = @Gerencia, idauditoria = @IdAuditoria WHERE idgerencia = @IdGerencia", Datos.DeBE(BE)) > 0
    End Function

End Class
