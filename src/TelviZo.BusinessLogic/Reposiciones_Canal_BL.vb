''' <summary>Sales channels of replenishment: a Reposiciones_Canal_BE is a Canal_BE, kept in the channel table (canal).</summary>
Public Class Reposiciones_Canal_BL

    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        ' Whatever Datos.Filtro returns is appended after the always-true WHERE 1 = 1. The quoted
        ' alias keeps the mixed-case column name idCanal in the result, where an unquoted name
        ' would come back in lower case.
        Return Datos.Tabla("SELECT idcanal AS ""idCanal"", canal, abreviado, codigo_estado, idauditoria FROM canal WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY canal")
    End Function

    Public Shared Function Obtener(ByVal IdCanal As Integer) As Reposiciones_Canal_BE
        Return Datos.Obtener(Of Reposiciones_Canal_BE)("SELECT * FROM canal WHERE idcanal = @id", "@id", IdCanal)
    End Function

    Public Shared Function Nuevo(ByVal BE As Reposiciones_Canal_BE) As Boolean
        ' A null Codigo_Estado gives the new channel state '01'. The id from Datos.Insertar is
        ' written back into BE, so the caller's object carries its new key.
        BE.IdCanal = Datos.Insertar("INSERT INTO canal (canal, abreviado, codigo_estado, idauditoria) VALUES (@Canal, @Abreviado, COALESCE(@Codigo_Estado, '01'), @aud)",
                                    Datos.DeBE(BE, "@aud", Datos.Auditar(0, "CREACION")))
        Return BE.IdCanal > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Reposiciones_Canal_BE) As Boolean
        ' A null Abreviado keeps the stored abbreviation, but canal is always overwritten.
        ' codigo_estado is never changed here, and the audit record continues BE.IdAuditoria.
        Return Datos.Ejecutar("UPDATE canal SET canal = @Canal, abreviado = COALESCE(@Abreviado, abreviado), idauditoria = @aud WHERE idcanal = @IdCanal",
                              Datos.DeBE(BE, "@aud", Datos.Auditar(BE.IdAuditoria, "MODIFICACION"))) > 0
    End Function

End Class
