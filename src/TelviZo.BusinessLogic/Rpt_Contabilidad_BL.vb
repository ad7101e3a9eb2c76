''' <summary>Data of the voucher reports (Rpt_Voucher, Rpt_Voucher_Resumen).</summary>
Public Class Rpt_Contabilidad_BL

    ''' <summary>The voucher's header and lines, one row per line, as table "Voucher".</summary>
    Public Shared Function Listar_Voucher(ByVal IdVoucher As Object) As DataSet
        ' There is one row per voucher_detalle line, with the header columns repeated on each row;
        ' the inner join means a voucher with no lines gives no rows. The dh flag splits each
        ' amount: a line with dh 'H' and importe_soles 100 gives debe_soles 0 and haber_soles 100.
        ' The account name comes from that year's plan_contable. IdVoucher Nothing or non-numeric
        ' text becomes 0 through If, Val and CInt.
        Dim dt = Datos.Tabla("SELECT v.idvoucher, v.anio, v.mes, v.codigo_libro, l.descripcion AS libro, v.voucher, v.fecha, v.glosa, v.tipo_cambio, v.moneda, " &
            Voucher_BL.Comprobante & " AS comprobante, d.secuencia, d.cuenta, " &
            "c.descripcion AS cuenta_nombre, d.glosa AS glosa_detalle, d.codigo_documento, d.documento, d.centro_costo, d.analitico, p.persona, d.dh, " &
            "CASE WHEN d.dh = 'D' THEN d.importe_soles ELSE 0 END AS debe_soles, CASE WHEN d.dh = 'H' THEN d.importe_soles ELSE 0 END AS haber_soles, " &
            "CASE WHEN d.dh = 'D' THEN d.importe_dolares ELSE 0 END AS debe_dolares, CASE WHEN d.dh = 'H' THEN d.importe_dolares ELSE 0 END AS haber_dolares " &
            "FROM voucher v INNER JOIN voucher_detalle d ON d.idvoucher = v.idvoucher LEFT JOIN libro_contable l ON l.codigo_libro = v.codigo_libro " &
            "LEFT JOIN plan_contable c ON c.cuenta = d.cuenta AND c.anio = v.anio LEFT JOIN persona p ON p.idpersona = d.idpersona WHERE v.idvoucher = @id ORDER BY d.secuencia",
            "@id", CInt(Val(If(IdVoucher, 0))))
        ' The report binds to the table by this name, so it must match the Rpt_Voucher data
        ' source.
        dt.TableName = "Voucher"
        Dim ds As New DataSet
        ds.Tables.Add(dt)
        Return ds
    End Function

    ''' <summary>The voucher's totals per account and side, as table "Voucher_Resumen".</summary>
    Public Shared Function Listar_Voucher_Resumen(ByVal IdVoucher As Object) As DataSet
        ' Lines are summed per account. Two debit lines of 50 and 30 to the same account give one
        ' row with debe_soles 80. MAX picks the single description, since the description is not
        ' in the GROUP BY.
        Dim dt = Datos.Tabla("SELECT v.idvoucher, " & Voucher_BL.Comprobante & " AS comprobante, " &
            "d.cuenta, MAX(c.descripcion) AS cuenta_nombre, SUM(CASE WHEN d.dh = 'D' THEN d.importe_soles ELSE 0 END) AS debe_soles, " &
            "SUM(CASE WHEN d.dh = 'H' THEN d.importe_soles ELSE 0 END) AS haber_soles, SUM(CASE WHEN d.dh = 'D' THEN d.importe_dolares ELSE 0 END) AS debe_dolares, " &
            "SUM(CASE WHEN d.dh = 'H' THEN d.importe_dolares ELSE 0 END) AS haber_dolares FROM voucher v INNER JOIN voucher_detalle d ON d.idvoucher = v.idvoucher " &
            "LEFT JOIN plan_contable c ON c.cuenta = d.cuenta AND c.anio = v.anio WHERE v.idvoucher = @id GROUP BY v.idvoucher, v.codigo_libro, v.mes, v.voucher, d.cuenta ORDER BY d.cuenta",
            "@id", CInt(Val(If(IdVoucher, 0))))
        ' Named for the Rpt_Voucher_Resumen binding; the rows are ordered by account.
        dt.TableName = "Voucher_Resumen"
        Dim ds As New DataSet
        ds.Tables.Add(dt)
        Return ds
    End Function

End Class
