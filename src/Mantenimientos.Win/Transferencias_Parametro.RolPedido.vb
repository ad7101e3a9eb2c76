' Manages two grids on the form: a week-by-day table for a yearly period and a table of per-line
' percentages. The shared TBRolPedido table keeps one row per week, with a value for each weekday,
' for every period loaded so far. The spinner's change event loads a period from the business
' layer, or creates default weeks when none exist, and filters the grid to it. Rows of the shared
' TBListaBlanca table, matched by weekday and week number, decide which day cells are coloured and
' may be edited. Edits to the line grid are summed over five percentage columns and rejected when
' the sum goes over 100.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports System.Globalization

Partial Public Class Transferencias_Parametro
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Resets one week of a period to the same defaults used for new weeks. The week is found by
    ''' its "S" label, so pSemana is the bare number, such as "7" for "S7".
    ''' </summary>
    Private Sub ActualizarRolPedido(pPeriodo As String, pSemana As String)
        Dim rolX As DataRow = TBRolPedido.Select("periodo='" + pPeriodo + "' and semana='S" + pSemana + "'").FirstOrDefault

        rolX.Item("dia_lunes") = -2
        rolX.Item("dia_martes") = -1
        rolX.Item("dia_miercoles") = -1
        rolX.Item("dia_jueves") = -1
        rolX.Item("dia_viernes") = -1
        rolX.Item("dia_sabado") = -1
        rolX.Item("dia_domingo") = 0

        ' AcceptChanges marks every pending change in the whole table as accepted, not just this
        ' row's, so they no longer show as modified.
        TBRolPedido.AcceptChanges()

        Me.gcRolPedido.DataSource = TBRolPedido
    End Sub

    Private Sub LLenarRolPeriodo(ByVal periodo As String)


        ' A periodo of "1900" loads nothing and leaves the grid as it was.
        If periodo <> "1900" Then
            ' Loads from the business layer while the table is missing or empty; a period not yet
            ' in the table is loaded and merged into the same table.
            If TBRolPedido Is Nothing OrElse TBRolPedido.Rows.Count = 0 Then
                TBRolPedido = ReposicionesParametros_BL.Listar_Parametro_Rol_Pedido("periodo=" + periodo)
                TBRolPedido.Columns.Add("semana", GetType(String))
            ElseIf TBRolPedido.Select("periodo='" & periodo & "'").Length = 0 Then
                TBRolPedido.Merge(ReposicionesParametros_BL.Listar_Parametro_Rol_Pedido("periodo=" + periodo))
            End If

            If TBListaBlanca IsNot Nothing AndAlso TBListaBlanca.Rows.Count > 0 Then
                ' Copies only this period's white-list rows. When the period has none,
                ' TBListaBlancaToRol keeps whatever it held before.
                Dim rx As DataRow = TBListaBlanca.Select("periodo=" + periodo).FirstOrDefault
                If rx IsNot Nothing Then
                    TBListaBlancaToRol = TBListaBlanca.Select("periodo=" + periodo).CopyToDataTable
                End If

            End If

            ' Covers tables built through the merge path, where the first-load branch that adds
            ' the column never ran.
            If TBRolPedido.Columns.Contains("semana") Then
            Else
                TBRolPedido.Columns.Add("semana", GetType(String))
            End If


            Dim rowbusqueda As DataRow = TBRolPedido.Select("periodo='" & periodo & "' ").FirstOrDefault

            If rowbusqueda Is Nothing Then

                Dim cantidadSemana As Int32
                ' The week count follows the spinner's year, not the periodo argument: it is the week
                ' of December 31 as the white list numbers weeks (Sunday first, week 1 holds January
                ' 1), so 2025 gives 53 weeks and 2028 gives 54.
                cantidadSemana = DatePart(DateInterval.WeekOfYear, New Date(Convert.ToInt32(sePeriodoRol.Value), 12, 31), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)


                For i As Integer = 1 To cantidadSemana
                    Dim xrow As DataRow = TBRolPedido.NewRow

                    ' Each new row gets the week number as its id and "S" plus that number as its
                    ' label. For example, a 53-week year gives rows 1 to 53 labelled S1 to S53,
                    ' all with Monday -2, Tuesday to Saturday -1 and Sunday 0.
                    xrow.Item("idrol_pedido") = i
                    xrow.Item("semana") = "S" + i.ToString()
                    xrow.Item("dia_lunes") = -2
                    xrow.Item("dia_martes") = -1
                    xrow.Item("dia_miercoles") = -1
                    xrow.Item("dia_jueves") = -1
                    xrow.Item("dia_viernes") = -1
                    xrow.Item("dia_sabado") = -1
                    xrow.Item("dia_domingo") = 0
                    xrow.Item("periodo") = periodo

                    TBRolPedido.Rows.Add(xrow)
                Next

                'LLenar la Semana en numero
            Else
                ' Renumbers this period's rows in table order as S1, S2, …, so
                ' row order must match week order.
                Dim i As Integer = 0
                For Each xrow As DataRow In TBRolPedido.Select("periodo='" & periodo & "'")

                    i = i + 1
                    xrow.Item("semana") = "S" + i.ToString()
                Next
            End If

            ' The table keeps every period loaded (Grabar saves them all); the grid shows this one.
            Me.gvRolPedido.ActiveFilterString = "[periodo] = " & periodo
            Me.gcRolPedido.DataSource = TBRolPedido

        End If


    End Sub

    Private Sub sePeriodoRol_EditValueChanged(sender As Object, e As EventArgs) Handles sePeriodoRol.EditValueChanged

        Dim periodo = sePeriodoRol.Value
        LLenarRolPeriodo(periodo)

    End Sub

    Private Sub gvRolPedido_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvRolPedido.CellValueChanged
        ' Writes the edited cell back to the DataRow at once, instead of waiting until focus
        ' leaves the row.
        gvRolPedido.UpdateCurrentRow()
    End Sub

    Private Sub gvRolPedido_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles gvRolPedido.RowCellStyle
        Dim detail As System.Globalization.CultureInfo = New CultureInfo("Es-Es")
        Dim View As GridView = sender

        ' Every white-list row is compared, whatever its period. A cell matches when the first two
        ' letters of the date's Spanish day name ("LU", "MA", "MI", "JU", "VI", "SÁ", "DO") equal
        ' the first two of the column caption, and the row's week number equals the grid row's
        ' label without its "S".
        For Each xrow As DataRow In TBListaBlanca.Rows
            Dim fecha As DateTime = xrow.Item("fecha")
            Dim nombreDia As String = detail.DateTimeFormat.GetDayName(fecha.DayOfWeek)

            Dim nroSemana As Integer = xrow.Item("Semana")

            Dim currentSemana As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("semana"))

            ' Strips the leading "S" from one- or two-digit labels: "S5" becomes "5" and "S12"
            ' becomes "12".
            If currentSemana.Length = 2 Then
                currentSemana = currentSemana.Substring(1, 1)
            End If

            If currentSemana.Length = 3 Then
                currentSemana = currentSemana.Substring(1, 2)
            End If

            If (nombreDia.Substring(0, 2).ToUpper = e.Column.Caption.Substring(0, 2).ToUpper And nroSemana.ToString() = currentSemana) Then
                e.Appearance.BackColor = Color.LightBlue
                ' AllowEdit is a column-wide option, so one match opens the whole column. Whether
                ' a single cell may be edited is decided in ShowingEditor.
                e.Column.OptionsColumn.AllowEdit = True
            End If
        Next
    End Sub

    Private Sub gvRolPedido_ShowingEditor(sender As Object, e As CancelEventArgs) Handles gvRolPedido.ShowingEditor

        Dim detail As System.Globalization.CultureInfo = New CultureInfo("Es-Es")
        Dim View As GridView = sender

        Me.gvRolPedido.FocusedRowHandle = View.FocusedRowHandle
        Me.gvRolPedido.FocusedColumn = Me.gvRolPedido.FocusedColumn

        Dim currentColumnDayName As String = Me.gvRolPedido.FocusedColumn.ToString()
        ' A non-matching row sets Cancel to True but the loop goes on. The first match clears
        ' Cancel and leaves, so the editor opens only if some white-list row fits the focused week
        ' and day. With an empty white list, Cancel keeps its incoming value.
        For Each xrow As DataRow In TBListaBlanca.Rows
            Dim fecha As DateTime = xrow.Item("fecha")
            Dim nombreDia As String = detail.DateTimeFormat.GetDayName(fecha.DayOfWeek)
            Dim nroSemana As Integer = xrow.Item("Semana")

            Dim currentSemana As String = View.GetRowCellDisplayText(Me.gvRolPedido.FocusedRowHandle, View.Columns("semana"))

            If currentSemana.Length = 2 Then
                currentSemana = currentSemana.Substring(1, 1)
            End If

            If currentSemana.Length = 3 Then
                currentSemana = currentSemana.Substring(1, 2)
            End If

            If (nombreDia.Substring(0, 2).ToUpper = currentColumnDayName.Substring(0, 2).ToUpper And nroSemana.ToString() = currentSemana) Then
                e.Cancel = False
                Exit Sub
            End If

            e.Cancel = True
        Next
    End Sub

    Private Sub ActualizaLineaXLinea()


    End Sub

    Private Sub gvLinea_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvLinea.CellValueChanged
        ' Looks up the edited line by the focused row's idlinea and rebuilds its total from
        ' PORC_S0 to PORC_S4, with a blank value counting as 0.
        Dim opcionRow As DataRow = TBLineas.Select("idlinea = " & gvLinea.GetFocusedRowCellValue("idlinea") & "").FirstOrDefault

        Dim porcentajeS0 As Double = IIf(opcionRow("PORC_S0").ToString = "", 0, opcionRow("PORC_S0"))
        Dim porcentajeS1 As Double = IIf(opcionRow("PORC_S1").ToString = "", 0, opcionRow("PORC_S1"))
        Dim porcentajeS2 As Double = IIf(opcionRow("PORC_S2").ToString = "", 0, opcionRow("PORC_S2"))
        Dim porcentajeS3 As Double = IIf(opcionRow("PORC_S3").ToString = "", 0, opcionRow("PORC_S3"))
        Dim porcentajeS4 As Double = IIf(opcionRow("PORC_S4").ToString = "", 0, opcionRow("PORC_S4"))

        ' The total is written before the check, so the row keeps a sum over 100 even when the
        ' edit is refused.
        opcionRow("total") = porcentajeS0 + porcentajeS1 + porcentajeS2 + porcentajeS3 + porcentajeS4

        ' Only sums above 100 are refused; lower sums pass. For example, 40 + 30 + 20 + 15 = 105
        ' shows the alert and returns before the editor is closed and the row is committed.
        If opcionRow("total") > 100 Then
            AlertControl1.Show(Me, "Denegado", "La suma de los porcentajes tiene que ser 100%", "Denegado", My.Resources.warning1)
            Exit Sub
        End If

        gvLinea.CloseEditor()
        gvLinea.UpdateCurrentRow()
    End Sub
End Class
