''' <summary>Accounting queries: analysis of an account by analytic (person's identity number) and document.</summary>
Public Class Con_Contabilidad_BL

    Private Const Base As String = "FROM voucher_detalle d INNER JOIN voucher v ON v.idvoucher = d.idvoucher LEFT JOIN plan_contable c ON c.cuenta = d.cuenta AND c.anio = v.anio " &
        "LEFT JOIN persona p ON p.numero_identidad = d.analitico AND d.analitico <> '' LEFT JOIN documento t ON t.codigo_documento = d.codigo_documento " &
        "WHERE v.anio = @a AND v.mes <= @m AND COALESCE(v.anulado, 'N') <> 'S' AND (d.cuenta LIKE @c) AND (COALESCE(@an, '') = '' OR d.analitico = @an) "

    ''' <summary>
    ''' Currency 02 reads the dollar amount; any other code, and Nothing (taken as 01), reads the
    ''' soles amount.
    ''' </summary>
    Private Shared Function Importe(ByVal Codigo_Moneda As Object) As String
        Return If(CStr(If(Codigo_Moneda, "01")) = "02", "d.importe_dolares", "d.importe_soles")
    End Function

    ''' <summary>Balance of each analytic and document of the account (accounts starting with Cuenta) up to the month: before it, its
    ''' debits and credits, and now.</summary>
    Public Shared Function Listar_Analisis_Cuenta_Analitico_Documento(ByVal Anio As Object, ByVal Mes As Object, ByVal Codigo_Moneda As Object, ByVal Cuenta As Object,
                                                                      ByVal Analitico As Object) As DataTable
        Dim i = Importe(Codigo_Moneda)
        ' Debits add and credits subtract. Example for month 2: a debit of 100 in month 1 and a
        ' credit of 30 in month 2 give saldo_anterior 100, debe 0, haber 30 and saldo_actual 70.
        ' Cuenta "42" becomes the pattern 42%, so it takes every sub-account of 42.
        Return Datos.Tabla("SELECT d.cuenta, MAX(c.descripcion) AS descripcion_cuenta, d.analitico, MAX(p.persona) AS descripcion_analitico, d.codigo_documento, MAX(t.abreviado) AS td, " &
            "d.documento, SUM(CASE WHEN v.mes < @m THEN CASE WHEN d.dh = 'D' THEN " & i & " ELSE -" & i & " END ELSE 0 END) AS saldo_anterior, " &
            "SUM(CASE WHEN v.mes = @m AND d.dh = 'D' THEN " & i & " ELSE 0 END) AS debe, SUM(CASE WHEN v.mes = @m AND d.dh = 'H' THEN " & i & " ELSE 0 END) AS haber, " &
            "SUM(CASE WHEN d.dh = 'D' THEN " & i & " ELSE -" & i & " END) AS saldo_actual " & Base &
            "GROUP BY d.cuenta, d.analitico, d.codigo_documento, d.documento ORDER BY d.cuenta, d.analitico, d.documento",
            "@a", CInt(Val(If(Anio, 0))), "@m", CInt(Val(If(Mes, 0))), "@c", CStr(If(Cuenta, "")) & "%", "@an", CStr(If(Analitico, "")))
    End Function

    ''' <summary>The voucher lines of one analytic and document of the account up to the month.</summary>
    Public Shared Function Listar_Analisis_Cuenta_Analitico_Documento_Movimiento(ByVal Anio As Object, ByVal Mes As Object, ByVal Codigo_Moneda As Object, ByVal Cuenta As Object,
                                                                                 ByVal Analitico As Object, ByVal Codigo_Documento As Object, ByVal Documento As Object) As DataTable
        Dim i = Importe(Codigo_Moneda)
        ' Uses the same filters plus one document type and number. Each line shows its amount
        ' under debe or haber by its dh, ordered by date and then voucher.
        Return Datos.Tabla("SELECT v.idvoucher, " & Voucher_BL.Comprobante & " AS comprobante, " &
            "d.fecha AS FECHA, d.fecha_vencimiento AS FECHA_VENCIMIENTO, d.analitico AS ANALITICO, p.persona AS DESCRIPCION_ANALITICO, c.descripcion AS DESCRIPCION_CUENTA, " &
            "t.abreviado AS TD, d.documento, d.glosa AS concepto, d.tipo_cambio, CASE WHEN d.dh = 'D' THEN " & i & " ELSE 0 END AS debe, CASE WHEN d.dh = 'H' THEN " & i & " ELSE 0 END AS haber " &
            Base & "AND d.codigo_documento = @td AND d.documento = @doc ORDER BY d.fecha, v.idvoucher",
            "@a", CInt(Val(If(Anio, 0))), "@m", CInt(Val(If(Mes, 0))), "@c", CStr(If(Cuenta, "")) & "%", "@an", CStr(If(Analitico, "")),
            "@td", CStr(If(Codigo_Documento, "")), "@doc", CStr(If(Documento, "")))
    End Function

End Class
