''' <summary>Exchange rates of a currency per day (tipo_cambio: tc_compra, tc_venta, tipo_cambio_comercial). When the day
''' has no rate the latest earlier one is used; soles (01) is 1.</summary>
Public Class Tipo_Cambio_BL

    ''' <summary>
    ''' This query takes the latest rate on or before the day. For example, with rates on the 3rd
    ''' and the 7th, asking for the 5th returns the 3rd's row.
    ''' </summary>
    Private Const Ultimo As String = "SELECT codigo_moneda, fecha, tc_compra, tc_venta, codigo_moneda_cambio, tipo_cambio_comercial FROM tipo_cambio " &
        "WHERE codigo_moneda = @m AND fecha <= @f ORDER BY fecha DESC LIMIT 1"

    Public Shared Function Obtener(ByVal Codigo_Moneda As Object, ByVal Fecha As Object) As Tipo_Cambio_BE
        ' A null currency is looked up as "02". Unlike Tasa, "01" gets no fixed rate here, and a
        ' missing row gives an empty Tipo_Cambio_BE.
        Return If(Datos.Obtener(Of Tipo_Cambio_BE)(Ultimo, "@m", CStr(If(Codigo_Moneda, "02")), "@f", CDate(Fecha).Date), New Tipo_Cambio_BE)
    End Function

    Public Shared Function Obtener_TC_Venta(ByVal Codigo_Moneda As Object, ByVal Fecha As Object) As Decimal
        Return Tasa(Codigo_Moneda, Fecha, "tc_venta")
    End Function

    Public Shared Function Obtener_TC_Comercial(ByVal Codigo_Moneda As Object, ByVal Fecha As Object) As Decimal
        Return Tasa(Codigo_Moneda, Fecha, "tipo_cambio_comercial")
    End Function

    ''' <summary>The named column (tc_compra, tc_venta, tipo_cambio_comercial) of the day's rate.</summary>
    Public Shared Function Obtener_Variable(ByVal Codigo_Moneda As Object, ByVal Fecha As Object, ByVal Variable As String) As Decimal
        ' The column name is never put into SQL. It is only looked up in the result, so an unknown
        ' name gives 0.
        Return Tasa(Codigo_Moneda, Fecha, Variable)
    End Function

    ''' <summary>Number of rates recorded for the currency on that very day.</summary>
    Public Shared Function Contar_Registro(ByVal Codigo_Moneda As Object, ByVal Fecha As Object) As Integer
        ' Only rows of that exact date are counted, with no fallback to earlier days as in Ultimo.
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM tipo_cambio WHERE codigo_moneda = @m AND fecha = @f", "@m", CStr(Codigo_Moneda), "@f", CDate(Fecha).Date))
    End Function

    Public Shared Function Nuevo(ByVal BE As Tipo_Cambio_BE) As Boolean
        ' @dia carries Fecha without its time part, so stored dates match the day comparisons in
        ' Ultimo and Contar_Registro. The counterpart currency defaults to '01'.
        Return Datos.Ejecutar("INSERT INTO tipo_cambio (codigo_moneda, fecha, tc_compra, tc_venta, codigo_moneda_cambio, tipo_cambio_comercial) VALUES " &
            "(@Codigo_Moneda, @dia, @TC_Compra, @TC_Venta, COALESCE(@Codigo_Moneda_Cambio, '01'), @Tipo_Cambio_Comercial)", Datos.DeBE(BE, "@dia", BE.Fecha.Date)) > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As Tipo_Cambio_BE) As Boolean
        ' Rows are matched by currency and day, and codigo_moneda_cambio is left as stored.
        Return Datos.Ejecutar("UPDATE tipo_cambio SET tc_compra = @TC_Compra, tc_venta = @TC_Venta, tipo_cambio_comercial = @Tipo_Cambio_Comercial " &
            "WHERE codigo_moneda = @Codigo_Moneda AND fecha = @dia", Datos.DeBE(BE, "@dia", BE.Fecha.Date)) > 0
    End Function

    Private Shared Function Tasa(ByVal Codigo_Moneda As Object, ByVal Fecha As Object, ByVal Columna As String) As Decimal
        ' Soles ("01") return 1 without querying the table.
        If CStr(If(Codigo_Moneda, "")) = "01" Then Return 1D
        ' A Fecha that is not a date falls back to today, and a null currency to "02".
        Dim dt = Datos.Tabla(Ultimo, "@m", CStr(If(Codigo_Moneda, "02")), "@f", If(IsDate(Fecha), CDate(Fecha), Now).Date)
        ' The result is 0 when there is no earlier rate, the column is unknown or the value is
        ' null, so callers must treat 0 as "no rate".
        If dt.Rows.Count = 0 OrElse Not dt.Columns.Contains(Columna) OrElse IsDBNull(dt.Rows(0)(Columna)) Then Return 0D
        Return CDec(dt.Rows(0)(Columna))
    End Function

End Class
