''' <summary>Work schedules (table horario: per weekday act/ing/sal for work and ract/ring/rsal for the break).</summary>
Public Class Horario_BL

    Private Const Columnas As String = "horario, lunact, luning, lunsal, maract, maring, marsal, mieact, mieing, miesal, jueact, jueing, juesal, vieact, vieing, viesal, " &
        "sabact, sabing, sabsal, domact, doming, domsal, lunract, lunring, lunrsal, marract, marring, marrsal, mieract, miering, miersal, jueract, juering, juersal, " &
        "vieract, viering, viersal, sabract, sabring, sabrsal, domract, domring, domrsal, codigoestado, idauditoria"

    ''' <summary>Schedules (codigo_horario, horario, luning, lunsal ...); IdPersona other than 0 keeps the worker's;
    ''' SoloActivos keeps those in state 01.</summary>
    Public Shared Function Listar_Todos(ByVal IdPersona As Integer, ByVal SoloActivos As Boolean) As DataTable
        ' A worker of 0 returns every schedule; any other id keeps only the schedules linked to
        ' that worker in personas_horarios. SoloActivos appends the state condition before the
        ' ORDER BY.
        Dim dt = Datos.Tabla("SELECT h.codigo_horario, h.horario, h.luning, h.lunsal, h.maring, h.marsal, h.mieing, h.miesal, h.jueing, h.juesal, h.vieing, h.viesal, " &
            "h.sabing, h.sabsal, h.doming, h.domsal, h.codigoestado AS codigo_estado, h.idauditoria FROM horario h WHERE (@id = 0 OR h.codigo_horario IN " &
            "(SELECT ph.codigo_horario FROM personas_horarios ph WHERE ph.idpersona = @id))" & If(SoloActivos, " AND h.codigoestado = '01'", "") & " ORDER BY h.codigo_horario",
            "@id", IdPersona)
        ' Adds the worker's id as a column so each row carries the person it was listed for, and
        ' sets it as the default so rows added later by the screen get it too.
        dt.Columns.Add("idpersona", GetType(Integer)).DefaultValue = IdPersona
        For Each r As DataRow In dt.Rows
            r("idpersona") = IdPersona
        Next
        ' Filling the new column marks every row as modified. AcceptChanges resets them to
        ' unchanged, so RowState reflects only the screen's own edits.
        dt.AcceptChanges()
        Return dt
    End Function

    ''' <summary>Schedules for combos (codigo_horario, horario).</summary>
    Public Shared Function ListarHorarios() As DataTable
        Return Datos.Tabla("SELECT codigo_horario, horario FROM horario ORDER BY horario")
    End Function

    ''' <summary>The schedule with the work columns and the extra columns given (SQL text starting with a comma).</summary>
    Public Shared Function Obtener(ByVal Codigo_Horario As Integer, ByVal Columnas_Extra As String) As Horario_BE
        ' Columnas_Extra is pasted between codigoestado and FROM exactly as given, so it must
        ' start with a comma; an empty string reads only the base columns.
        Return Datos.Obtener(Of Horario_BE)("SELECT codigo_horario, horario, lunact, luning, lunsal, maract, maring, marsal, mieact, mieing, miesal, jueact, jueing, juesal, " &
            "vieact, vieing, viesal, sabact, sabing, sabsal, domact, doming, domsal, codigoestado " & Columnas_Extra & " FROM horario WHERE codigo_horario = @id", "@id", Codigo_Horario)
    End Function

    ''' <summary>
    ''' The audit movement is written first and its id is stored in the entity, so the insert
    ''' carries the new idauditoria. The id the insert returns becomes Codigo_Horario, and a value
    ''' above 0 is taken as success.
    ''' </summary>
    Public Shared Function NuevoHorario(ByVal BE As Horario_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        BE.Codigo_Horario = Datos.Insertar("INSERT INTO horario (" & Columnas & ") VALUES (" & String.Join(", ", Array.ConvertAll(Columnas.Split(","c), Function(c) "@" & c.Trim())) & ")",
                                           Datos.DeBE(BE))
        Return BE.Codigo_Horario > 0
    End Function

    Public Shared Function ActualizarHorario(ByVal BE As Horario_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        Return Datos.Ejecutar("UPDATE horario SET " & String.Join(", ", Array.ConvertAll(Columnas.Split(","c), Function(c) c.Trim() & " = @" & c.Trim())) &
                              " WHERE codigo_horario = @Codigo_Horario", Datos.DeBE(BE)) > 0
    End Function

End Class
