' Turns the day-by-day goal and sales table TB into the form's circular gauges, labels and brand
' tabs once a query has finished. It runs only if no error message is pending; otherwise it
' reports the error and stops. It finds the row for the current day, takes that day's goal and
' sale for the overall total and for each of six brands, and sums each goal and sale column over
' the whole table to get month totals. Each brand's gauge and tab is shown only when that brand
' has a non-zero goal for the day. The overall gauge is filled last.
Imports SPM.Negocio
Imports SPM.Datos
Imports Reglas
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors
Imports Utilitarios
Imports DevExpress.XtraPrinting
Imports Reportes.Win
Imports Reportes
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils.Paint
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGallery
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports System.Math
Imports DevExpress.XtraBars.Helpers
Imports System
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports SPM
Imports Mantenimientos.Servicio
Imports Mantenimientos

Partial Public Class AvanceMeta
    Inherits DevExpress.XtraEditors.XtraForm

#Region "ACTUALIZAR"


    ''' <summary>
    ''' Runs after a query finishes. It reads the form fields TB and msg_error, so TB must already
    ''' hold the query result. All gauge and label values are rebuilt here from TB on each call.
    ''' </summary>
    Sub actualizar_fin()

        ' The progress item is hidden and bloqueaBotones(True) is called before the error check,
        ' so both happen even when the method returns early.
        beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)

        'CONSULTAR

        If msg_error <> "" Then
            ' A pending error message is shown once and then cleared, so the next call gets past
            ' this check. TB is not bound to the grid on this path.
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Return
        End If


        ' BestFitColumns sizes each grid column to its content, so it must run after the new
        ' DataSource is set.
        gcPrincipal.DataSource = TB
        gvPrincipal.BestFitColumns()
        ' The day label falls back to "1" when no row matches the current day in the loop below.
        Dim dia As String = "1"

        ' Every total stays 0 if no row matches the current day. The zero checks below then reset
        ' every gauge and leave every brand tab removed.
        Dim m, v, ma, va As Decimal
        Dim mc, vc, mac, vac As Decimal
        Dim mc_exit, vc_exit, mac_exit, vac_exit As Decimal
        Dim mc_fina, vc_fina, mac_fina, vac_fina As Decimal
        Dim mc_milk, vc_milk, mac_milk, vac_milk As Decimal
        Dim mc_blues, vc_blues, mac_blues, vac_blues As Decimal
        Dim mc_korda, vc_korda, mac_korda, vac_korda As Decimal

        ' Only the first row whose dia equals its dia_actual is used, and Exit For ends the scan
        ' there. Later rows for the same day are ignored.
        For Each x As DataRow In TB.Rows

            If x("dia") = x("dia_actual") Then

                ' IIf evaluates both of its arguments, so it only swaps DBNull for 0. It does not
                ' skip the read.
                m = IIf(IsDBNull(x("meta")), 0, x("meta"))
                ' A missing sale counts as 0, so the percentage shows ALCANCE 0.00%.
                v = IIf(IsDBNull(x("importe")), 0, x("importe"))
                ' Month totals are Compute sums over every row in TB, not just rows up to the
                ' current day. Compute returns DBNull when a column holds no values, and the guard
                ' turns that into 0. Because IIf evaluates both arguments, each sum is computed
                ' twice.
                ma = IIf(IsDBNull(TB.Compute("sum(meta)", "")), 0, TB.Compute("sum(meta)", ""))
                va = IIf(IsDBNull(TB.Compute("sum(importe)", "")), 0, TB.Compute("sum(importe)", ""))


                ' The same four values (day goal, day sale, month goal, month sale) are read for
                ' each brand column suffix. Day values come from the matched row and month values
                ' from the whole table.
                mc = IIf(IsDBNull(x("meta_MCH")), 0, x("meta_MCH"))
                vc = IIf(IsDBNull(x("importe_MCH")), 0, x("importe_MCH"))
                mac = IIf(IsDBNull(TB.Compute("sum(meta_MCH)", "")), 0, TB.Compute("sum(meta_MCH)", ""))
                vac = IIf(IsDBNull(TB.Compute("sum(importe_MCH)", "")), 0, TB.Compute("sum(importe_MCH)", ""))

                mc_exit = IIf(IsDBNull(x("meta_EXIT")), 0, x("meta_EXIT"))
                vc_exit = IIf(IsDBNull(x("importe_Exit")), 0, x("importe_Exit"))
                mac_exit = IIf(IsDBNull(TB.Compute("sum(meta_EXIT)", "")), 0, TB.Compute("sum(meta_EXIT)", ""))
                vac_exit = IIf(IsDBNull(TB.Compute("sum(importe_Exit)", "")), 0, TB.Compute("sum(importe_Exit)", ""))

                mc_fina = IIf(IsDBNull(x("meta_FINA")), 0, x("meta_FINA"))
                vc_fina = IIf(IsDBNull(x("importe_FINA")), 0, x("importe_FINA"))
                mac_fina = IIf(IsDBNull(TB.Compute("sum(meta_FINA)", "")), 0, TB.Compute("sum(meta_FINA)", ""))
                vac_fina = IIf(IsDBNull(TB.Compute("sum(importe_FINA)", "")), 0, TB.Compute("sum(importe_FINA)", ""))


                mc_milk = IIf(IsDBNull(x("meta_MILK")), 0, x("meta_MILK"))
                vc_milk = IIf(IsDBNull(x("importe_MILK")), 0, x("importe_MILK"))
                mac_milk = IIf(IsDBNull(TB.Compute("sum(meta_MILK)", "")), 0, TB.Compute("sum(meta_MILK)", ""))
                vac_milk = IIf(IsDBNull(TB.Compute("sum(importe_MILK)", "")), 0, TB.Compute("sum(importe_MILK)", ""))

                mc_blues = IIf(IsDBNull(x("meta_BLUES")), 0, x("meta_BLUES"))
                vc_blues = IIf(IsDBNull(x("importe_BLUES")), 0, x("importe_BLUES"))
                mac_blues = IIf(IsDBNull(TB.Compute("sum(meta_BLUES)", "")), 0, TB.Compute("sum(meta_BLUES)", ""))
                vac_blues = IIf(IsDBNull(TB.Compute("sum(importe_BLUES)", "")), 0, TB.Compute("sum(importe_BLUES)", ""))

                mc_korda = IIf(IsDBNull(x("meta_KORDA")), 0, x("meta_KORDA"))
                vc_korda = IIf(IsDBNull(x("importe_KORDA")), 0, x("importe_KORDA"))
                mac_korda = IIf(IsDBNull(TB.Compute("sum(meta_KORDA)", "")), 0, TB.Compute("sum(meta_KORDA)", ""))
                vac_korda = IIf(IsDBNull(TB.Compute("sum(importe_KORDA)", "")), 0, TB.Compute("sum(importe_KORDA)", ""))

                ' dia_texto supplies the text shown in every "Dia actual" label.
                dia = x("dia_texto")
                Exit For
            End If
        Next


        ' All six brand tabs are removed first, and each is re-added below only when its goal is
        ' non-zero. As a result the visible tabs always follow the fixed order MCH, FINA, EXIT,
        ' MILK, BLUES, KORDA, whatever their order was before.
        TabControl1.TabPages.Remove(TabPageMCH)
        TabControl1.TabPages.Remove(TabPageFINA)
        TabControl1.TabPages.Remove(TabPageEXIT)
        TabControl1.TabPages.Remove(TabPageMILK)
        TabControl1.TabPages.Remove(TabPageBLUES)
        TabControl1.TabPages.Remove(TabPageKORDA)

        ' A zero day goal takes this branch, which also keeps the divisions below from running
        ' with a zero divisor.
        If mc = 0 Then

            ' Setting min, max and value to 0 collapses the gauge, and the labels are blanked so
            ' values from an earlier call do not remain.
            Me.CircularGauge2.Scales(0).MinValue = 0
            Me.CircularGauge2.Scales(0).MaxValue = 0
            Me.CircularGauge2.Scales(0).Value = 0
            Me.LabelComponent8.Text = ""
            Me.LabelComponent9.Text = ""
            Me.LabelComponent10.Text = ""
            Me.LabelComponent11.Text = ""
            Me.LabelComponent12.Text = ""
            Me.LabelComponent13.Text = ""

            ' The second scale holds the goal marker and is reset the same way as the first.
            Me.CircularGauge2.Scales(1).MinValue = 0
            Me.CircularGauge2.Scales(1).MaxValue = 0
            Me.CircularGauge2.Scales(1).Value = 0

        Else

            ' Only tabs whose brand has a goal come back, so a brand with no goal that day has no
            ' visible page.
            TabControl1.TabPages.Add(TabPageMCH)
            ' The Decimal ratio times 100 is converted to Integer with VB rounding, which rounds
            ' halves to even. Example: a sale of 8,250 against a goal of 10,000 gives 0.825 × 100
            ' = 82.5, so p becomes 82.
            Dim p As Integer = (vc / mc) * 100
            Dim por As Decimal = vc / mc
            ' The month ratio divides the sum of sales by the sum of goals over the whole table.
            ' Its divisor includes this row's non-zero goal.
            Dim por_acum As Decimal = vac / mac
            Me.CircularGauge2.Scales(0).MinValue = 1
            ' The scale runs 35 points past the day's percentage, so the needle never sits at the
            ' far end. With p = 82 the maximum is 117.
            Me.CircularGauge2.Scales(0).MaxValue = p + 35
            ' The sale is passed both as the input and as the top of the source range, with 1 to p
            ' as the target range. Scale 0 therefore carries the sale needle.
            Me.CircularGauge2.Scales(0).Value = map(vc, 1, vc, 1, p)

            ' Multiplying the formatted text by 1 turns it back into a number before it is joined
            ' to the label. The goal label therefore does not keep the text produced by Format,
            ' unlike the VENTA and month labels.
            Me.LabelComponent8.Text = "META MCH " & Format(mc, "0,00.00") * 1
            Me.LabelComponent9.Text = "VENTA " & Format(vc, "0,00.00")
            ' FormatPercent multiplies the ratio by 100 itself. Example: 0.825 with 2 decimals
            ' shows as 82.50%.
            Me.LabelComponent10.Text = "ALCANCE " & FormatPercent(por, 2)

            ' The same day text goes into every gauge's day label.
            Me.LabelComponent11.Text = "Dia actual : " & dia

            ' The month goal is the sum of the whole goal column, and the month reach below is
            ' that sum's sales-to-goal ratio.
            Me.LabelComponent12.Text = "Meta acumulada mes : " & Format(mac, "0,00.00")
            Me.LabelComponent13.Text = "Alcance acumulado mes : " & FormatPercent(por_acum, 2)
            ' Scale 1 gets the same upper bound, p + 35, as scale 0, so both needles share one
            ' range.
            Me.CircularGauge2.Scales(1).MinValue = 0
            Me.CircularGauge2.Scales(1).MaxValue = p + 35
            ' The end angle is copied from scale 0 so that both scales' arcs end at the same
            ' angle.
            Me.CircularGauge2.Scales(1).EndAngle = Me.CircularGauge2.Scales(0).EndAngle
            ' The goal is mapped onto the target range 1 to 100, so this second needle marks the
            ' goal against the sale needle on scale 0.
            Me.CircularGauge2.Scales(1).Value = map(mc, 1, mc, 1, 100)

        End If

        ' FINA repeats the MCH steps, using CircularGauge3 and labels 14 to 19.
        If mc_fina = 0 Then

            Me.CircularGauge3.Scales(0).MinValue = 0
            Me.CircularGauge3.Scales(0).MaxValue = 0
            Me.CircularGauge3.Scales(0).Value = 0
            Me.LabelComponent14.Text = ""
            Me.LabelComponent15.Text = ""
            Me.LabelComponent16.Text = ""
            Me.LabelComponent17.Text = ""
            Me.LabelComponent18.Text = ""
            Me.LabelComponent19.Text = ""

            Me.CircularGauge3.Scales(1).MinValue = 0
            Me.CircularGauge3.Scales(1).MaxValue = 0
            Me.CircularGauge3.Scales(1).Value = 0

        Else

            ' Tabs are added in the same order as the if-blocks run, which fixes FINA as the
            ' second brand tab.
            TabControl1.TabPages.Add(TabPageFINA)
            Dim p As Integer = (vc_fina / mc_fina) * 100
            Dim por As Decimal = vc_fina / mc_fina
            Dim por_acum As Decimal = vac_fina / mac_fina
            Me.CircularGauge3.Scales(0).MinValue = 1
            Me.CircularGauge3.Scales(0).MaxValue = p + 35
            Me.CircularGauge3.Scales(0).Value = map(vc_fina, 1, vc_fina, 1, p)

            Me.LabelComponent14.Text = "META FINA " & Format(mc_fina, "0,00.00") * 1
            Me.LabelComponent15.Text = "VENTA " & Format(vc_fina, "0,00.00")
            Me.LabelComponent16.Text = "ALCANCE " & FormatPercent(por, 2)

            Me.LabelComponent17.Text = "Dia actual : " & dia

            Me.LabelComponent18.Text = "Meta acumulada mes : " & Format(mac_fina, "0,00.00")
            Me.LabelComponent19.Text = "Alcance acumulado mes : " & FormatPercent(por_acum, 2)
            Me.CircularGauge3.Scales(1).MinValue = 0
            Me.CircularGauge3.Scales(1).MaxValue = p + 35
            Me.CircularGauge3.Scales(1).EndAngle = Me.CircularGauge3.Scales(0).EndAngle
            Me.CircularGauge3.Scales(1).Value = map(mc_fina, 1, mc_fina, 1, 100)


        End If

        ' EXIT repeats the same steps, using CircularGauge4 and labels 20 to 25. Its sale column
        ' is read as importe_Exit.
        If mc_exit = 0 Then

            Me.CircularGauge4.Scales(0).MinValue = 0
            Me.CircularGauge4.Scales(0).MaxValue = 0
            Me.CircularGauge4.Scales(0).Value = 0
            Me.LabelComponent20.Text = ""
            Me.LabelComponent21.Text = ""
            Me.LabelComponent22.Text = ""
            Me.LabelComponent23.Text = ""
            Me.LabelComponent24.Text = ""
            Me.LabelComponent25.Text = ""

            Me.CircularGauge4.Scales(1).MinValue = 0
            Me.CircularGauge4.Scales(1).MaxValue = 0
            Me.CircularGauge4.Scales(1).Value = 0

        Else

            TabControl1.TabPages.Add(TabPageEXIT)
            Dim p As Integer = (vc_exit / mc_exit) * 100
            Dim por As Decimal = vc_exit / mc_exit
            Dim por_acum As Decimal = vac_exit / mac_exit
            Me.CircularGauge4.Scales(0).MinValue = 1
            Me.CircularGauge4.Scales(0).MaxValue = p + 35
            Me.CircularGauge4.Scales(0).Value = map(vc_exit, 1, vc_exit, 1, p)

            Me.LabelComponent20.Text = "META EXIT " & Format(mc_exit, "0,00.00") * 1
            Me.LabelComponent21.Text = "VENTA " & Format(vc_exit, "0,00.00")
            Me.LabelComponent22.Text = "ALCANCE " & FormatPercent(por, 2)

            Me.LabelComponent23.Text = "Dia actual : " & dia

            Me.LabelComponent24.Text = "Meta acumulada mes : " & Format(mac_exit, "0,00.00")
            Me.LabelComponent25.Text = "Alcance acumulado mes : " & FormatPercent(por_acum, 2)
            Me.CircularGauge4.Scales(1).MinValue = 0
            Me.CircularGauge4.Scales(1).MaxValue = p + 35
            Me.CircularGauge4.Scales(1).EndAngle = Me.CircularGauge4.Scales(0).EndAngle
            Me.CircularGauge4.Scales(1).Value = map(mc_exit, 1, mc_exit, 1, 100)


        End If

        ' MILK repeats the same steps, using CircularGauge5 and labels 26 to 31.
        If mc_milk = 0 Then


            Me.CircularGauge5.Scales(0).MinValue = 0
            Me.CircularGauge5.Scales(0).MaxValue = 0
            Me.CircularGauge5.Scales(0).Value = 0
            Me.LabelComponent26.Text = ""
            Me.LabelComponent27.Text = ""
            Me.LabelComponent28.Text = ""
            Me.LabelComponent29.Text = ""
            Me.LabelComponent30.Text = ""
            Me.LabelComponent31.Text = ""

            Me.CircularGauge5.Scales(1).MinValue = 0
            Me.CircularGauge5.Scales(1).MaxValue = 0
            Me.CircularGauge5.Scales(1).Value = 0

        Else

            TabControl1.TabPages.Add(TabPageMILK)
            Dim p As Integer = (vc_milk / mc_milk) * 100
            Dim por As Decimal = vc_milk / mc_milk
            Dim por_acum As Decimal = vac_milk / mac_milk
            Me.CircularGauge5.Scales(0).MinValue = 1
            Me.CircularGauge5.Scales(0).MaxValue = p + 35
            Me.CircularGauge5.Scales(0).Value = map(vc_milk, 1, vc_milk, 1, p)

            Me.LabelComponent26.Text = "META MILK " & Format(mc_milk, "0,00.00") * 1
            Me.LabelComponent27.Text = "VENTA " & Format(vc_milk, "0,00.00")
            Me.LabelComponent28.Text = "ALCANCE " & FormatPercent(por, 2)

            Me.LabelComponent29.Text = "Dia actual : " & dia

            Me.LabelComponent30.Text = "Meta acumulada mes : " & Format(mac_milk, "0,00.00")
            Me.LabelComponent31.Text = "Alcance acumulado mes : " & FormatPercent(por_acum, 2)
            Me.CircularGauge5.Scales(1).MinValue = 0
            Me.CircularGauge5.Scales(1).MaxValue = p + 35
            Me.CircularGauge5.Scales(1).EndAngle = Me.CircularGauge5.Scales(0).EndAngle
            Me.CircularGauge5.Scales(1).Value = map(mc_milk, 1, mc_milk, 1, 100)


        End If

        ' BLUES repeats the same steps, using CircularGauge6 and labels 32 to 37.
        If mc_blues = 0 Then


            Me.CircularGauge6.Scales(0).MinValue = 0
            Me.CircularGauge6.Scales(0).MaxValue = 0
            Me.CircularGauge6.Scales(0).Value = 0
            Me.LabelComponent32.Text = ""
            Me.LabelComponent33.Text = ""
            Me.LabelComponent34.Text = ""
            Me.LabelComponent35.Text = ""
            Me.LabelComponent36.Text = ""
            Me.LabelComponent37.Text = ""

            Me.CircularGauge6.Scales(1).MinValue = 0
            Me.CircularGauge6.Scales(1).MaxValue = 0
            Me.CircularGauge6.Scales(1).Value = 0

        Else

            TabControl1.TabPages.Add(TabPageBLUES)
            Dim p As Integer = (vc_blues / mc_blues) * 100
            Dim por As Decimal = vc_blues / mc_blues
            Dim por_acum As Decimal = vac_blues / mac_blues
            Me.CircularGauge6.Scales(0).MinValue = 1
            Me.CircularGauge6.Scales(0).MaxValue = p + 35
            Me.CircularGauge6.Scales(0).Value = map(vc_blues, 1, vc_blues, 1, p)

            Me.LabelComponent32.Text = "META BLUES " & Format(mc_blues, "0,00.00") * 1
            Me.LabelComponent33.Text = "VENTA " & Format(vc_blues, "0,00.00")
            Me.LabelComponent34.Text = "ALCANCE " & FormatPercent(por, 2)

            Me.LabelComponent35.Text = "Dia actual : " & dia

            Me.LabelComponent36.Text = "Meta acumulada mes : " & Format(mac_blues, "0,00.00")
            Me.LabelComponent37.Text = "Alcance acumulado mes : " & FormatPercent(por_acum, 2)
            Me.CircularGauge6.Scales(1).MinValue = 0
            Me.CircularGauge6.Scales(1).MaxValue = p + 35
            Me.CircularGauge6.Scales(1).EndAngle = Me.CircularGauge6.Scales(0).EndAngle
            Me.CircularGauge6.Scales(1).Value = map(mc_blues, 1, mc_blues, 1, 100)

        End If

        ' KORDA repeats the same steps, using CircularGauge7 and labels 38 to 43.
        If mc_korda = 0 Then


            Me.CircularGauge7.Scales(0).MinValue = 0
            Me.CircularGauge7.Scales(0).MaxValue = 0
            Me.CircularGauge7.Scales(0).Value = 0
            Me.LabelComponent38.Text = ""
            Me.LabelComponent39.Text = ""
            Me.LabelComponent40.Text = ""
            Me.LabelComponent41.Text = ""
            Me.LabelComponent42.Text = ""
            Me.LabelComponent43.Text = ""

            Me.CircularGauge7.Scales(1).MinValue = 0
            Me.CircularGauge7.Scales(1).MaxValue = 0
            Me.CircularGauge7.Scales(1).Value = 0

        Else

            TabControl1.TabPages.Add(TabPageKORDA)
            Dim p As Integer = (vc_korda / mc_korda) * 100
            Dim por As Decimal = vc_korda / mc_korda
            Dim por_acum As Decimal = vac_korda / mac_korda
            Me.CircularGauge7.Scales(0).MinValue = 1
            Me.CircularGauge7.Scales(0).MaxValue = p + 35
            Me.CircularGauge7.Scales(0).Value = map(vc_korda, 1, vc_korda, 1, p)

            Me.LabelComponent38.Text = "META KORDA " & Format(mc_korda, "0,00.00") * 1
            Me.LabelComponent39.Text = "VENTA " & Format(vc_korda, "0,00.00")
            Me.LabelComponent40.Text = "ALCANCE " & FormatPercent(por, 2)

            Me.LabelComponent41.Text = "Dia actual : " & dia

            Me.LabelComponent42.Text = "Meta acumulada mes : " & Format(mac_korda, "0,00.00")
            Me.LabelComponent43.Text = "Alcance acumulado mes : " & FormatPercent(por_acum, 2)
            Me.CircularGauge7.Scales(1).MinValue = 0
            Me.CircularGauge7.Scales(1).MaxValue = p + 35
            Me.CircularGauge7.Scales(1).EndAngle = Me.CircularGauge7.Scales(0).EndAngle
            Me.CircularGauge7.Scales(1).Value = map(mc_korda, 1, mc_korda, 1, 100)

        End If

        ' The overall gauge uses the meta and importe columns and has no tab of its own, so it
        ' stays visible whatever the brand goals are. Label 3 is not touched in either branch.
        If m = 0 Then

            Me.CircularGauge1.Scales(0).MinValue = 0
            Me.CircularGauge1.Scales(0).MaxValue = 0
            Me.CircularGauge1.Scales(0).Value = 0
            Me.LabelComponent1.Text = ""
            Me.LabelComponent2.Text = ""
            Me.LabelComponent4.Text = ""
            Me.LabelComponent5.Text = ""
            Me.LabelComponent6.Text = ""
            Me.LabelComponent7.Text = ""

            Me.CircularGauge1.Scales(1).MinValue = 0
            Me.CircularGauge1.Scales(1).MaxValue = 0
            Me.CircularGauge1.Scales(1).Value = 0

        Else

            ' This uses the same integer rounding as the brand gauges. A sale of 12,000 against a
            ' goal of 10,000 gives p = 120 and a scale maximum of 155.
            Dim p As Integer = (v / m) * 100
            Dim por As Decimal = v / m
            Dim por_acum As Decimal = va / ma


            ' Scale 0 starts at 1 when a goal exists but at 0 when it does not, which matches the
            ' brand gauges.
            Me.CircularGauge1.Scales(0).MinValue = 1
            Me.CircularGauge1.Scales(0).MaxValue = p + 35
            Me.CircularGauge1.Scales(0).Value = map(v, 1, v, 1, p)

            ' Unlike the brand labels, the overall goal keeps the text produced by Format, because
            ' it is not multiplied by 1.
            Me.LabelComponent1.Text = "META " & Format(m, "0,00.00")
            Me.LabelComponent2.Text = "VENTA " & Format(v, "0,00.00")
            Me.LabelComponent4.Text = "ALCANCE " & FormatPercent(por, 2)

            Me.LabelComponent5.Text = "Dia actual : " & dia

            Me.LabelComponent6.Text = "Meta acumulada mes : " & Format(ma, "0,00.00")
            Me.LabelComponent7.Text = "Alcance acumulado mes : " & FormatPercent(por_acum, 2)
            Me.CircularGauge1.Scales(1).MinValue = 0
            Me.CircularGauge1.Scales(1).MaxValue = p + 35
            Me.CircularGauge1.Scales(1).EndAngle = Me.CircularGauge1.Scales(0).EndAngle
            ' As with the brand gauges, the second needle maps the goal to the target range 1 to
            ' 100 on the range shared with the sale needle.
            Me.CircularGauge1.Scales(1).Value = map(m, 1, m, 1, 100)

        End If

    End Sub


#End Region


End Class
