' The chart that Actualizar_Fin draws after loading the table ranking.
Partial Public Class RankingTablas

    ''' <summary>One pie slice per table, sized by its total_mb; tables of 0 MB get none.</summary>
    Public Sub dibujar()
        Dim serie As New DevExpress.XtraCharts.Series("RANKING DE TABLAS", DevExpress.XtraCharts.ViewType.Pie)
        ccProveedores.Series.Clear()
        For Each fila As DataRow In TB.Rows
            If Val(fila("total_mb").ToString) <> 0 Then
                serie.Points.Add(New DevExpress.XtraCharts.SeriesPoint(Trim(fila("name").ToString), fila("total_mb")))
            End If
        Next
        ccProveedores.Series.Add(serie)
        serie.LegendPointOptions.PointView = DevExpress.XtraCharts.PointView.Argument
        serie.PointOptions.PointView = DevExpress.XtraCharts.PointView.ArgumentAndValues
    End Sub

End Class
