' Recalculates dependent cells of the focused row in gvDetalle whenever one of its cells changes.
' A single CellValueChanged handler checks the edited column against independent blocks: size
' curve and size list fill talla1–talla7, origin and costs give unit and adjusted costs, price and
' a tax factor give margin and sales figures, talla quantities spread unds_totales into
' unds1–unds7, cluster units are divided by units per curve, and activation month and store date
' are kept in step. Values written here land in columns that other blocks check, so one edit can
' pass through several blocks. The form fields updCurva, cambioMes and cambioFechaTienda are set
' around specific writes so the paired curva, idmes_activacion and fechatienda blocks skip their
' own echo.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraVerticalGrid
Imports System.Net.Mail
Imports TelviZo.BusinessLogic

Partial Public Class Planeamiento_BA
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every block reads and writes the focused row only, so the row being edited must be the
    ''' focused one. The blocks run in source order, and more than one can match the same column;
    ''' for example, origen triggers all three cost blocks.
    ''' </summary>
    Private Sub gvDetalle_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvDetalle.CellValueChanged

        Dim curva As String
        Dim k As String


        ' Tax factor used by the price blocks: the tasa_igv percentage for the current year and
        ' month, divided by 100, plus 1. For a rate of 18 the factor is 1.18.
        Dim unidadEstadistica As Decimal = ((Parametro_BL.Obtener_Variable(Now.Year, Now.Month, "tasa_igv"))) / 100 + 1
        ' Cuando se cambia la Curva
        If e.Column.FieldName = "curva" Then


            ' Skipped while updCurva is non-empty, so the cleaned curve written back at the end of
            ' this block is not split a second time.
            If (gvDetalle.GetFocusedRowCellValue("curva").ToString <> "") And updCurva = "" Then ' Es para cargar las tallas
                Dim curvaTallas As String
                curvaTallas = gvDetalle.GetFocusedRowCellValue("curva").ToString ' Aqui obtengo el valor q contiene la columna curva

                ' Entries of "0" are dropped before counting. For example, "2-3-0" becomes "2-3",
                ' which matches a two-size list such as "S-M".
                curvaTallas = gvDetalle.GetFocusedRowCellValue("curva").ToString.Replace("-0", "")

                ' The curve must have as many entries as tallas has sizes. Otherwise the curve is
                ' replaced with one "1" per size and the handler stops.
                Dim arrayLength As Integer = curvaTallas.Split("-").Length ' Length de la cadena
                Dim arrayLength2 As Integer = gvDetalle.GetFocusedRowCellValue("tallas").ToString.Split("-").Length ' Length del array

                ' Si la curva no respeta el mismo formato que las tallas no pasa
                If (arrayLength <> arrayLength2) Then
                    AlertControl1.Show(Me, "Validar Texto", "El dato ingresado no tiene el mismo formato de las Tallas", "Vuelve ingresar la Curva", Global.Mantenimientos.Win.My.Resources.Resources.problema)
                    curvaTallas = ""
                    For Each i As String In (gvDetalle.GetFocusedRowCellValue("tallas").ToString).Split("-")

                        ' Builds the text backwards as "1-", "1-1-", "1-1-1-"; the trailing dash
                        ' is cut below. For three sizes the result is "1-1-1".
                        curvaTallas = "1" & "-" & curvaTallas
                    Next
                    curvaTallas = curvaTallas.Substring(0, curvaTallas.Length - 1)
                    gvDetalle.SetFocusedRowCellValue("curva", curvaTallas)
                    Exit Sub
                End If

                Dim count As Integer = 0

                ' Splits the curve as typed, including any zero entries. With "2-3-0" this gives
                ' talla1=2, talla2=3 and talla3=0.
                For Each k In (gvDetalle.GetFocusedRowCellValue("curva").ToString).Split("-")


                    count = count + 1
                    gvDetalle.SetFocusedRowCellValue("talla" & count, k)

                Next
                ' The guard is raised only for this write-back of the cleaned curve and lowered
                ' right after it, so later curve edits are processed again.
                updCurva = "N"

                gvDetalle.SetFocusedRowCellValue("curva", curvaTallas)

                updCurva = ""




            End If
        End If
        ' A new size list resets the curve to a quantity of 1 per size. For "S-M-L", talla1–talla3
        ' become 1, talla4–talla7 become 0, and curva becomes "1-1-1".
        If e.Column.FieldName = "tallas" Then ' Es para cargar las primeras tallas

            If (gvDetalle.GetFocusedRowCellValue("tallas").ToString <> "") Then
                Dim count As Integer = 0
                Dim talla As String
                For Each talla In (gvDetalle.GetFocusedRowCellValue("tallas").ToString).Split("-")

                    ' curva starts unassigned, so the first pass yields "1-"; each later size adds
                    ' "1-" in front.
                    curva = "1" & "-" & curva
                    count = count + 1

                    gvDetalle.SetFocusedRowCellValue("talla" & count, 1)


                Next
                ' Zeroes the unused slots up to the seventh, so quantities from a longer earlier
                ' list do not remain.
                For resto As Integer = count + 1 To 7
                    gvDetalle.SetFocusedRowCellValue("talla" & resto, 0)
                Next
                curva = curva.Substring(0, curva.Length - 1)

                ' updCurva is not raised here, so the curve block checks this generated curve
                ' against the new size list.
                gvDetalle.SetFocusedRowCellValue("curva", curva)

            End If

        End If
        ' Planned unit cost. For IMPORTADO, the FOB cost (empty counts as 0) times the import
        ' factor times the exchange rate. For example, 10 × 1.2 × 3.5 = 42. Any other origin
        ' copies the local cost unchanged.
        If e.Column.FieldName = "origen" Or e.Column.FieldName = "costo_fob_me_plan" Or e.Column.FieldName = "costo_unit_local_plan" Then ' Es para sacar el costo
            Dim costo As String = IIf(gvDetalle.GetFocusedRowCellValue("costo_fob_me_plan").ToString = "", "0", gvDetalle.GetFocusedRowCellValue("costo_fob_me_plan").ToString)
            If gvDetalle.GetFocusedRowCellValue("origen").ToString = "IMPORTADO" Then
                Dim cal As Decimal = CDec(costo) * CDec(txtFactorImportacion.EditValue) * CDec(txtTipoCambio.EditValue)
                gvDetalle.SetFocusedRowCellValue("costo_unit_me_plan", cal)
            Else
                gvDetalle.SetFocusedRowCellValue("costo_unit_me_plan", gvDetalle.GetFocusedRowCellValue("costo_unit_local_plan"))
            End If


        End If

        ' Same rule for the negotiated cost. For local origin, the unit cost is updated only when
        ' the local cost is filled in, so an empty local cost leaves the previous value.
        If e.Column.FieldName = "origen" Or e.Column.FieldName = "costo_fob_me_neg" Or e.Column.FieldName = "costo_unit_local_neg" Then ' Es para sacar el costo
            Dim costo As String = IIf(gvDetalle.GetFocusedRowCellValue("costo_fob_me_neg").ToString = "", "0", gvDetalle.GetFocusedRowCellValue("costo_fob_me_neg").ToString)
            If gvDetalle.GetFocusedRowCellValue("origen").ToString = "IMPORTADO" Then
                Dim cal As Decimal = CDec(costo) * CDec(txtFactorImportacion.EditValue) * CDec(txtTipoCambio.EditValue)
                gvDetalle.SetFocusedRowCellValue("costo_unit_me_neg", cal)
            Else
                If gvDetalle.GetFocusedRowCellValue("costo_unit_local_neg").ToString <> "" Then
                    gvDetalle.SetFocusedRowCellValue("costo_unit_me_neg", gvDetalle.GetFocusedRowCellValue("costo_unit_local_neg"))
                End If

            End If


        End If

        If e.Column.FieldName = "origen" Or e.Column.FieldName = "costo_fob_me_ajus" Or e.Column.FieldName = "costo_unit_local_ajus" Then ' Es para sacar el costo
            Dim costo As String = IIf(gvDetalle.GetFocusedRowCellValue("costo_fob_me_ajus").ToString = "", "0", gvDetalle.GetFocusedRowCellValue("costo_fob_me_ajus").ToString)
            If gvDetalle.GetFocusedRowCellValue("origen").ToString = "IMPORTADO" Then
                Dim cal As Decimal = CDec(costo) * CDec(txtFactorImportacion.EditValue) * CDec(txtTipoCambio.EditValue)
                gvDetalle.SetFocusedRowCellValue("costo_unit_me_ajus", cal)
            Else
                gvDetalle.SetFocusedRowCellValue("costo_unit_me_ajus", gvDetalle.GetFocusedRowCellValue("costo_unit_local_ajus"))
            End If


        End If


        ' The adjusted cost takes the higher of the planned and negotiated unit costs, with
        ' empties read as 0. A tie goes to the planned cost. For example, plan 42 and neg 40 give
        ' 42 in both adjusted columns.
        If e.Column.FieldName = "costo_unit_me_plan" Or e.Column.FieldName = "costo_unit_me_neg" Then
            If CDec(IIf(gvDetalle.GetFocusedRowCellValue("costo_unit_me_plan").ToString = "", 0, gvDetalle.GetFocusedRowCellValue("costo_unit_me_plan").ToString)) >= IIf(gvDetalle.GetFocusedRowCellValue("costo_unit_me_neg").ToString = "", 0, gvDetalle.GetFocusedRowCellValue("costo_unit_me_neg").ToString) Then
                gvDetalle.SetFocusedRowCellValue("costo_unit_local_ajus", CDec(IIf(gvDetalle.GetFocusedRowCellValue("costo_unit_me_plan").ToString = "", 0, gvDetalle.GetFocusedRowCellValue("costo_unit_me_plan").ToString)))
                ' This is written after costo_unit_local_ajus, so the chosen cost is the final
                ' value of costo_unit_me_ajus even if the previous write led the adjusted-cost
                ' block to set it.
                gvDetalle.SetFocusedRowCellValue("costo_unit_me_ajus", CDec(IIf(gvDetalle.GetFocusedRowCellValue("costo_unit_me_plan").ToString = "", 0, gvDetalle.GetFocusedRowCellValue("costo_unit_me_plan").ToString)))
            Else
                gvDetalle.SetFocusedRowCellValue("costo_unit_local_ajus", CDec(IIf(gvDetalle.GetFocusedRowCellValue("costo_unit_me_neg").ToString = "", 0, gvDetalle.GetFocusedRowCellValue("costo_unit_me_neg").ToString)))
                gvDetalle.SetFocusedRowCellValue("costo_unit_me_ajus", CDec(IIf(gvDetalle.GetFocusedRowCellValue("costo_unit_me_neg").ToString = "", 0, gvDetalle.GetFocusedRowCellValue("costo_unit_me_neg").ToString)))
            End If

        End If

        If e.Column.FieldName = "costo_unit_me_neg" Or e.Column.FieldName = "pvp" Then
            If gvDetalle.GetFocusedRowCellValue("costo_unit_me_neg").ToString <> "" Then
                ' Initial markup: 1 − (negotiated cost × tax factor ÷ pvp). With cost 40, factor
                ' 1.18 and pvp 100, the result is 1 − 47.2/100 = 0.528. pvp must hold a non-zero
                ' number here.
                gvDetalle.SetFocusedRowCellValue("porcentaje_imu", 1 - (((CDec(gvDetalle.GetFocusedRowCellValue("costo_unit_me_neg").ToString) * unidadEstadistica) / (CDec(gvDetalle.GetFocusedRowCellValue("pvp").ToString)))))
            End If

            If gvDetalle.GetFocusedRowCellValue("pvp").ToString <> "" Then
                ' Promotional price: pvp × (1 − discount), with an empty discount read as 0. pvp
                ' 100 with a discount of 0.2 gives 80.
                gvDetalle.SetFocusedRowCellValue("porcentaje_prom", CDec(gvDetalle.GetFocusedRowCellValue("pvp").ToString) * (1 - CDec(IIf(gvDetalle.GetFocusedRowCellValue("porcentaje_dscto").ToString = "", 0, gvDetalle.GetFocusedRowCellValue("porcentaje_dscto").ToString))))
                ' Retail sales without tax: pvp × total units ÷ tax factor. For example, 100 × 50
                ' ÷ 1.18 ≈ 4237.29.
                gvDetalle.SetFocusedRowCellValue("vta_retail", (CDec(gvDetalle.GetFocusedRowCellValue("pvp").ToString) * CDec(gvDetalle.GetFocusedRowCellValue("unds_totales").ToString)) / unidadEstadistica)
                If gvDetalle.GetFocusedRowCellValue("costo_unit_me_neg").ToString <> "" Then
                    ' Uses porcentaje_prom as just derived from the current pvp.
                    gvDetalle.SetFocusedRowCellValue("porcentaje_gm_sb", 1 - (((CDec(gvDetalle.GetFocusedRowCellValue("costo_unit_me_neg").ToString) * unidadEstadistica) / (CDec(gvDetalle.GetFocusedRowCellValue("porcentaje_prom").ToString)))))
                End If
            End If

            ' Runs even when pvp is empty, using the porcentaje_prom already on the row. With 80 ×
            ' 50 ÷ 1.18 the result is ≈ 3389.83.
            gvDetalle.SetFocusedRowCellValue("vta_neta_sell_out", (CDec(gvDetalle.GetFocusedRowCellValue("porcentaje_prom").ToString) * CDec(gvDetalle.GetFocusedRowCellValue("unds_totales").ToString)) / unidadEstadistica)
        End If
        ' Spreads unds_totales across the sizes in proportion to the talla quantities. Each write
        ' from the curva and tallas blocks also matches here.
        If e.Column.FieldName = "unds_totales" Or e.Column.FieldName = "talla1" Or e.Column.FieldName = "talla2" _
           Or e.Column.FieldName = "talla3" Or e.Column.FieldName = "talla4" Or e.Column.FieldName = "talla5" _
           Or e.Column.FieldName = "talla6" Or e.Column.FieldName = "talla7" Then

            Dim cant1 As String = IIf(gvDetalle.GetFocusedRowCellValue("talla1").ToString = "", "0", gvDetalle.GetFocusedRowCellValue("talla1").ToString)
            Dim cant2 As String = IIf(gvDetalle.GetFocusedRowCellValue("talla2").ToString = "", "0", gvDetalle.GetFocusedRowCellValue("talla2").ToString)
            Dim cant3 As String = IIf(gvDetalle.GetFocusedRowCellValue("talla3").ToString = "", "0", gvDetalle.GetFocusedRowCellValue("talla3").ToString)
            Dim cant4 As String = IIf(gvDetalle.GetFocusedRowCellValue("talla4").ToString = "", "0", gvDetalle.GetFocusedRowCellValue("talla4").ToString)
            Dim cant5 As String = IIf(gvDetalle.GetFocusedRowCellValue("talla5").ToString = "", "0", gvDetalle.GetFocusedRowCellValue("talla5").ToString)
            Dim cant6 As String = IIf(gvDetalle.GetFocusedRowCellValue("talla6").ToString = "", "0", gvDetalle.GetFocusedRowCellValue("talla6").ToString)
            Dim cant7 As String = IIf(gvDetalle.GetFocusedRowCellValue("talla7").ToString = "", "0", gvDetalle.GetFocusedRowCellValue("talla7").ToString)

            Dim cant As Decimal
            ' The sum of the seven quantities is the divisor for every share, so at least one
            ' quantity must be non-zero.
            cant = CDec(cant1) + CDec(cant2) + CDec(cant3) + CDec(cant4) + CDec(cant5) + CDec(cant6) + CDec(cant7)
            ' Each share is formatted with "##": rounded to a whole number, and zero is stored as
            ' empty text. With curve 1-2-1 and a total of 40, the results are 10, 20, 10, and
            ' empty for unds4–unds7.
            gvDetalle.SetFocusedRowCellValue("unds1", String.Format("{0:##}", ((CDec(cant1) / cant) * CDec(gvDetalle.GetFocusedRowCellValue("unds_totales").ToString))))
            gvDetalle.SetFocusedRowCellValue("unds2", String.Format("{0:##}", ((CDec(cant2) / cant) * CDec(gvDetalle.GetFocusedRowCellValue("unds_totales").ToString))))
            gvDetalle.SetFocusedRowCellValue("unds3", String.Format("{0:##}", ((CDec(cant3) / cant) * CDec(gvDetalle.GetFocusedRowCellValue("unds_totales").ToString))))
            gvDetalle.SetFocusedRowCellValue("unds4", String.Format("{0:##}", ((CDec(cant4) / cant) * CDec(gvDetalle.GetFocusedRowCellValue("unds_totales").ToString))))
            gvDetalle.SetFocusedRowCellValue("unds5", String.Format("{0:##}", ((CDec(cant5) / cant) * CDec(gvDetalle.GetFocusedRowCellValue("unds_totales").ToString))))
            gvDetalle.SetFocusedRowCellValue("unds6", String.Format("{0:##}", ((CDec(cant6) / cant) * CDec(gvDetalle.GetFocusedRowCellValue("unds_totales").ToString))))
            gvDetalle.SetFocusedRowCellValue("unds7", String.Format("{0:##}", ((CDec(cant7) / cant) * CDec(gvDetalle.GetFocusedRowCellValue("unds_totales").ToString))))
        End If
        ' Sacando la curva 

        If e.Column.FieldName = "unds_x_curva" Or e.Column.FieldName = "unid_cluster_a" Then
            ' Cluster A stores its ratio as "N"-formatted text (grouped digits, two decimals).
            ' Clusters B and C store the raw decimal. For example, 120 units ÷ 12 per curve gives
            ' 10.
            gvDetalle.SetFocusedRowCellValue("curva_cluster_a", String.Format("{0:N}", CDec(IIf(gvDetalle.GetFocusedRowCellValue("unid_cluster_a").ToString = "", "0", gvDetalle.GetFocusedRowCellValue("unid_cluster_a").ToString)) / CDec(gvDetalle.GetFocusedRowCellValue("unds_x_curva").ToString)))
        End If

        If e.Column.FieldName = "unds_x_curva" Or e.Column.FieldName = "unid_cluster_b" Then
            gvDetalle.SetFocusedRowCellValue("curva_cluster_b", CDec(IIf(gvDetalle.GetFocusedRowCellValue("unid_cluster_b").ToString = "", "0", gvDetalle.GetFocusedRowCellValue("unid_cluster_b").ToString)) / CDec(gvDetalle.GetFocusedRowCellValue("unds_x_curva").ToString))
        End If

        If e.Column.FieldName = "unds_x_curva" Or e.Column.FieldName = "unid_cluster_c" Then
            gvDetalle.SetFocusedRowCellValue("curva_cluster_c", CDec(IIf(gvDetalle.GetFocusedRowCellValue("unid_cluster_c").ToString = "", "0", gvDetalle.GetFocusedRowCellValue("unid_cluster_c").ToString)) / CDec(gvDetalle.GetFocusedRowCellValue("unds_x_curva").ToString))
        End If

        If e.Column.FieldName = "unds_x_curva" Or e.Column.FieldName = "unid_tradicional" Then
            ' Only this block checks unds_x_curva for empty, writing "0" in that case. Clusters
            ' A–C and txd divide by it directly.
            If gvDetalle.GetFocusedRowCellValue("unds_x_curva").ToString = "" Then
                gvDetalle.SetFocusedRowCellValue("curva_tradicional", "0")
            Else
                gvDetalle.SetFocusedRowCellValue("curva_tradicional", CDec(IIf(gvDetalle.GetFocusedRowCellValue("unid_tradicional").ToString = "", "0", gvDetalle.GetFocusedRowCellValue("unid_tradicional").ToString) / CDec(gvDetalle.GetFocusedRowCellValue("unds_x_curva").ToString)))
            End If
        End If

        If e.Column.FieldName = "unds_x_curva" Or e.Column.FieldName = "unid_txd" Then
            ' Here the empty check is on unid_txd rather than on units per curve, so an empty txd
            ' count gives "0" whatever unds_x_curva holds.
            If gvDetalle.GetFocusedRowCellValue("unid_txd").ToString = "" Then
                gvDetalle.SetFocusedRowCellValue("curva_txd", "0")
            Else
                gvDetalle.SetFocusedRowCellValue("curva_txd", CDec(IIf(gvDetalle.GetFocusedRowCellValue("unid_txd").ToString = "", "0", gvDetalle.GetFocusedRowCellValue("unid_txd").ToString)) / CDec(gvDetalle.GetFocusedRowCellValue("unds_x_curva").ToString))
            End If
        End If


        ' Es para sacar el Mes
        If (e.Column.FieldName = "idmes_activacion") And cambioMes = "" Then
            If gvDetalle.GetFocusedRowCellValue("idmes_activacion").ToString <> "" Then
                Dim mess As String
                Dim fecha As String
                mess = gvDetalle.GetFocusedRowCellValue("idmes_activacion").ToString()
                Select Case mess
                    Case "1"
                        ' Produces the first day of the month in the current year as text in
                        ' day/month/year order. A month code outside 1–12 leaves fecha unassigned.
                        fecha = "01/01/" & Now.Year
                    Case "2"
                        fecha = "01/02/" & Now.Year
                    Case "3"
                        fecha = "01/03/" & Now.Year
                    Case "4"
                        fecha = "01/04/" & Now.Year
                    Case "5"
                        fecha = "01/05/" & Now.Year
                    Case "6"
                        fecha = "01/06/" & Now.Year
                    Case "7"
                        fecha = "01/07/" & Now.Year
                    Case "8"
                        fecha = "01/08/" & Now.Year
                    Case "9"
                        fecha = "01/09/" & Now.Year
                    Case "10"
                        fecha = "01/10/" & Now.Year
                    Case "11"
                        fecha = "01/11/" & Now.Year
                    Case "12"
                        fecha = "01/12/" & Now.Year
                    Case Else
                End Select

                ' The flag stops the fechatienda block below from reacting to this write and
                ' writing the month back.
                cambioFechaTienda = "S"
                gvDetalle.SetFocusedRowCellValue("fechatienda", fecha)
                cambioFechaTienda = ""
            End If
        End If


        ' Es para sacar el número del mes.
        If (e.Column.FieldName = "fechatienda") And cambioFechaTienda = "" Then
            If gvDetalle.GetFocusedRowCellValue("fechatienda").ToString <> "" Then
                ' The store date is parsed with CDate, so its text must be a date the current
                ' culture accepts.
                Dim fechatienda As Date = CDate(gvDetalle.GetFocusedRowCellValue("fechatienda"))
                Dim mess As Integer
                Dim MonthName As String
                mess = fechatienda.Month
                Select Case mess
                    Case 1
                        MonthName = "ENERO"
                    Case 2
                        MonthName = "FEBRERO"
                    Case 3
                        MonthName = "MARZO"
                    Case 4
                        MonthName = "ABRIL"
                    Case 5
                        MonthName = "MAYO"
                    Case 6
                        MonthName = "JUNIO"
                    Case 7
                        MonthName = "JULIO"
                    Case 8
                        MonthName = "AGOSTO"
                    Case 9
                        MonthName = "SEPTIEMBRE"
                    Case 10
                        MonthName = "OCTUBRE"
                    Case 11
                        MonthName = "NOVIEMBRE"
                    Case 12
                        MonthName = "DICIEMBRE"
                End Select

                ' The flag stops the idmes_activacion block from reacting to this write and
                ' rebuilding the date as the first of the month.
                cambioMes = "S"
                gvDetalle.SetFocusedRowCellValue("idmes_activacion", mess)
                cambioMes = ""
            End If
        End If


    End Sub


End Class
