''' <summary>Quality auditors of the development orders (auditor).</summary>
Public Class Auditores_BL

    Public Shared Function Lista_CB() As DataTable
        ' Only active auditors (01) are returned, code and name, sorted by name.
        Return Datos.Tabla("SELECT codigo_auditor, auditor FROM auditor WHERE codigo_estado = '01' ORDER BY auditor")
    End Function

    ''' <summary>Every auditor; Activos keeps the active ones.</summary>
    Public Shared Function Listar_Todos(ByVal Activos As Boolean) As DataTable
        ' @a is 1 when Activos is True, which keeps only state 01; with 0 the first test passes,
        ' so inactive auditors are listed too.
        Return Datos.Tabla("SELECT codigo_auditor, auditor, abreviado, codigo_estado, idauditoria FROM auditor WHERE (@a = 0 OR codigo_estado = '01') ORDER BY auditor", "@a", If(Activos, 1, 0))
    End Function

    Public Shared Function Obtener(ByVal CodigoAuditor As Integer, ByVal Activos As Boolean) As Auditores_BE
        ' The same switch applies here, so asking for an inactive auditor with Activos True finds
        ' no row.
        Return Datos.Obtener(Of Auditores_BE)("SELECT codigo_auditor, auditor, abreviado, codigo_estado, idauditoria FROM auditor WHERE codigo_auditor = @id AND (@a = 0 OR codigo_estado = '01')",
                                              "@id", CodigoAuditor, "@a", If(Activos, 1, 0))
    End Function

    Public Shared Function Nuevo(ByVal BE As Auditores_BE, ByVal Activos As Boolean) As Boolean
        ' A fresh audit id is requested from 0, whatever idauditoria BE held before.
        BE.idauditoria = Datos.Auditar(0, "CREACION")
        ' The returned key becomes BE.codigo_auditor, and a null codigo_estado is stored as 01.
        BE.codigo_auditor = Datos.Insertar("INSERT INTO auditor (auditor, abreviado, codigo_estado, idauditoria) VALUES (@auditor, @abreviado, COALESCE(@codigo_estado, '01'), @idauditoria)",
                                           Datos.DeBE(BE))
        Return BE.codigo_auditor > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Auditores_BE) As Boolean
        BE.idauditoria = Datos.Auditar(BE.idauditoria, "MODIFICACION")
        ' A null codigo_estado leaves the stored state untouched; the audit id is refreshed before
        ' the parameters are built, so the row points at the MODIFICACION record.
        Return Datos.Ejecutar("UPDATE auditor SET auditor = @auditor, abreviado = @abreviado, codigo_estado = COALESCE(@codigo_estado, codigo_estado), idauditoria = @idauditoria " &
                              "WHERE codigo_auditor = @codigo_auditor", Datos.DeBE(BE)) > 0
    End Function

End Class
