''' <summary>Job titles of the staff (table cargo).</summary>
Public Class Cargo_BL

    ''' <summary>Every row (IDCARGO, CARGO, idauditoria); Filtro is given SQL.</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        ' WHERE 1 = 1 gives the text from Datos.Filtro a clause to follow, even when there is no
        ' filter, and rows come ordered by job title.
        Return Datos.Tabla("SELECT idcargo AS IDCARGO, cargo AS CARGO, idauditoria FROM cargo WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY cargo")
    End Function

    Public Shared Function Obtener(ByVal Id As Integer) As Mantenimiento_BE.CargoBE
        Return Datos.Obtener(Of Mantenimiento_BE.CargoBE)("SELECT idcargo AS IdCargo, cargo AS Cargo, idauditoria FROM cargo WHERE idcargo = @id", "@id", Id)
    End Function

    Public Shared Function Nuevo(ByVal BE As Mantenimiento_BE.CargoBE) As Boolean
        ' The audit is recorded first, so its id reaches the INSERT through @IdAuditoria.
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        BE.IdCargo = Datos.Insertar("INSERT INTO cargo (cargo, idauditoria) VALUES (@Cargo, @IdAuditoria)", Datos.DeBE(BE))
        ' The generated key is kept in BE.IdCargo, and a key of 0 or less means failure.
        Return BE.IdCargo > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Mantenimiento_BE.CargoBE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        ' False when no row has this IdCargo.
        Return Datos.Ejecutar("UPDATE cargo SET cargo = @Cargo, idauditoria = @IdAuditoria WHERE idcargo = @IdCargo", Datos.DeBE(BE)) > 0
    End Function

End Class
