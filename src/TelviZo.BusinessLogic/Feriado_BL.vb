''' <summary>Public holidays by month and day (table feriado).</summary>
Public Class Feriado_BL

    ''' <summary>Holidays (mes, mes_nombre, dia, feriado, codigo_estado, idauditoria).</summary>
    Public Shared Function Listar_Todos() As DataTable
        Dim dt = Datos.Tabla("SELECT mes, dia, feriado, codigo_estado, idauditoria FROM feriado ORDER BY mes, dia")
        ' SetOrdinal(1) places mes_nombre right after mes, giving the column order listed in the
        ' summary.
        dt.Columns.Add("mes_nombre", GetType(String)).SetOrdinal(1)
        For Each r As DataRow In dt.Rows
            ' Month names come from the Peruvian Spanish culture in proper case, so mes 3 gives
            ' "marzo" and then "Marzo". A mes outside 1 to 13 makes GetMonthName throw.
            r("mes_nombre") = StrConv(Globalization.CultureInfo.GetCultureInfo("es-PE").DateTimeFormat.GetMonthName(CInt(r("mes"))), VbStrConv.ProperCase)
        Next
        ' AcceptChanges makes the filled-in month names count as unchanged, so RowState or
        ' GetChanges on the result shows no pending edits.
        dt.AcceptChanges()
        Return dt
    End Function

    Public Shared Function Obtener(ByVal Mes As Integer, ByVal Dia As Integer) As Feriado_BE
        Return Datos.Obtener(Of Feriado_BE)("SELECT mes, dia, feriado, codigo_estado, idauditoria FROM feriado WHERE mes = @m AND dia = @d", "@m", Mes, "@d", Dia)
    End Function

    Public Shared Function Contar_Registro(ByVal Mes As Object, ByVal Dia As Object) As Integer
        ' Val turns "", "abc" or Nothing into 0 instead of failing. A count above 0 means the
        ' month and day are already taken.
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM feriado WHERE mes = @m AND dia = @d", "@m", CInt(Val(Mes)), "@d", CInt(Val(Dia))))
    End Function

    Public Shared Function Nuevo(ByVal BE As Feriado_BE) As Boolean
        ' The audit is made before the insert so DeBE(BE) carries its id.
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "CREACION")
        Return Datos.Ejecutar("INSERT INTO feriado (mes, dia, feriado, codigo_estado, idauditoria) VALUES (@Mes, @Dia, @Feriado, COALESCE(@Codigo_Estado, '01'), @IdAuditoria)",
                              Datos.DeBE(BE)) > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Feriado_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        ' Month and day only locate the row; the holiday name and the status are the only data
        ' changed.
        Return Datos.Ejecutar("UPDATE feriado SET feriado = @Feriado, codigo_estado = COALESCE(@Codigo_Estado, codigo_estado), idauditoria = @IdAuditoria WHERE mes = @Mes AND dia = @Dia", Datos.DeBE(BE)) > 0
    End Function

    Public Shared Function Elimina(ByVal Mes As Object, ByVal Dia As Object) As Boolean
        ' Here CInt converts Mes and Dia directly rather than through Val as Contar_Registro does,
        ' so a non-numeric string throws InvalidCastException.
        Return Datos.Ejecutar("DELETE FROM feriado WHERE mes = @m AND dia = @d", "@m", CInt(Mes), "@d", CInt(Dia)) > 0
    End Function

End Class
