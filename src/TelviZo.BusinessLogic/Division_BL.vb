''' <summary>Divisions of the company (table division).</summary>
Public Class Division_BL

    ''' <summary>Every row (IDDIVISION, DIVISION, idauditoria); Filtro is given SQL.</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        ' WHERE 1 = 1 lets the text from Datos.Filtro be appended as further conditions. The
        ' upper-case aliases name the grid columns.
        Return Datos.Tabla("SELECT iddivision AS IDDIVISION, division AS DIVISION, idauditoria FROM division WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY division")
    End Function

    Public Shared Function Obtener(ByVal Id As Integer) As Mantenimiento_BE.DivisionBE
        Return Datos.Obtener(Of Mantenimiento_BE.DivisionBE)("SELECT iddivision AS IdDivision, division AS Division, idauditoria FROM division WHERE iddivision = @id", "@id", Id)
    End Function

    Public Shared Function Nuevo(ByVal BE As Mantenimiento_BE.DivisionBE) As Boolean
        ' The BE's current IdAuditoria is passed to Auditar here, where the other Nuevo methods
        ' pass 0.
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        ' Success depends on the INSERT returning a positive id.
        BE.IdDivision = Datos.Insertar("INSERT INTO division (division, idauditoria) VALUES (@Division, @IdAuditoria)", Datos.DeBE(BE))
        Return BE.IdDivision > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Mantenimiento_BE.DivisionBE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        ' Only the name and the audit id change, and IdDivision is the key.
        Return Datos.Ejecutar("UPDATE division SET division = @Division, idauditoria = @IdAuditoria WHERE iddivision = @IdDivision", Datos.DeBE(BE)) > 0
    End Function

End Class
