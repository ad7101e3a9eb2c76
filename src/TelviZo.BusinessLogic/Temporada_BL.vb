''' <summary>Seasons (table temporada).</summary>
Public Class Temporada_BL

    ''' <summary>Active seasons (codigotemporada, temporada, abreviado), first a row TODOS when Todos.</summary>
    Public Shared Function Lista_CB(Optional ByVal Todos As Boolean = False) As DataTable
        Return FamiliaCategoria_BL.Todas(Datos.Tabla("SELECT codigotemporada, temporada, abreviado, flag_nuevo FROM temporada WHERE codigo_estado = '01' ORDER BY temporada"), Todos)
    End Function

    ''' <summary>The seasons (one, or all when 0) to pick for a price list's discounts (ok, codigotemporada, temporada).</summary>
    Public Shared Function Listar_Todos(ByVal CodigoTemporada As Object, Optional ByVal Flag As Boolean = False) As DataTable
        Return Datos.Tabla("SELECT FALSE AS ok, codigotemporada, temporada, abreviado FROM temporada WHERE codigo_estado = '01' AND (@t = 0 OR codigotemporada = @t) ORDER BY temporada",
                           "@t", CInt(Val(If(CodigoTemporada, 0))))
    End Function

End Class
