''' <summary>States of documents and records (table estado: codigo_estado, estado, abreviado, id_color); its rows
''' fill General.TB_Estados, from which the screens take each state's colour.</summary>
Public Class Estado_BL

    ''' <summary>All states (codigo_estado, estado, abreviado, id_color, idauditoria); Filtro is given SQL
    ''' that may start with "and".</summary>
    Public Shared Function Listar_Todos(Optional ByVal Filtro As String = "") As DataTable
        Return Datos.Tabla("SELECT codigo_estado, estado, abreviado, id_color, idauditoria FROM estado WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY codigo_estado")
    End Function

    ''' <summary>The two states of master records: 01 active and 02 inactive.</summary>
    Public Shared Function Listar_Activo_E_Inactivo() As DataTable
        Return Listar_Todos("codigo_estado IN ('01', '02')")
    End Function

    Public Shared Function Obtener(ByVal Codigo_Estado As String) As Estado_BE
        Return If(Datos.Obtener(Of Estado_BE)("SELECT codigo_estado, estado, abreviado, id_color, idauditoria FROM estado WHERE codigo_estado = @c", "@c", Codigo_Estado), New Estado_BE)
    End Function

    Public Shared Function Actualiza(ByVal BE As Estado_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        Return Datos.Ejecutar("UPDATE estado SET estado = @Estado, abreviado = @Abreviado, id_color = @Id_Color, idauditoria = @IdAuditoria WHERE codigo_estado = @Codigo_Estado", Datos.DeBE(BE)) > 0
    End Function

End Class
