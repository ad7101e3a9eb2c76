''' <summary>Point-of-sale stock queries: the warehouse guides (entries I / exits S) of a store's warehouse in the dates.</summary>
Public Class Consultas_Stock_BL

    Public Shared Function PartesAlmacen(ByVal Codigo_Almacen As Object, ByVal Tipo As Object, ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        Return Kardex_POS_BL.Guias(" AND g.codigo_almacen = @alm AND g.tipo_mov_i_s = @t AND g.fecha >= @d AND g.fecha < @h", "@alm", CStr(If(Codigo_Almacen, "")),
                                   "@t", CStr(If(Tipo, "")), "@d", Kardex_BL.Fecha(Desde, #1/1/1900#).Date, "@h", Kardex_BL.Fecha(Hasta, Today).Date.AddDays(1))
    End Function

End Class
