''' <summary>Projects (cost centres of works; table proyecto) and the projects each user may work on (usuario_proyecto).</summary>
Public Class Proyecto_BL

    ''' <summary>
    ''' One list drives SELECT, INSERT and UPDATE: each name, trimmed, also serves as the parameter
    ''' name, so every entry must match a value Datos.DeBE supplies.
    ''' </summary>
    Private Const Columnas As String = "proyecto, idproyecto_padre, idproyecto_maestro, direccion, mapa, obs, vigente, borrado, responsable_proyecto, " &
        "aprueba_programacion_pagos, entrega_programacion_pagos, recibe_programacion_pagos, fecha_inicio, idauditoria, codigo_estado, centro_costo"

    ''' <summary>Active projects for combos (idproyecto, proyecto, centro_costo).</summary>
    Public Shared Function Lista_CB() As DataTable
        Return Datos.Tabla("SELECT idproyecto, proyecto, centro_costo FROM proyecto WHERE codigo_estado = '01' ORDER BY proyecto")
    End Function

    Public Shared Function proyectosPorUSuario(ByVal Codigo_Usuario As String) As DataTable
        Return Datos.Tabla("SELECT p.idproyecto, p.proyecto, p.centro_costo FROM proyecto p INNER JOIN usuario_proyecto up ON up.idproyecto = p.idproyecto " &
                           "WHERE up.codigo_usuario = @u ORDER BY p.proyecto", "@u", Codigo_Usuario)
    End Function

    Public Shared Function Obtener(ByVal IdProyecto As Integer) As Proyecto_BE
        Return Datos.Obtener(Of Proyecto_BE)("SELECT idproyecto, " & Columnas & " FROM proyecto WHERE idproyecto = @id", "@id", IdProyecto)
    End Function

    Public Shared Function Nuevo(ByVal BE As Proyecto_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        ' The audit record is made first so its id goes into the row; a null Codigo_Estado becomes
        ' '01'.
        BE.IdProyecto = Datos.Insertar("INSERT INTO proyecto (" & Columnas & ") VALUES (" & String.Join(", ", Array.ConvertAll(Columnas.Split(","c), Function(c) "@" & c.Trim())) & ")",
                                       Datos.DeBE(BE, "@codigo_estado", If(BE.Codigo_Estado, "01")))
        ' Success means a positive new id.
        Return BE.IdProyecto > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Proyecto_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        ' After a MODIFICACION audit, writes every column of the list for the row of @IdProyecto;
        ' true when a row changed.
        Return Datos.Ejecutar("UPDATE proyecto SET " & String.Join(", ", Array.ConvertAll(Columnas.Split(","c), Function(c) c.Trim() & " = @" & c.Trim())) &
                              " WHERE idproyecto = @IdProyecto", Datos.DeBE(BE)) > 0
    End Function

End Class
