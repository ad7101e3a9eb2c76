''' <summary>Series of documents (table documento_serie, as Documento_Serie_BL) for the screens that use this name.</summary>
Public Class SeriesDocumento_BL

    ''' <summary>The series (numero_serie, serie, numero_actual ...) of the document and number; IdEmpresa 0 means any company.</summary>
    Public Shared Function buscaCorrelativoPorDocumentoPorSerie(ByVal Codigo_Documento As String, ByVal Numero_Serie As Object, ByVal IdEmpresa As Object) As DataTable
        Return Datos.Tabla("SELECT " & Documento_Serie_BL.Columnas & " FROM documento_serie a WHERE a.codigo_documento = @doc AND a.numero_serie = @s " &
                           "AND (@e = 0 OR a.idempresa = @e) ORDER BY a.flag_predeterminado DESC",
                           "@doc", Codigo_Documento, "@s", CInt(Val(If(Numero_Serie, 0))), "@e", CInt(Val(If(IdEmpresa, 0))))
    End Function

    ''' <summary>Active series of the document in the settings' branch.</summary>
    Public Shared Function listaSeriesPorDocumento(ByVal Codigo_Documento As String) As DataTable
        Return Datos.Tabla("SELECT " & Documento_Serie_BL.Columnas & " FROM documento_serie a WHERE a.codigo_documento = @doc AND a.codigo_estado = '01' " &
                           "AND a.idsucursal = @suc ORDER BY a.flag_predeterminado DESC, a.numero_serie", "@doc", Codigo_Documento, "@suc", Datos.IdSucursal())
    End Function

    ''' <summary>Per document type of the branch: its series, the numbers used (Total) and the mean per series (Promedio).</summary>
    Public Shared Function PromedioSeries(ByVal IdSucursal As Integer) As DataTable
        Return Datos.Tabla("SELECT d.documento AS ""Tipo Doc."", COUNT(*) AS ""Serie"", SUM(a.numero_actual) AS ""Total"", " &
                           "AVG(a.numero_actual) AS ""Promedio"" FROM documento_serie a LEFT JOIN documento d ON d.codigo_documento = a.codigo_documento " &
                           "WHERE a.idsucursal = @suc AND a.codigo_estado = '01' GROUP BY d.documento ORDER BY d.documento", "@suc", IdSucursal)
    End Function

End Class
