''' <summary>Report templates (table plantilla): the layout text (.repx) of each printed document type (IdTipo).</summary>
Public Class Plantilla_BL

    ''' <summary>
    ''' The column list shared by Lista_CB, Listar_Todos and Obtener, so all three return the same
    ''' columns for a row.
    ''' </summary>
    Private Const Columnas As String = "idplantilla, idtipo, plantilla, archivo, codigo_estado, idauditoria, flag_predeterminado"

    ''' <summary>Active templates of the type (archivo holds the layout), the preferred one first; Predeterminado "S"
    ''' keeps only the preferred ones when there are any.</summary>
    Public Shared Function Lista_CB(ByVal IdTipo As Integer, ByVal Predeterminado As String) As DataTable
        ' Only state '01' rows are read. Under DESC a flag 'S' sorts ahead of 'N', and idplantilla
        ' breaks ties; the first row is the one traerPlantilla takes.
        Dim dt = Datos.Tabla("SELECT " & Columnas & " FROM plantilla WHERE idtipo = @tipo AND codigo_estado = '01' ORDER BY flag_predeterminado DESC, idplantilla",
                             "@tipo", IdTipo)
        ' The filter applies only when at least one preferred row exists; with none,
        ' Predeterminado "S" returns the full active list rather than an empty one.
        If Predeterminado = "S" AndAlso dt.Select("flag_predeterminado = 'S'").Length > 0 Then
            ' The IS NULL branch is needed because a DataTable expression comparing NULL with 'S'
            ' is not true, so null flags would otherwise survive.
            For Each r In dt.Select("flag_predeterminado <> 'S' OR flag_predeterminado IS NULL")
                r.Delete()
            Next
            ' Delete only marks the rows; AcceptChanges removes them, so Rows.Count and Rows(0)
            ' see only the remaining ones.
            dt.AcceptChanges()
        End If
        Return dt
    End Function

    ''' <summary>The layout text of the type's first template (as Lista_CB orders them); "" when there is none.</summary>
    Public Shared Function traerPlantilla(ByVal IdTipo As Integer, ByVal Predeterminado As String) As String
        Dim dt = Lista_CB(IdTipo, Predeterminado)
        ' No rows and a null archivo both give "".
        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)("archivo")) Then Return ""
        Return CStr(dt.Rows(0)("archivo"))
    End Function

    Public Shared Function Listar_Todos(ByVal IdTipo As Object) As DataTable
        ' Every state is listed, ordered by name; a Nothing or non-numeric IdTipo goes through Val
        ' to type 0.
        Return Datos.Tabla("SELECT " & Columnas & " FROM plantilla WHERE idtipo = @tipo ORDER BY plantilla", "@tipo", CInt(Val(If(IdTipo, 0))))
    End Function

    Public Shared Function Obtener(ByVal IdPlantilla As Integer) As Plantilla_BE
        Return Datos.Obtener(Of Plantilla_BE)("SELECT " & Columnas & " FROM plantilla WHERE idplantilla = @id", "@id", IdPlantilla)
    End Function

    Public Shared Function Nuevo(ByVal BE As Plantilla_BE) As Boolean
        ' The audit entry is created first so the inserted row carries its id.
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        ' A null state or flag takes '01' or 'N'; the key returned by Insertar is written back to
        ' the BE and decides the result.
        BE.IdPlantilla = Datos.Insertar("INSERT INTO plantilla (idtipo, plantilla, archivo, codigo_estado, idauditoria, flag_predeterminado) " &
                                        "VALUES (@IdTipo, @Plantilla, @Archivo, COALESCE(@Codigo_Estado, '01'), @IdAuditoria, COALESCE(@Flag_Predeterminado, 'N'))", Datos.DeBE(BE))
        Return BE.IdPlantilla > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Plantilla_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        ' A null state or flag keeps the stored value; the result is False when no row has the
        ' IdPlantilla.
        Return Datos.Ejecutar("UPDATE plantilla SET idtipo = @IdTipo, plantilla = @Plantilla, archivo = @Archivo, codigo_estado = COALESCE(@Codigo_Estado, codigo_estado), " &
                              "idauditoria = @IdAuditoria, flag_predeterminado = COALESCE(@Flag_Predeterminado, flag_predeterminado) WHERE idplantilla = @IdPlantilla", Datos.DeBE(BE)) > 0
    End Function

End Class
