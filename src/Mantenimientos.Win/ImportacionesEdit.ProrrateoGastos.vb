' Prorates each import expense concept across the detail lines of an import in proportion to their
' FOB value, then derives unit and total costs and fills the summary boxes. Resultado reads
' TBConceptos, TBGastos, TBDet and TBCompras, and the currency chosen in rgMoneda drives both the
' label and whether mn or me amount columns are used. It rebuilds the derived columns in TBDet and
' in the gvResultado grid each time, so it can be run again without piling up columns. The result
' is bound to both the gcResultado and gcProductos grids.
Imports TelviZo.Win
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports System.Data
Imports TelviZo.BusinessEntities
Imports Mantenimientos.Win.UtilitariosWin
Imports DevExpress.XtraGrid.Columns
Imports System.Configuration
Imports TelviZo.Win.UtilitariosWin

Partial Public Class ImportacionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Works in four passes over TBDet: clear earlier concept columns, add and fill one column per
    ''' concept with that concept's prorated share, add FOB to get total_valorizado and unit costs,
    ''' then refresh the grids and the summary text boxes.
    ''' </summary>
    Public Sub Resultado()
        Dim Linea As Decimal = 0
        Dim Concepto_resultado As String = ""
        Dim NameColumnas As String = ""
        Dim FilaNueva As DataRow = Nothing
        Dim Totales As Decimal = 0
        Dim porcentajeAplicado As Decimal = 0
        Dim Moneda As String
        Dim _Suma_Importe_Total As Decimal
        Dim Suma_impo As Decimal = 0

        Moneda = IIf(rgMoneda.EditValue = "01", "S/ ", "M.E.")

        ' total_valorizado is dropped and re-added, not just cleared, so every row starts as
        ' DBNull; the concept loop adds into it, and without this a second run would add onto the
        ' old totals.
        If TBDet.Columns.Contains("total_valorizado") Then
            TBDet.Columns.Remove("total_valorizado")
            TBDet.AcceptChanges()
            TBDet.Columns.Add("total_valorizado", GetType(Decimal))
        Else
            TBDet.Columns.Add("total_valorizado", GetType(Decimal))
        End If

        For Each rowPrincipal As DataRow In TBDet.Rows
            ' The FOB value is multiplied by the DUA exchange rate only when that rate is
            ' positive; otherwise the row gets 0.
            rowPrincipal("importe_fob_dolares") = IIf(txtTCDua.EditValue > 0, rowPrincipal("valor_fob") * txtTCDua.EditValue, 0.0)
        Next
        TBDet.AcceptChanges()

        For Each FilaConceptos As DataRow In TBConceptos.Rows
            Concepto_resultado = FilaConceptos("concepto")
            NameColumnas = Replace(FilaConceptos("concepto"), " ", "_")

            ' Each concept has a matching TBDet column, grid column and group summary from an
            ' earlier run, and all three must go together so the grid never points at a column the
            ' table no longer has.
            If TBDet.Columns.Contains(NameColumnas) Then
                Dim gridColumnaSQuitar As New GridColumn
                gridColumnaSQuitar = gvResultado.Columns.ColumnByFieldName(NameColumnas)
                gvResultado.Columns.Remove(gridColumnaSQuitar)
                ' The loop runs backwards so that RemoveAt does not shift the indexes of summaries
                ' not yet checked.
                For i As Integer = gvResultado.GroupSummary.Count - 1 To 0 Step -1
                    If gvResultado.GroupSummary(i).FieldName = NameColumnas Then gvResultado.GroupSummary.RemoveAt(i)
                Next
                TBDet.Columns.Remove(NameColumnas)
            End If

        Next

        NameColumnas = ""
        Concepto_resultado = ""
        TBDet.AcceptChanges()
        gvResultado.RefreshData()

        For Each FilaConceptos As DataRow In TBConceptos.Rows
            Dim DRGastos As DataRow()

            ' Selects the expense rows for this concept; the id is placed unquoted in the filter,
            ' so it must be numeric.
            DRGastos = TBGastos.Select("idimportacion_concepto=" & FilaConceptos("idimportacion_concepto"))
            For R As Integer = 0 To DRGastos.Length - 1

                Dim rowGastos As DataRow = DRGastos(R)
                ' Linea accumulates the concept's amount in the selected currency; a currency
                ' value other than these codes adds nothing, so no prorating happens.
                Select Case rgMoneda.EditValue
                    Case "01"
                        Linea = Linea + rowGastos("importe_total_mn")
                    Case "02", "03" 'RA-FIN08112021-2 - Agregar otra moneda
                        Linea = Linea + rowGastos("importe_total_me")
                End Select

                'Concepto & valor
                Concepto_resultado = FilaConceptos("concepto") & " " & Moneda
                Dim _gridColumna As New GridColumn
                ' The lookup uses the name left from the previous expense row of this concept; on
                ' the first row it is empty, so no column is found and the column is created, and
                ' on later rows the existing column is found and reused.
                _gridColumna = gvResultado.Columns.ColumnByFieldName(NameColumnas)

                NameColumnas = Replace(FilaConceptos("concepto"), " ", "_")

                If gvResultado.Columns.Contains(_gridColumna) = False Then

                    Dim grdColumn As DataColumn = TBDet.Columns.Add(NameColumnas, GetType(Decimal))
                    grdColumn.Caption = Concepto_resultado

                    _gridColumna = New GridColumn
                    _gridColumna.Caption = Concepto_resultado
                    _gridColumna.FieldName = NameColumnas
                    _gridColumna.DisplayFormat.FormatType = FormatType.Numeric
                    _gridColumna.DisplayFormat.FormatString = "n2"
                    _gridColumna.Visible = True
                    ' An index of 100 pushes each new concept column past the fixed columns to the
                    ' right end.
                    _gridColumna.VisibleIndex = 100
                    _gridColumna.AppearanceCell.BackColor = Color.Yellow
                    gvResultado.Columns.Add(_gridColumna)

                    'Suma de los conceptos
                    Dim SumConcepto As New DevExpress.XtraGrid.GridGroupSummaryItem()
                    SumConcepto.FieldName = NameColumnas
                    SumConcepto.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    SumConcepto.DisplayFormat = "{0:c2}"
                    SumConcepto.ShowInGroupColumnFooter = gvResultado.Columns(NameColumnas)
                    gvResultado.GroupSummary.Add(SumConcepto)

                    ' Adds a footer total to the column alongside the per-group sum above.
                    gvResultado.Columns(NameColumnas).Summary.Add(DevExpress.Data.SummaryItemType.Sum, NameColumnas, "{0:#,0.00}")
                End If

            Next

            ' NameColumnas is set only when the concept had at least one expense row, so concepts
            ' without expenses get no column and no prorating.
            If NameColumnas <> "" And Linea > 0 Then
                'Totales
                Select Case rgMoneda.EditValue
                    Case "01"
                        ' Compute returns DBNull when there are no rows or all values are null,
                        ' which is turned into 0 so the division below is skipped.
                        Totales = IIf(IsDBNull(TBDet.Compute("sum(valor_fob_total_mn)", "")), 0, TBDet.Compute("sum(valor_fob_total_mn)", ""))
                    Case "02", "03"
                        Totales = IIf(IsDBNull(TBDet.Compute("sum(valor_fob_total_me)", "")), 0, TBDet.Compute("sum(valor_fob_total_me)", ""))
                End Select

                If Totales > 0 Then
                    Suma_impo = 0
                    For Each rowD As DataRow In TBDet.Rows
                        Select Case rgMoneda.EditValue
                            Case "01"
                                ' Multiplying by 100 and dividing by 100 cancels, leaving the
                                ' row's share of total FOB; for example, a row of 300 out of 1200
                                ' gives 0.25, and a concept total of 400 assigns it 100.
                                porcentajeAplicado = IIf(IsDBNull(rowD("valor_fob_total_mn")), 0, rowD("valor_fob_total_mn")) * 100 / Totales / 100
                            Case "02", "03"
                                porcentajeAplicado = IIf(IsDBNull(rowD("valor_fob_total_me")), 0, rowD("valor_fob_total_me")) * 100 / Totales / 100
                        End Select

                        ' The share is rounded to 8 decimals with midpoint away from zero; the
                        ' per-row parts may differ from Linea by that rounding.
                        rowD(NameColumnas) = Math.Round(Linea * porcentajeAplicado, 8, MidpointRounding.AwayFromZero)

                        ' Suma_impo holds only this row's unrounded share and is replaced on every
                        ' row.
                        Suma_impo = Linea * porcentajeAplicado
                        rowD("factor_valor_fob_mn") = porcentajeAplicado
                        ' total_valorizado adds up this row's shares across all concepts, because
                        ' the concept loop passes over every row once per concept.
                        rowD("total_valorizado") = IIf(IsDBNull(rowD("total_valorizado")), 0, rowD("total_valorizado")) + Math.Round(Suma_impo, 8, MidpointRounding.AwayFromZero)

                    Next
                End If
            End If

            ' Resetting here makes each concept start its amount and column name from zero, which
            ' the column lookup above depends on.
            Linea = 0 'Limpia la variables de conceptos
            Concepto_resultado = "" 'limpia la variable de conceptos
            NameColumnas = "" 'limpia la variables de conceptos

        Next

        ' As with total_valorizado, these columns are re-created so a new run starts from empty
        ' values.
        If TBDet.Columns.Contains("totalcostounitariosoles") Then
            TBDet.Columns.Remove("totalcostounitariosoles")
            TBDet.AcceptChanges()
            TBDet.Columns.Add("totalcostounitariosoles", GetType(Decimal))
        Else
            TBDet.Columns.Add("totalcostounitariosoles", GetType(Decimal))
        End If

        If TBDet.Columns.Contains("totalcostounitariodolares") Then
            TBDet.Columns.Remove("totalcostounitariodolares")
            TBDet.AcceptChanges()
            TBDet.Columns.Add("totalcostounitariodolares", GetType(Decimal))
        Else
            TBDet.Columns.Add("totalcostounitariodolares", GetType(Decimal))
        End If

        _Suma_Importe_Total = 0

        For Each rowD As DataRow In TBDet.Rows
            Select Case rgMoneda.EditValue
                Case "01"
                    ' The running expense share is added to the row's FOB in the selected
                    ' currency, giving the fully costed amount that replaces total_valorizado.
                    _Suma_Importe_Total = IIf(IsDBNull(rowD("total_valorizado")), 0, rowD("total_valorizado")) + IIf(IsDBNull(rowD("valor_fob_total_mn")), 0, rowD("valor_fob_total_mn"))
                Case "02", "03"
                    _Suma_Importe_Total = IIf(IsDBNull(rowD("total_valorizado")), 0, rowD("total_valorizado")) + IIf(IsDBNull(rowD("valor_fob_total_me")), 0, rowD("valor_fob_total_me"))
            End Select

            rowD("total_valorizado") = _Suma_Importe_Total

            Select Case rgMoneda.EditValue
                Case "01"
                    ' Unit costs are set only when the row has an exchange rate; under code "01"
                    ' the dollar cost divides by the rate, while otherwise the soles cost
                    ' multiplies by it.
                    If Not IsDBNull(rowD("tipo_cambio")) Then
                        rowD("costo_unitario_soles") = _Suma_Importe_Total / rowD("cantidad")
                        rowD("costo_unitario_dolares") = _Suma_Importe_Total / rowD("cantidad") / rowD("tipo_cambio")
                        rowD("costo_unitario_resultado") = _Suma_Importe_Total / rowD("cantidad")
                    End If
                Case "02", "03"
                    If Not IsDBNull(rowD("tipo_cambio")) Then
                        rowD("costo_unitario_soles") = (_Suma_Importe_Total / rowD("cantidad")) * rowD("tipo_cambio")
                        rowD("costo_unitario_dolares") = _Suma_Importe_Total / rowD("cantidad")
                        rowD("costo_unitario_resultado") = _Suma_Importe_Total / rowD("cantidad")
                    End If
            End Select
            ' Totals for the received quantity use the unit costs just computed; a row skipped
            ' above keeps its earlier unit cost values.
            rowD("totalcostounitariosoles") = rowD("costo_unitario_soles") * rowD("cantidad_atendida")
            rowD("totalcostounitariodolares") = rowD("costo_unitario_dolares") * rowD("cantidad_atendida")

        Next

        TBDet.AcceptChanges()

        ' Both grids are bound to the same TBDet, so the products grid shows the new cost columns
        ' as well.
        gcResultado.DataSource = TBDet
        gvResultado.BestFitColumns()
        gcResultado.Refresh()
        gvResultado.RefreshData()

        gcProductos.DataSource = TBDet
        gvProductos.BestFitColumns()
        gcProductos.Refresh()
        gvProductos.RefreshData()
        colTotalValorizado.VisibleIndex = 100
        colPUResultadoSoles.VisibleIndex = 100
        colPUResultadoDolares.VisibleIndex = 100
        colCostoUnitResultado.VisibleIndex = 100

        Dim suma_recepcionada As Decimal
        ' The summary boxes are filled only when the costing-type setting in the application
        ' config equals "2".
        If ConfigurationManager.AppSettings("idTipo_Costeo_importacion") = "2" Then
            ' Only rows whose flag_complementaria is 'N' count toward the order total; received
            ' totals include every row.
            txtTotalPedido.EditValue = String.Format("{0:#,###.00}", TBCompras.Compute("Sum(importe_soles)", "flag_complementaria='N'"))
            txtTotalPedidoME.EditValue = String.Format("{0:#,###.00}", TBCompras.Compute("Sum(importe_dolares)", "flag_complementaria='N'"))

            txtTotalRecepcion.EditValue = String.Format("{0:#,###.00}", TBCompras.Compute("Sum(total_soles_recepcionado)", ""))
            txtTotalRecepcionME.EditValue = String.Format("{0:#,###.00}", TBCompras.Compute("Sum(total_dolares_recepcionado)", ""))
            If gvOrden.RowCount > 0 Then

                txtFactorEstimado.EditValue = gvOrden.GetFocusedRowCellValue("porcentaje").ToString & " %"
                txtFactorEstimadoME.EditValue = gvOrden.GetFocusedRowCellValue("porcentaje").ToString & " %"

                ' The estimated total repeats the received total; an empty box is read as 0 before
                ' it is parsed again.
                txtTotalEstimado.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(IIf(txtTotalRecepcion.EditValue = "", "0.0", txtTotalRecepcion.EditValue)))
                txtTotalEstimadoME.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(IIf(txtTotalRecepcionME.EditValue = "", "0.0", txtTotalRecepcionME.EditValue)))

                ' The estimated expense is the order total times the focused order's percentage;
                ' for example, 10,000 at 5 gives 500.
                txtGastoEstimado.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(IIf(txtTotalPedido.EditValue = "", "0.0", txtTotalPedido.EditValue)) * (Decimal.Parse(gvOrden.GetFocusedRowCellValue("porcentaje").ToString) / 100))
                txtGastoEstimadoME.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(IIf(txtTotalPedidoME.EditValue = "", "0.0", txtTotalPedidoME.EditValue)) * (Decimal.Parse(gvOrden.GetFocusedRowCellValue("porcentaje").ToString) / 100))
            End If

            ' The difference is order total minus received total, parsed back from the formatted
            ' text.
            suma_recepcionada = Decimal.Parse(IIf(txtTotalPedido.EditValue = "", "0.0", txtTotalPedido.EditValue)) - Decimal.Parse(IIf(txtTotalRecepcion.EditValue = "", "0.0", txtTotalRecepcion.EditValue))
            txtDiferencia.EditValue = String.Format("{0:#,###.00}", suma_recepcionada)
            'RA-FIN08112021-2 - INICIO Agregar otra moneda
            txtTotalPedidoME.EditValue = String.Format("{0:#,###.00}", TBCompras.Compute("Sum(importe_dolares)", "flag_complementaria='N'"))
            txtTotalRecepcionME.EditValue = String.Format("{0:#,###.00}", TBCompras.Compute("Sum(total_dolares_recepcionado)", ""))

            suma_recepcionada = Decimal.Parse(IIf(txtTotalPedidoME.EditValue = "", "0.0", txtTotalPedidoME.EditValue)) - Decimal.Parse(IIf(txtTotalRecepcionME.EditValue = "", "0.0", txtTotalRecepcionME.EditValue))
            txtDiferenciaME.EditValue = String.Format("{0:#,###.00}", suma_recepcionada)
            'RA-FIN08112021-2 - FIN

            txtGastoReal.EditValue = String.Format("{0:#,###.00}", IIf(TBGastos.Compute("Sum(importe_total_mn)", "").ToString() = "", 0, TBGastos.Compute("Sum(importe_total_mn)", "")))
            'RA-FIN08112021-2 - INICIO Agregar otra moneda
            txtGastoRealME.EditValue = String.Format("{0:#,###.00}", IIf(TBGastos.Compute("Sum(importe_total_me)", "").ToString() = "", 0, TBGastos.Compute("Sum(importe_total_me)", "")))
            'RA-FIN08112021-2 - FIN

            If txtTotalPedido.EditValue <> "" Then
                txtTotalReal.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(txtTotalPedido.EditValue) + Decimal.Parse(IIf(txtGastoReal.EditValue = "", 0, txtGastoReal.EditValue)))
                'RA-FIN08112021-2 - INICIO Agregar otra moneda
                txtTotalRealME.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(txtTotalPedidoME.EditValue) + Decimal.Parse(IIf(txtGastoRealME.EditValue = "", 0, txtGastoRealME.EditValue)))
                'RA-FIN08112021-2 - FIN
            End If
        End If
    End Sub

    Public Sub producto()
    End Sub
    Public Sub eliminar()
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub

End Class
