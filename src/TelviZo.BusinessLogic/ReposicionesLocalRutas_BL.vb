''' <summary>Dispatch routes of the stores: the days each store is supplied (flag_lunes ... flag_domingo of reposicion_local, "S"/"N").</summary>
Public Class ReposicionesLocalRutas_BL

    ''' <summary>IDLOCAL, CODIGO, LOCAL, MARCA, EMPRESA, FLAG_REPOSICION and the day flags; Filtro is given SQL over alias a.</summary>
    Public Shared Function CargarRutas(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.idlocal AS IDLOCAL, a.codigo AS CODIGO, a.local AS LOCAL, m.marca AS MARCA, e.empresa AS EMPRESA, a.flag_reposicion AS FLAG_REPOSICION, " &
            "a.flag_lunes AS FLAG_LUNES, a.flag_martes AS FLAG_MARTES, a.flag_miercoles AS FLAG_MIERCOLES, a.flag_jueves AS FLAG_JUEVES, a.flag_viernes AS FLAG_VIERNES, " &
            "a.flag_sabado AS FLAG_SABADO, a.flag_domingo AS FLAG_DOMINGO FROM reposicion_local a LEFT JOIN marca m ON m.codigo_marca = a.codigo_marca " &
            "LEFT JOIN empresa e ON e.idempresa = a.idempresa WHERE a.codigo_estado = '01'" & Datos.Filtro(Filtro) & " ORDER BY a.local")
    End Function

    ''' <summary>Stores the grid's changed rows back.</summary>
    Public Shared Sub ActualizaLocalRutas(ByVal TB As DataTable)
        Dim sn = Function(v As Object) If(IsDBNull(v), "N", v)
        Using l As New Datos.Lote()
            For Each r As DataRow In TB.Rows
                If r.RowState = DataRowState.Deleted OrElse r.RowState = DataRowState.Unchanged Then Continue For
                l.Ejecutar("UPDATE reposicion_local SET flag_reposicion = @r, flag_lunes = @lu, flag_martes = @ma, flag_miercoles = @mi, flag_jueves = @ju, flag_viernes = @vi, " &
                           "flag_sabado = @sa, flag_domingo = @do WHERE idlocal = @id", "@r", sn(r("FLAG_REPOSICION")), "@lu", sn(r("FLAG_LUNES")), "@ma", sn(r("FLAG_MARTES")),
                           "@mi", sn(r("FLAG_MIERCOLES")), "@ju", sn(r("FLAG_JUEVES")), "@vi", sn(r("FLAG_VIERNES")), "@sa", sn(r("FLAG_SABADO")), "@do", sn(r("FLAG_DOMINGO")),
                           "@id", r("IDLOCAL"))
            Next
            l.Confirmar()
        End Using
        TB.AcceptChanges()
    End Sub

End Class
