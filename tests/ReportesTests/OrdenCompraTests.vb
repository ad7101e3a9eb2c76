Imports System.Globalization

Public Class OrdenCompraTests

    ''' <summary>The purchase order prints the header of the order, one line per item row as the
    ''' purchase screen builds them, and the order's totals.</summary>
    <Fact>
    Public Sub ImprimeLaCabeceraLasLineasYLosTotales()
        Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Dim ds As New DataSet()
        Dim t = ds.Tables.Add("ORDEN_COMPRA")
        For Each c In {"documento", "proveedor", "item", "codigo_producto", "producto", "cantidad", "precio_unitario", "det_importe_total", "cab_importe_total"}
            t.Columns.Add(c)
        Next
        t.Rows.Add("OC-0007", "Distribuidora Sur", "1", "P-01", "Tornillo", "10", "2.50", "25.00", "40.00")
        t.Rows.Add("OC-0007", "Distribuidora Sur", "2", "P-02", "Tuerca", "5", "3.00", "15.00", "40.00")

        Dim rpt As New Reportes.Win.RptOrdenCompra()
        rpt.DataSource = ds
        Dim lineas = rpt.CreateDocument().Lines.Select(Function(l) String.Join("|", l)).ToList()

        Assert.Contains("Documento:|OC-0007", lineas)
        Assert.Contains("1|P-01|Tornillo||10|2.50|25.00", lineas)
        Assert.Contains("2|P-02|Tuerca||5|3.00|15.00", lineas)
        Assert.Contains("Cab importe total:|40.00", lineas)
    End Sub
End Class
