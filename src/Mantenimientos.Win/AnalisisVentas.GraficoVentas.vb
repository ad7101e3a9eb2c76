' Builds the monthly sales-versus-purchases chart and handles two option controls on the sales
' analysis form. graficoVentasMensuales groups the sales rows already held in TB and the approved
' purchase orders fetched for the form's date range into one total per month. It then draws both
' as spline series on ccVentasMensuales. The other two handlers switch pivot-grid row totals on or
' off, and reload the line list when the category changes.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient

Partial Public Class AnalisisVentas
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sales come from TB by fecha_documento and importe_total; purchases come from the business
    ''' layer by fecha_emision and importe_soles. Each table gets one row per "month-year" key.
    ''' </summary>
    Sub graficoVentasMensuales()
        Dim TB_Ventas As New DataTable

        Dim TB_General As New System.Data.DataTable
        Dim t As System.Data.DataTable

        Dim ImporteTotal, Total, Total_General As Decimal

        TB_Ventas.Columns.Add("mes", GetType(System.String))
        TB_Ventas.Columns.Add("nro_mes", GetType(System.Int32))
        TB_Ventas.Columns.Add("importe", GetType(Decimal))
        TB_Ventas.AcceptChanges()

        ' Walking rows in ascending date order makes months enter TB_Ventas chronologically, which
        ' becomes the left-to-right order of chart points.
        For Each R As DataRow In TB.Select(Nothing, "fecha_documento ASC")
            Dim fila As DataRow = TB_Ventas.NewRow()
            ' The key is the month and year without padding, so March 2024 becomes "3-2024". A
            ' month is summed only the first time it is seen, and later rows of the same month are
            ' skipped.
            If TB_Ventas.Select("mes='" & CDate(R.Item("fecha_documento")).Month & "-" & CDate(R.Item("fecha_documento")).Year & "'").Count = 0 Then

                Dim FechaActual As Date = CDate(R.Item("fecha_documento"))
                fila("mes") = FechaActual.Month & "-" & FechaActual.Year
                fila("nro_mes") = FechaActual.Month

                ImporteTotal = 0

                ' A full rescan of TB totals the month. For example, 100, 50.5 and a null amount
                ' in March 2024 yield the row "3-2024" with importe 150.5.
                For Each Rr As System.Data.DataRow In TB.Rows
                    If (CDate(Rr.Item("fecha_documento")).Month = FechaActual.Month) And (CDate(Rr.Item("fecha_documento")).Year = FechaActual.Year) Then
                        ImporteTotal = ImporteTotal + IIf(IsDBNull(Rr.Item("importe_total")), 0, Rr.Item("importe_total"))
                    End If
                Next

                fila("importe") = ImporteTotal
                TB_Ventas.Rows.Add(fila)
            End If
        Next
        TB_Ventas.AcceptChanges()

        ' Clone copies only the mes, nro_mes and importe columns, so purchase months use the same
        ' shape as sales months.
        TB_General = TB_Ventas.Clone

        t = New DataTable

        TB_General.Clear()

        ' Only approved orders (flag_aprobado 'S') whose status code is not '05' are counted,
        ' within the same date editors used for the form.
        t = Compra_Orden_BL.Listar_Todos_Cabecera(deFechaInicio.EditValue, deFechaFin.EditValue, "a.flag_aprobado='S' and a.codigo_estado<>'05'")

        For Each R As DataRow In t.Select(Nothing, "fecha_emision ASC")
            Dim fila As DataRow = TB_General.NewRow()

            Dim tmpMes As String = CDate(R.Item("fecha_emision")).Month & "-" & CDate(R.Item("fecha_emision")).Year
            If TB_General.Select("mes='" & tmpMes & "'").Count = 0 Then

                Dim FechaActual As Date = CDate(R.Item("fecha_emision"))
                fila("mes") = FechaActual.Month & "-" & FechaActual.Year
                fila("nro_mes") = FechaActual.Month

                ImporteTotal = 0

                For Each Rr As DataRow In t.Rows
                    If (CDate(Rr.Item("fecha_emision")).Month = FechaActual.Month) And (CDate(Rr.Item("fecha_emision")).Year = FechaActual.Year) Then
                        ImporteTotal = ImporteTotal + Rr.Item("importe_soles")
                    End If
                Next

                fila("importe") = ImporteTotal
                TB_General.Rows.Add(fila)
            End If
        Next

        TB_General.AcceptChanges()

        Total_General = 0
        Total = 0

        ' The row-count guards leave a total at 0 when a table is empty, instead of summing
        ' nothing. Each total is rounded to two decimals and shown in its series caption.
        If TB_General.Rows.Count > 0 Then
            Total_General = Math.Round(TB_General.Compute("sum(importe)", ""), 2)
        End If

        ccVentasMensuales.Series.Clear()

        Dim serieCMC As New DevExpress.XtraCharts.Series("Compras Mensuales - " & Total_General, DevExpress.XtraCharts.ViewType.Spline)

        If TB_Ventas.Rows.Count > 0 Then
            Total = Math.Round(TB_Ventas.Compute("sum(importe)", ""), 2)
        End If

        Dim serieVMC As New DevExpress.XtraCharts.Series("Ventas Mensuales - " & Total, DevExpress.XtraCharts.ViewType.Spline)

        ' The array order makes Series(0) the sales line and Series(1) the purchases line, which
        ' the two loops below rely on.
        ccVentasMensuales.Series.AddRange(New DevExpress.XtraCharts.Series() {serieVMC, serieCMC})

        For Each Rr As DataRow In TB_Ventas.Rows
            ' The "mes" string is used as the point's argument, so months are plotted as labelled
            ' categories in insertion order.
            ccVentasMensuales.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint(Rr("mes"), Rr("importe")))
            serieVMC.PointOptions.ValueNumericOptions.Format = DevExpress.XtraCharts.NumericFormat.Number
            serieVMC.PointOptions.ValueNumericOptions.Precision = 2
        Next

        For Each Rr As DataRow In TB_General.Rows
            ccVentasMensuales.Series(1).Points.Add(New DevExpress.XtraCharts.SeriesPoint(Rr("mes"), Rr("importe")))
            serieCMC.PointOptions.ValueNumericOptions.Format = DevExpress.XtraCharts.NumericFormat.Number
            serieCMC.PointOptions.ValueNumericOptions.Precision = 2
        Next
        ccVentasMensuales.Refresh()
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckEdit1.CheckedChanged
        ' When checked, the grid shows row subtotals and grand totals. In both branches, totals
        ' are never shown for single values.
        If CheckEdit1.Checked = True Then
            PivotGridControl1.OptionsView.ShowRowTotals = True
            PivotGridControl1.OptionsView.ShowRowGrandTotals = True
            PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False
        Else
            PivotGridControl1.OptionsView.ShowRowTotals = False
            PivotGridControl1.OptionsView.ShowRowGrandTotals = False
            PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False
        End If
        PivotGridControl1.Refresh()
    End Sub

    Private Sub cbCategoria_EditValueChanged(sender As System.Object, e As System.EventArgs)
        ' The combo loses its data source before TB_Linea is emptied, and only afterwards does
        ' Cargar_Linea refill the lines.
        cboLinea.Properties.DataSource = Nothing
        TB_Linea.Clear()
        Cargar_Linea()
    End Sub

End Class
