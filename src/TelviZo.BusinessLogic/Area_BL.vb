''' <summary>Work areas of the staff (table area).</summary>
Public Class Area_BL

    ''' <summary>Every row (IDAREA, AREA, idauditoria); Filtro is given SQL.</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        ' Columns come back under the upper-case names IDAREA and AREA; idzona is read only by
        ' Obtener.
        Return Datos.Tabla("SELECT idarea AS IDAREA, area AS AREA, idauditoria FROM area WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY area")
    End Function

    Public Shared Function Obtener(ByVal Id As Integer) As Mantenimiento_BE.AreaBE
        Return Datos.Obtener(Of Mantenimiento_BE.AreaBE)("SELECT idarea AS IdArea, area AS Area, idzona AS IdZona, idauditoria FROM area WHERE idarea = @id", "@id", Id)
    End Function

    Public Shared Function Nuevo(ByVal BE As Mantenimiento_BE.AreaBE) As Boolean
        ' Datos.Auditar runs first so the id it returns is on BE before DeBE builds the
        ' parameters, and the new row is saved with it.
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        BE.IdArea = Datos.Insertar("INSERT INTO area (area, idzona, idauditoria) VALUES (@Area, @IdZona, @IdAuditoria)", Datos.DeBE(BE))
        Return BE.IdArea > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Mantenimiento_BE.AreaBE) As Boolean
        ' Same order on update: the MODIFICACION audit id is set on BE before the parameters are
        ' built, so the updated row points at it.
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        Return Datos.Ejecutar("UPDATE area SET area = @Area, idzona = @IdZona, idauditoria = @IdAuditoria WHERE idarea = @IdArea", Datos.DeBE(BE)) > 0
    End Function

End Class
