' Fills the replenishment edit form when it loads: it binds the route rows for the code in
' txtCodigo to the grid and derives three values from the first route row. That row's dispatch-day
' flags give the dispatch cycle. Each flagged day's order day comes from this year's order-role
' parameter rows for the previous and current week. The gaps between consecutive order days give
' the rolling-day string. The results are dash-separated day codes or numbers written to
' txtRolDespacho, txtRolPedido and txtOrderCycle, and the order matters because the order-day
' string built first feeds the gap calculation at the end.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports Reportes.Win.RepGeneral
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Imports TelviZo
Imports TelviZo.Factory

Imports Notificaciones.Win
Imports System.Speech.Synthesis

Partial Public Class ReposicionesLocalEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs once on form load. The result depends on the clock (week number and weekday) and on the
    ''' first row returned for the route code, so the same record can show different cycles on
    ''' different days.
    ''' </summary>
    Private Sub Man_Almacen_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Starts as Nothing. VB's & treats Nothing as an empty string, so the first flagged day is
        ' appended without a leading dash, and every later day gets "-" once a flagged day has set
        ' this.
        Dim cadenaSeparador As String

        Inicio()

        ' Route rows for the code currently in txtCodigo; the grid shows all of them, but only the
        ' first is used for the cycle fields.
        Dim DtTable As DataTable = ReposicionesLocal_BL.CargarRutas(Me.txtCodigo.Text)
        ' Filter text built from the current calendar year, so only rows whose Periodo equals this
        ' year come back.
        Dim dtParametro As DataTable = ReposicionesParametros_BL.Listar_Parametro_Rol_Pedido(" Periodo = " + Date.Now.Year.ToString())

        ' Week number counted with weeks starting on Sunday, where week 1 is the week holding 1
        ' January, so the count starts at 1.
        Dim iWeek As Integer = DatePart(DateInterval.WeekOfYear, Date.Now, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

        Dim drCicloPedidoAnterior As DataRow
        Dim drCicloPedidoActual As DataRow

        ' Rows are picked by position: in week 1 the previous row is index 0 and the current row
        ' is index 1. The table must hold at least iWeek + 1 rows or this indexing throws, and
        ' each row must carry the dia_lunes to dia_domingo columns read below.
        drCicloPedidoAnterior = dtParametro.Rows((iWeek - 1))
        drCicloPedidoActual = dtParametro.Rows((iWeek))

        'Configurando grilla
        GridControl1.DataSource = DtTable
        ' Column widths are fitted after binding so they match the loaded route data.
        GridView1.BestFitColumns()

        ' With no route rows the grid is empty and none of the text boxes below is touched.
        If DtTable.Rows.Count > 0 Then
            Dim dr As System.Data.DataRow
            dr = DtTable.Rows(0)

            ' cicloDespacho collects dispatch day codes in Monday-to-Sunday order (L, M, MI, J, V,
            ' S, D); cicloPedidoSemanaSiguiente collects the matching order-day codes.
            Dim cicloDespacho As String = String.Empty
            Dim cicloPedidoSemanaSiguiente As String = String.Empty

            ' Every weekday block follows one pattern: append the day to the dispatch string, then
            ' turn that day's negative offset into the weekday that many days earlier. For
            ' example, Monday with -2 gives S, and Monday with -1 gives D.
            If dr("FLAG_LUNES").ToString() = "S" Then
                cicloDespacho = "L"

                ' The current week's offset is used only when it reaches back at least 2 days for
                ' Monday (3 for Tuesday, and so on up to 7 for Saturday). Example: dia_lunes = -3
                ' in the current row gives 3 >= 2, so the order day is V.
                If (drCicloPedidoActual("dia_lunes") * -1 >= 2) Then
                    Select Case drCicloPedidoActual("dia_lunes")
                        Case -2
                            cicloPedidoSemanaSiguiente = "S"
                        Case -3
                            cicloPedidoSemanaSiguiente = "V"
                        Case -4
                            cicloPedidoSemanaSiguiente = "J"
                        Case -5
                            cicloPedidoSemanaSiguiente = "MI"
                        Case -6
                            cicloPedidoSemanaSiguiente = "M"
                        Case -7
                            cicloPedidoSemanaSiguiente = "L"
                    End Select

                Else 'si el factor cicloPedido < 2

                    ' Otherwise the previous week's row is read for the same column, even though
                    ' the test above used the current row. An offset of 0 or a positive value
                    ' matches no case and adds no order day.
                    Select Case drCicloPedidoAnterior("dia_lunes")
                        Case -1
                            cicloPedidoSemanaSiguiente = "D"
                        Case -2
                            cicloPedidoSemanaSiguiente = "S"
                        Case -3
                            cicloPedidoSemanaSiguiente = "V"
                        Case -4
                            cicloPedidoSemanaSiguiente = "J"
                        Case -5
                            cicloPedidoSemanaSiguiente = "MI"
                        Case -6
                            cicloPedidoSemanaSiguiente = "M"
                    End Select

                End If
                cadenaSeparador = "-"

            End If

            If dr("FLAG_MARTES").ToString() = "S" Then

                ' If Monday was not flagged, cicloDespacho is still empty and cadenaSeparador is
                ' still Nothing, so this yields just "M".
                cicloDespacho = cicloDespacho & cadenaSeparador & "M"

                If (drCicloPedidoActual("dia_martes") * -1 >= 3) Then
                    ' This branch assigns rather than appends, so an order day already collected
                    ' for Monday is replaced by this one. Example: -4 is four days before Tuesday,
                    ' which gives V. Offsets not listed leave the string unchanged.
                    Select Case drCicloPedidoActual("dia_martes")
                        Case -3
                            cicloPedidoSemanaSiguiente = "S"
                        Case -4
                            cicloPedidoSemanaSiguiente = "V"
                        Case -5
                            cicloPedidoSemanaSiguiente = "J"
                        Case -6
                            cicloPedidoSemanaSiguiente = "MI"
                        Case -7
                            cicloPedidoSemanaSiguiente = "M"

                    End Select
                Else 'si el factor cicloPedido < 3

                    ' Appends the previous-week order day. Example: Monday flagged with order day
                    ' D and dia_martes = -1 gives "D-L".
                    Select Case drCicloPedidoAnterior("dia_martes")
                        Case -1
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "L"
                        Case -2
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "D"
                        Case -3
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "S"
                        Case -4
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "V"
                        Case -5
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "J"
                        Case -6
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "MI"
                    End Select
                End If
                cadenaSeparador = "-"
            End If
            If dr("FLAG_MIERCOLES").ToString() = "S" Then

                cicloDespacho = cicloDespacho & cadenaSeparador & "MI"

                ' The threshold rises by one per weekday: Wednesday switches to the current row at
                ' -4 or lower.
                If (drCicloPedidoActual("dia_miercoles") * -1 >= 4) Then

                    Select Case drCicloPedidoActual("dia_miercoles")
                        Case -4
                            cicloPedidoSemanaSiguiente = "S"
                        Case -5
                            cicloPedidoSemanaSiguiente = "V"
                        Case -6
                            cicloPedidoSemanaSiguiente = "J"
                        Case -7
                            cicloPedidoSemanaSiguiente = "MI"
                    End Select


                Else 'si el factor cicloPedido < 4

                    Select Case drCicloPedidoAnterior("dia_miercoles")
                        Case -1
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "M"
                        Case -2
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "L"
                        Case -3
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "D"
                        Case -4
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "S"
                        Case -5
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "V"
                        Case -6
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "J"

                    End Select

                End If
                cadenaSeparador = "-"
            End If
            If dr("FLAG_JUEVES").ToString() = "S" Then
                cicloDespacho = cicloDespacho & cadenaSeparador & "J"

                ' Thursday needs -5 or lower; -5, -6 and -7 give S, V and J.
                If (drCicloPedidoActual("dia_jueves") * -1 >= 5) Then

                    Select Case drCicloPedidoActual("dia_jueves")
                        Case -5
                            cicloPedidoSemanaSiguiente = "S"
                        Case -6
                            cicloPedidoSemanaSiguiente = "V"
                        Case -7
                            cicloPedidoSemanaSiguiente = "J"

                    End Select

                Else 'si el factor cicloPedido < 5

                    Select Case drCicloPedidoAnterior("dia_jueves")
                        Case -1
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "MI"
                        Case -2
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "M"
                        Case -3
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "L"
                        Case -4
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "D"
                        Case -5
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "S"
                        Case -6
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "V"
                    End Select

                End If
                cadenaSeparador = "-"
            End If
            If dr("FLAG_VIERNES").ToString() = "S" Then

                cicloDespacho = cicloDespacho & cadenaSeparador & "V"

                ' Friday switches only at -6 or -7, which give S and V.
                If (drCicloPedidoActual("dia_viernes") * -1 >= 6) Then

                    Select Case drCicloPedidoActual("dia_viernes")
                        Case -6
                            cicloPedidoSemanaSiguiente = "S"
                        Case -7
                            cicloPedidoSemanaSiguiente = "V"

                    End Select

                Else 'si el factor cicloPedido < 6

                    Select Case drCicloPedidoAnterior("dia_viernes")
                        Case -1
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "J"
                        Case -2
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "MI"
                        Case -3
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "M"
                        Case -4
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "L"
                        Case -5
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "D"
                        Case -6
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "S"

                    End Select

                End If
                cadenaSeparador = "-"
            End If
            If dr("FLAG_SABADO").ToString() = "S" Then

                cicloDespacho = cicloDespacho & cadenaSeparador & "S"

                ' Saturday switches only at -7, which maps back to S itself.
                If (drCicloPedidoActual("dia_sabado") * -1 >= 7) Then

                    Select Case drCicloPedidoActual("dia_sabado")
                        Case -7
                            cicloPedidoSemanaSiguiente = "S"

                    End Select


                Else 'si el factor cicloPedido < 7

                    Select Case drCicloPedidoAnterior("dia_sabado")
                        Case -1
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "V"
                        Case -2
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "J"
                        Case -3
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "MI"
                        Case -4
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "M"
                        Case -5
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "L"
                        Case -6
                            cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "D"
                    End Select
                End If
                cadenaSeparador = "-"
            End If
            ' Sunday has no current-week branch: when flagged, its order day comes from the
            ' previous week's row and is appended. Example: dia_domingo = -1 gives S.
            If dr("FLAG_DOMINGO").ToString() = "S" Then

                cicloDespacho = cicloDespacho & cadenaSeparador & "D"

                Select Case drCicloPedidoAnterior("dia_domingo")
                    Case -1
                        cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "S"
                    Case -2
                        cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "V"
                    Case -3
                        cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "J"
                    Case -4
                        cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "MI"
                    Case -5
                        cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "M"
                    Case -6
                        cicloPedidoSemanaSiguiente = cicloPedidoSemanaSiguiente & cadenaSeparador & "L"
                End Select

            End If

            ' position is a running total rather than a per-day distance: each flagged day adds
            ' its distance from today, and the new total is then appended.
            Dim position As Integer = 0

            Dim arrayCicloPedido As String()
            arrayCicloPedido = cicloPedidoSemanaSiguiente.Split("-")


            ' This is the English weekday name from DayOfWeek. FirstDayOfWeek members carry the
            ' same names, so the Case strings below match it independent of culture.
            Dim diaHoy As String = Date.Now.DayOfWeek.ToString()

            Dim cicloPedidoIni As String = String.Empty


            ' For today's weekday, the other six days are visited starting tomorrow and wrapping
            ' round the week, adding 1 for tomorrow up to 6 for yesterday.
            Select Case diaHoy

                Case FirstDayOfWeek.Monday.ToString()

                    ' If today is not a dispatch day, nothing is added and cicloPedidoIni stays
                    ' empty.
                    If dr("FLAG_LUNES").ToString() = "N" Then Exit Select

                    ' Example for a Monday with Wednesday and Friday flagged: Wednesday adds 2
                    ' (position 2) and Friday adds 4 (position 6), so cicloPedidoIni is "26", with
                    ' the digits joined without a separator.
                    If dr("FLAG_MARTES").ToString() = "S" Then
                        position += 1 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_MIERCOLES").ToString() = "S" Then
                        position += 2 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_JUEVES").ToString() = "S" Then
                        position += 3 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_VIERNES").ToString() = "S" Then
                        position += 4 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_SABADO").ToString() = "S" Then
                        position += 5 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_DOMINGO").ToString() = "S" Then
                        position += 6 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If


                ' Same walk starting from Tuesday; it wraps so that Monday comes last at distance
                ' 6.
                Case FirstDayOfWeek.Tuesday.ToString()
                    position = 0
                    If dr("FLAG_MARTES").ToString() = "N" Then Exit Select

                    If dr("FLAG_MIERCOLES").ToString() = "S" Then
                        position += 1 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_JUEVES").ToString() = "S" Then
                        position += 2 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_VIERNES").ToString() = "S" Then
                        position += 3 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_SABADO").ToString() = "S" Then
                        position += 4 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_DOMINGO").ToString() = "S" Then
                        position += 5 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_LUNES").ToString() = "S" Then
                        position += 6 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If

                Case FirstDayOfWeek.Wednesday.ToString()
                    If dr("FLAG_MIERCOLES").ToString() = "N" Then Exit Select
                    position = 0

                    If dr("FLAG_JUEVES").ToString() = "S" Then
                        position += 1 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_VIERNES").ToString() = "S" Then
                        position += 2 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_SABADO").ToString() = "S" Then
                        position += 3 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_DOMINGO").ToString() = "S" Then
                        position += 4 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_LUNES").ToString() = "S" Then
                        position += 5 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_MARTES").ToString() = "S" Then
                        position += 6 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If

                Case FirstDayOfWeek.Thursday.ToString()
                    If dr("FLAG_JUEVES").ToString() = "N" Then Exit Select
                    position = 0

                    If dr("FLAG_VIERNES").ToString() = "S" Then
                        position += 1 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_SABADO").ToString() = "S" Then
                        position += 2 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_DOMINGO").ToString() = "S" Then
                        position += 3 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_LUNES").ToString() = "S" Then
                        position += 4 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_MARTES").ToString() = "S" Then
                        position += 5 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_MIERCOLES").ToString() = "S" Then
                        position += 6 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If

                Case FirstDayOfWeek.Friday.ToString()
                    If dr("FLAG_VIERNES").ToString() = "N" Then Exit Select
                    position = 0

                    If dr("FLAG_SABADO").ToString() = "S" Then
                        position += 1 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_DOMINGO").ToString() = "S" Then
                        position += 2 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_LUNES").ToString() = "S" Then
                        position += 3 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_MARTES").ToString() = "S" Then
                        position += 4 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_MIERCOLES").ToString() = "S" Then
                        position += 5 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_JUEVES").ToString() = "S" Then
                        position += 6 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If

                Case FirstDayOfWeek.Saturday.ToString()
                    If dr("FLAG_SABADO").ToString() = "N" Then Exit Select
                    position = 0

                    If dr("FLAG_DOMINGO").ToString() = "S" Then
                        position += 1 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_LUNES").ToString() = "S" Then
                        position += 2 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_MARTES").ToString() = "S" Then
                        position += 3 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_MIERCOLES").ToString() = "S" Then
                        position += 4 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_JUEVES").ToString() = "S" Then
                        position += 5 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_VIERNES").ToString() = "S" Then
                        position += 6 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If


                ' The Sunday walk runs from Monday at 1 through Saturday at 6 with no wrap.
                Case FirstDayOfWeek.Sunday.ToString()
                    If dr("FLAG_DOMINGO").ToString() = "N" Then Exit Select
                    position = 0
                    If dr("FLAG_LUNES").ToString() = "S" Then
                        position += 1 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_MARTES").ToString() = "S" Then
                        position += 2 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_MIERCOLES").ToString() = "S" Then
                        position += 3 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_JUEVES").ToString() = "S" Then
                        position += 4 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_VIERNES").ToString() = "S" Then
                        position += 5 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If
                    If dr("FLAG_SABADO").ToString() = "S" Then
                        position += 6 : cicloPedidoIni = cicloPedidoIni & position.ToString()
                    End If

            End Select

            ' Assigning the Integer 0 to a String stores "0". Length 1 means a single one-letter
            ' dispatch day such as "L"; a lone "MI" has length 2 and keeps the value built above.
            If cicloDespacho.Length = 1 Then cicloPedidoIni = 0


            ' With at least one dispatch day all three boxes are filled. Otherwise only
            ' txtOrderCycle is set to 0, and the two role boxes keep their previous contents.
            If cicloDespacho.Length > 0 Then
                txtRolPedido.EditValue = cicloPedidoSemanaSiguiente
                txtRolDespacho.EditValue = cicloDespacho
                txtOrderCycle.EditValue = cicloPedidoIni
            Else
                txtOrderCycle.EditValue = 0
            End If


            'ciclo de despacho
            Dim diasPedido As String()
            ' This splits the order-day string, so the gaps computed below are
            ' between consecutive order days.
            diasPedido = cicloPedidoSemanaSiguiente.Split("-")


            Dim sDia As String

            ' ind1 is the index of the element paired with the current day. vd1 and vd2 hold the
            ' 1-to-7 codes of that pair, and vd2 is read again after the loop as the last order
            ' day.
            Dim ind1 As Integer = 0

            Dim vd1 As Integer = 0
            Dim vd2 As Integer = 0

            Dim rollingDays As String = String.Empty

            Dim nuevod1 As Integer = 0

            ' Walks consecutive order-day pairs, so n order days yield n - 1 gaps.
            For Each dia In diasPedido

                sDia = dia
                ' The last element never starts a pair, which keeps diasPedido(ind1) within
                ' bounds. A code outside L to D matches no case and leaves vd1 or vd2 at its
                ' previous value.
                If (ind1 < diasPedido.Length - 1) Then
                    Select Case sDia
                        Case "L"
                            vd1 = 1
                        Case "M"
                            vd1 = 2
                        Case "MI"
                            vd1 = 3
                        Case "J"
                            vd1 = 4
                        Case "V"
                            vd1 = 5
                        Case "S"
                            vd1 = 6
                        Case "D"
                            vd1 = 7
                    End Select

                    ind1 = ind1 + 1
                    ' Looks ahead to the following order day after ind1 has been advanced.
                    Select Case diasPedido(ind1)
                        Case "L"
                            vd2 = 1
                        Case "M"
                            vd2 = 2
                        Case "MI"
                            vd2 = 3
                        Case "J"
                            vd2 = 4
                        Case "V"
                            vd2 = 5
                        Case "S"
                            vd2 = 6
                        Case "D"
                            vd2 = 7
                    End Select


                    ' After a Sunday the forward gap below gives the next day's code, e.g. D then M
                    ' gives 2.
                    nuevod1 = vd1 - vd2

                    ' Forward gap from the first day to the second, wrapping over the end of the
                    ' week. For example, L then J gives -3, so 3; V then M gives 3, so 7 - 3 = 4;
                    ' two equal days give 7.
                    If nuevod1 >= 0 Then
                        nuevod1 = 7 - nuevod1
                    Else
                        nuevod1 = Math.Abs(nuevod1)
                    End If

                    ' Gaps are joined with dashes in the same order as the order days.
                    If rollingDays = "" Then
                        rollingDays = nuevod1.ToString()
                    Else
                        rollingDays = rollingDays & "-" & nuevod1.ToString()
                    End If

                End If
            Next

            ' When the last order day is Sunday, the closing gap is the first order day's code,
            ' i.e. the days from Sunday to it.
            If vd2 = 7 Then
                rollingDays = rollingDays & "-" & (Array.IndexOf(New String() {"L", "M", "MI", "J", "V", "S", "D"}, diasPedido(0)) + 1).ToString()
            Else
                'calculando el ultimo dia
                'calculo cuantos dias posicionado en el domingo estamos
                'para luego sumar adelante los dias que faltan hacia el primer dia
                Dim primerDia As String = diasPedido(0)

                ' Closing gap from the last order day (vd2) forward to the first order day of the
                ' next week.
                Select Case primerDia

                    Case "L"
                        vd1 = 1
                    Case "M"
                        vd1 = 2
                    Case "MI"
                        vd1 = 3
                    Case "J"
                        vd1 = 4
                    Case "V"
                        vd1 = 5
                    Case "S"
                        vd1 = 6
                    Case "D"
                        vd1 = 7
                End Select

                ' When the first order day is Sunday, the gap is just the days from the last order
                ' day to Sunday; for example, a last day of J gives 7 - 4 = 3.
                If (vd1 = 7) Then
                    rollingDays = rollingDays & "-" & (7 - vd2).ToString()
                Else
                    ' Same wrap as in the loop with the operands reversed. Example: last J (4) to
                    ' first L (1) gives 3, so 7 - 3 = 4, and order days "L-J" end as "3-4".
                    nuevod1 = vd2 - vd1

                    If nuevod1 >= 0 Then
                        nuevod1 = 7 - nuevod1
                    Else
                        nuevod1 = Math.Abs(nuevod1)
                    End If

                    rollingDays = rollingDays & "-" & nuevod1.ToString()
                End If

            End If

            ' With a single order day the loop adds nothing and vd2 is still 0. The closing gap is
            ' then appended to an empty string, which leaves a leading dash that is cut here.
            If rollingDays.Length > 1 Then
                If rollingDays.Substring(0, 1) = "-" Then

                    rollingDays = rollingDays.Substring(1, rollingDays.Length - 1)

                End If
            End If

            ' This replaces whatever was put into txtOrderCycle above when at least one dispatch
            ' day is flagged.
            If cicloDespacho.Length > 0 Then txtOrderCycle.Text = rollingDays
            ' Disabled whenever a route row exists, so the derived cycle is shown but cannot be
            ' edited.
            txtOrderCycle.Enabled = False


        End If
    End Sub



End Class
