''' <summary>Sales quotas of the stores by date (reposicion_local_cuota); listed through ReposicionesLocal_BL.Listar_Todos_Cuotas.</summary>
Public Class ReposicionesLocalCuota_BL

    ''' <summary>The quota (an empty entity, for a new one, when there is none).</summary>
    Public Shared Function Obtener(ByVal IdCuota As Integer) As ReposicionesLocalCuota_BE
        Return If(Datos.Obtener(Of ReposicionesLocalCuota_BE)("SELECT * FROM reposicion_local_cuota WHERE idcuota = @id", "@id", IdCuota), New ReposicionesLocalCuota_BE)
    End Function

    Public Shared Function Nuevo(ByVal BE As ReposicionesLocalCuota_BE) As Boolean
        ' The generated id is written back to BE.IdCuota, and success means it is positive.
        BE.IdCuota = Datos.Insertar("INSERT INTO reposicion_local_cuota (idlocal, fecha, codigo_moneda, importe, contribucion) VALUES (@IdLocal, @Fecha, @Codigo_Moneda, @Importe, @Contribucion)",
                                    Datos.DeBE(BE))
        Return BE.IdCuota > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As ReposicionesLocalCuota_BE) As Boolean
        ' All five columns are overwritten, including idlocal, so an update can move the quota to
        ' another store.
        Return Datos.Ejecutar("UPDATE reposicion_local_cuota SET idlocal = @IdLocal, fecha = @Fecha, codigo_moneda = @Codigo_Moneda, importe = @Importe, contribucion = @Contribucion " &
                              "WHERE idcuota = @IdCuota", Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>Stores the imported quotas: each row's store (idlocal, or its codigo) and date replace the quota held for them.</summary>
    Public Shared Sub ProcesoImportacion(ByVal TB As DataTable)
        ' All deletes and inserts go through one Lote and are confirmed only after the whole table
        ' has been processed.
        Using l As New Datos.Lote()
            For Each r As DataRow In TB.Rows
                If r.RowState = DataRowState.Deleted Then Continue For
                ' Without an idlocal column, the store is looked up by its trimmed codigo, e.g. "
                ' 012 " finds "012"; the table must then have a codigo column.
                Dim idlocal As Object = If(TB.Columns.Contains("idlocal"), r("idlocal"),
                                           l.Escalar("SELECT idlocal FROM reposicion_local WHERE codigo = @c", "@c", CStr(r("codigo")).Trim()))
                ' Rows whose store can't be found are skipped without an error.
                If idlocal Is Nothing OrElse IsDBNull(idlocal) Then Continue For
                ' When a column is missing, every row gets codigo_moneda "01" or contribucion 0.
                Dim moneda = If(TB.Columns.Contains("codigo_moneda"), r("codigo_moneda"), "01")
                Dim contribucion = If(TB.Columns.Contains("contribucion"), r("contribucion"), 0)
                ' Delete-then-insert on store and calendar day means importing the same file again
                ' leaves one quota per day; if two rows in one import share a store and day, the
                ' later row wins.
                l.Ejecutar("DELETE FROM reposicion_local_cuota WHERE idlocal = @l AND CAST(fecha AS date) = CAST(@f AS date)", "@l", CInt(idlocal), "@f", CDate(r("fecha")))
                l.Ejecutar("INSERT INTO reposicion_local_cuota (idlocal, fecha, codigo_moneda, importe, contribucion) VALUES (@l, @f, @m, @i, @c)",
                           "@l", CInt(idlocal), "@f", CDate(r("fecha")), "@m", moneda, "@i", r("importe"), "@c", contribucion)
            Next
            l.Confirmar()
        End Using
    End Sub

End Class
