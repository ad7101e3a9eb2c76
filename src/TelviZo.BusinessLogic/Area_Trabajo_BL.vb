''' <summary>Work areas that spend and approve (table m_area_trabajo; their heads in m_area_trabajo_jefe).</summary>
Public Class Area_Trabajo_BL

    ''' <summary>
    ''' One column list serves the listing, Obtener and the INSERT, so its order must match the
    ''' VALUES placeholders in Nuevo.
    ''' </summary>
    Private Const Columnas As String = "area_trabajo, descripcion, abreviado, flag_disponible, flag_partida_obra, codigo_estado, idauditoria"

    Public Shared Function Listar_Todos() As DataTable
        ' Unlike the combo lists, every state is returned.
        Return Datos.Tabla("SELECT " & Columnas & " FROM m_area_trabajo ORDER BY area_trabajo")
    End Function

    ''' <summary>Active areas for combos (area_trabajo, descripcion).</summary>
    Public Shared Function Lista_CB() As DataTable
        Return Datos.Tabla("SELECT area_trabajo, descripcion, abreviado FROM m_area_trabajo WHERE codigo_estado = '01' ORDER BY descripcion")
    End Function

    ''' <summary>Active areas whose head is the user (area_trabajo, descripcion).</summary>
    Public Shared Function Lista_CB_Detalles(ByVal Codigo_Usuario As String) As DataTable
        ' An area appears once per head row that names the user, and only active areas (01) count.
        Return Datos.Tabla("SELECT a.area_trabajo, a.descripcion, a.abreviado FROM m_area_trabajo a INNER JOIN m_area_trabajo_jefe j ON j.area_trabajo = a.area_trabajo " &
                           "WHERE j.codigo_usuario = @u AND a.codigo_estado = '01' ORDER BY a.descripcion", "@u", Codigo_Usuario)
    End Function

    Public Shared Function Obtener(ByVal Area_Trabajo As String) As Area_Trabajo_BE
        ' The key is the text code area_trabajo, not a numeric id.
        Return Datos.Obtener(Of Area_Trabajo_BE)("SELECT " & Columnas & " FROM m_area_trabajo WHERE area_trabajo = @a", "@a", Area_Trabajo)
    End Function

    Public Shared Function Nuevo(ByVal BE As Area_Trabajo_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        ' The key area_trabajo comes from BE rather than from the database, and a null
        ' codigo_estado is stored as 01.
        Return Datos.Ejecutar("INSERT INTO m_area_trabajo (" & Columnas & ") VALUES (@area_trabajo, @descripcion, @abreviado, @flag_disponible, @flag_partida_obra, " &
                              "COALESCE(@codigo_estado, '01'), @idauditoria)", Datos.DeBE(BE)) > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Area_Trabajo_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        ' A null codigo_estado keeps the stored state while the other fields are always
        ' overwritten; the audit id is refreshed first.
        Return Datos.Ejecutar("UPDATE m_area_trabajo SET descripcion = @descripcion, abreviado = @abreviado, flag_disponible = @flag_disponible, " &
                              "flag_partida_obra = @flag_partida_obra, codigo_estado = COALESCE(@codigo_estado, codigo_estado), idauditoria = @IdAuditoria WHERE area_trabajo = @area_trabajo", Datos.DeBE(BE)) > 0
    End Function

    Public Shared Function anular(ByVal Area_Trabajo As Object) As Boolean
        ' Annulment only sets codigo_estado to 02, so the row stays in Listar_Todos but drops out
        ' of both combo lists.
        Return Datos.Ejecutar("UPDATE m_area_trabajo SET codigo_estado = '02' WHERE area_trabajo = @a", "@a", CStr(Area_Trabajo)) > 0
    End Function

End Class
