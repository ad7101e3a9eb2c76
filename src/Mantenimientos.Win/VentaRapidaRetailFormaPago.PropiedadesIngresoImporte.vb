' Holds the payment-screen state that the caller sets and reads (totals, exchange rate, the
' payment-line table and flags) and handles the user's input on the payment grid. Function keys
' and the toggle buttons choose a payment method. Amounts typed in txtImporte or on the touch
' keypad go to the matching *_Actualizar routine for the checked method. Grid edits are written
' back into Tabla_FPV, and every input path ends by calling Validar_Panel_Cobranza to refresh the
' collection panel. Closing through btnSalir drops any voucher lines before the form closes.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports Utilitarios
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Partial Public Class VentaRapidaRetailFormaPago
    Inherits DevExpress.XtraEditors.XtraForm


    Public Property PreImpreso As Boolean
        Get
            Return _preImpreso
        End Get
        Set(ByVal value As Boolean)
            _preImpreso = value
        End Set
    End Property

    Public Property Codigo_Auxiliar As Integer
        Get
            Return _Codigo_Auxiliar
        End Get
        Set(ByVal value As Integer)
            _Codigo_Auxiliar = value
        End Set
    End Property

    Public Property Personal_Codigo As Integer
        Get
            Return _Personal_Codigo
        End Get
        Set(ByVal value As Integer)
            _Personal_Codigo = value
        End Set
    End Property

    Public Property S_Total As Decimal
        Get
            Return _S_Total
        End Get
        Set(ByVal value As Decimal)
            _S_Total = value
        End Set
    End Property

    Public Property D_Total As Decimal
        Get
            Return _D_Total
        End Get
        Set(ByVal value As Decimal)
            _D_Total = value
        End Set
    End Property

    Public Property P_Efectivo As Decimal
        Get
            Return _P_Efectivo
        End Get
        Set(ByVal value As Decimal)
            _P_Efectivo = value
        End Set
    End Property

    Public Property SPago As Decimal
        Get
            Return _SPago
        End Get
        Set(ByVal value As Decimal)
            _SPago = value
        End Set
    End Property

    Public Property SCambio As Decimal
        Get
            Return _SCambio
        End Get
        Set(ByVal value As Decimal)
            _SCambio = value
        End Set
    End Property

    ''' <summary>
    ''' Payment lines shown in GridView1. The handlers below read and write its
    ''' codigo_forma_pagoventa, codigo_moneda, importe, importe_total, flag_vale and flag_gift_card
    ''' columns.
    ''' </summary>
    Public Property Tabla_FPV As DataTable
        Get
            Return _Tabla_FPV
        End Get
        Set(ByVal value As DataTable)
            _Tabla_FPV = value
        End Set
    End Property

    Public Property Cambiar_FPV As Boolean
        Get
            Return _Cambiar_FPV
        End Get
        Set(ByVal value As Boolean)
            _Cambiar_FPV = value
        End Set
    End Property

    Public Property Flag_Venta_Rapida As Boolean
        Get
            Return _Flag_Venta_Rapida
        End Get
        Set(ByVal value As Boolean)
            _Flag_Venta_Rapida = value
        End Set
    End Property

    ''' <summary>
    ''' Multiplier that turns a code "001" / currency "02" amount into importe_total. For example,
    ''' importe 10 at Tipo_Cambio 3.7 gives 37.
    ''' </summary>
    Public Property Tipo_Cambio As Decimal
        Get
            Return _Tipo_Cambio
        End Get
        Set(ByVal value As Decimal)
            _Tipo_Cambio = value
        End Set
    End Property

    Public Property Flag_Separacion As Boolean
        Get
            Return _Flag_Separacion
        End Get
        Set(ByVal value As Boolean)
            _Flag_Separacion = value
        End Set
    End Property

    ''' <summary>
    ''' F1 to F8 each check one method toggle, but only if that button is both visible and enabled.
    ''' KeyData includes modifier keys, so Shift+F1 and similar combinations match nothing and are
    ''' ignored. No key selects btnVtaPersonal.
    ''' </summary>
    Private Sub Tran_VentaRapida_Documento_B_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.F1 Then
            If btnEfectivoSoles.Visible = True And btnEfectivoSoles.Enabled = True Then
                btnEfectivoSoles.Checked = True
            End If
        ElseIf e.KeyData = Keys.F2 Then
            If btnEfectivoDolares.Visible = True And btnEfectivoDolares.Enabled = True Then
                btnEfectivoDolares.Checked = True
            End If
        ElseIf e.KeyData = Keys.F3 Then
            If btnTarjetaCredito.Visible = True And btnTarjetaCredito.Enabled = True Then
                btnTarjetaCredito.Checked = True
            End If
        ElseIf e.KeyData = Keys.F4 Then
            If btnNotaCredito.Visible = True And btnNotaCredito.Enabled = True Then
                btnNotaCredito.Checked = True
            End If
        ElseIf e.KeyData = Keys.F5 Then
            If btnGiftCard.Visible = True And btnGiftCard.Enabled = True Then
                btnGiftCard.Checked = True
            End If
        ElseIf e.KeyData = Keys.F6 Then
            If btnChekes.Visible = True And btnChekes.Enabled = True Then
                btnChekes.Checked = True
            End If
        ElseIf e.KeyData = Keys.F7 Then
            If btnConcesionario.Visible = True And btnConcesionario.Enabled = True Then
                btnConcesionario.Checked = True
            End If
        ElseIf e.KeyData = Keys.F8 Then
            If btnVale.Visible = True And btnVale.Enabled = True Then
                btnVale.Checked = True
            End If
        End If
    End Sub
    Private Sub Forma_Pago_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    ''' <summary>
    ''' Runs only for edits to the amount column on a row that has a payment code. RefreshData and
    ''' AcceptChanges first commit the grid edit, and the loop then updates the first matching row
    ''' of Tabla_FPV.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") <> "" Then
            If e.Column.Name = "colImp_FPV" Then
                GridView1.RefreshData()
                Tabla_FPV.AcceptChanges()
                For Each dr As DataRow In Tabla_FPV.Rows
                    ' Code "001" rows are matched on both code and currency, and they have no
                    ' upper limit. Every other code is matched on code alone.
                    If GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") = "001" And GridView1.GetFocusedRowCellValue("codigo_moneda") = "02" Then
                        If dr("codigo_forma_pagoventa") = "001" And dr("codigo_moneda") = "02" Then
                            ' The dollar amount is stored in importe, and importe_total holds that
                            ' amount converted with _Tipo_Cambio.
                            dr("importe_total") = GridView1.GetFocusedRowCellValue("importe") * _Tipo_Cambio
                            dr("importe") = GridView1.GetFocusedRowCellValue("importe")
                            Exit For
                        End If

                    ElseIf GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") = "001" And GridView1.GetFocusedRowCellValue("codigo_moneda") = "01" Then
                        If dr("codigo_forma_pagoventa") = "001" And dr("codigo_moneda") = "01" Then
                            dr("importe_total") = GridView1.GetFocusedRowCellValue("importe")
                            Exit For
                        End If

                    ElseIf dr("codigo_forma_pagoventa") = GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") AndAlso GridView1.GetFocusedRowCellValue("importe") > SRecibir + dr("importe_total") Then
                        AlertControl1.Show(Me, "Error", "Esta cobrando mas de lo debido", "error", My.Resources.problema)
                        dr("importe") = dr("importe_total")
                        Exit For

                    ElseIf dr("codigo_forma_pagoventa") = GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") Then
                        dr("importe_total") = GridView1.GetFocusedRowCellValue("importe")
                        Exit For
                    End If
                Next
                ' The second AcceptChanges keeps the values written in the loop from staying as
                ' pending changes.
                Tabla_FPV.AcceptChanges()
                GridView1.BestFitColumns()
                Validar_Panel_Cobranza()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rows with code "004" or "000", and gift-card rows, cannot be edited in the grid, so their
    ''' amounts only change through other routines.
    ''' </summary>
    Private Sub GridView1_ShowingEditor1(ByVal sender As Object, ByVal e As CancelEventArgs) Handles GridView1.ShowingEditor
        If GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") = "004" Or GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") = "000" Or GridView1.GetFocusedRowCellValue("flag_gift_card") = "S" Then
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Enter sends the typed amount to the checked method. CDec raises an exception if the edit
    ''' value cannot be converted. When the checked method has no branch here (credit note, gift
    ''' card, dealer), the amount is ignored, but the grid is still refreshed.
    ''' </summary>
    Private Sub txtImporte_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtImporte.KeyDown
        If e.KeyData = Keys.Enter Then
            If btnEfectivoSoles.Checked Then
                EfectivoSoles_Actualizar(CDec(txtImporte.EditValue))
            ElseIf btnEfectivoDolares.Checked Then
                EfectivoDolares_Actualizar(CDec(txtImporte.EditValue))
            ElseIf btnTarjetaCredito.Checked Then
                TarjetaCredito_Actualizar(CDec(txtImporte.EditValue))
            ElseIf btnChekes.Checked Then
                Cheque_Actualizar(CDec(txtImporte.EditValue))
            ElseIf btnVtaPersonal.Checked Then
                VentaPersonal_Actualizar(CDec(txtImporte.EditValue))
            ElseIf btnVale.Checked Then
                Vale_Actualizar(CDec(txtImporte.EditValue))
            End If
            GridView1.RefreshData()
            GridView1.BestFitColumns()
            Validar_Panel_Cobranza()
            ' After each entry the selection goes back to cash in soles, so the next amount
            ' defaults to it. The touch-panel path does not do this.
            btnEfectivoSoles.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Val reads only a leading number, so empty or non-numeric keypad text gives 0 and the entry
    ''' is ignored. The EditValue is passed on as it is and converted implicitly by each routine.
    ''' </summary>
    Private Sub txtImporte_TouchPanel_OK(ByVal Valor As String) Handles txtImporte_TouchPanel.OK
        If Val(txtImporte_TouchPanel.popTexto.EditValue) > 0 Then
            If btnEfectivoSoles.Checked Then
                EfectivoSoles_Actualizar(txtImporte_TouchPanel.EditValue)
            ElseIf btnEfectivoDolares.Checked Then
                EfectivoDolares_Actualizar(txtImporte_TouchPanel.EditValue)
            ElseIf btnTarjetaCredito.Checked Then
                TarjetaCredito_Actualizar(txtImporte_TouchPanel.EditValue)
            ElseIf btnChekes.Checked Then
                Cheque_Actualizar(txtImporte_TouchPanel.EditValue)
            ElseIf btnVtaPersonal.Checked Then
                VentaPersonal_Actualizar(txtImporte_TouchPanel.EditValue)
            ElseIf btnVale.Checked Then
                Vale_Actualizar(txtImporte_TouchPanel.EditValue)
            End If
            GridView1.RefreshData()
            GridView1.BestFitColumns()
            Validar_Panel_Cobranza()
        End If
    End Sub
    Private Sub txtImporte_TouchPanel_Salir(ByVal Valor As String) Handles txtImporte_TouchPanel.Salir
        Validar_Panel_Cobranza()
    End Sub
    ''' <summary>
    ''' Opens the decimal keypad pre-filled with the focused cell's value. Nothing or DBNull is
    ''' shown as 0.
    ''' </summary>
    Private Sub cbDecimal_FPV_Popup(ByVal sender As Object, ByVal e As EventArgs) Handles cbDecimal_FPV.Popup
        If popDecimal_FPV.Visible Then
            UcDecimal_FPV.popTexto.ShowPopup()
            UcDecimal_FPV.EditValue = If(GridView1.GetFocusedValue Is Nothing OrElse IsDBNull(GridView1.GetFocusedValue), 0D, CDec(GridView1.GetFocusedValue))
        End If
    End Sub
    ''' <summary>
    ''' Applies the same rules as GridView1_CellValueChanged but writes through the grid. Cash rows
    ''' always accept the value. For other rows, a value above SRecibir plus the row's importe_total
    ''' only shows the alert and writes nothing; for example, with SRecibir 15 and importe_total 10,
    ''' entering 30 is rejected because it exceeds 25.
    ''' </summary>
    Private Sub UcDecimal_FPV_OK(ByVal Valor As String) Handles UcDecimal_FPV.OK
        If GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") = "001" And GridView1.GetFocusedRowCellValue("codigo_moneda") = "02" Then
            GridView1.SetFocusedValue(UcDecimal_FPV.EditValue)
            ' Dollar cash is stored converted: a keypad entry of 5 at Tipo_Cambio 3.7 sets
            ' importe_total to 18.5.
            GridView1.SetFocusedRowCellValue("importe_total", UcDecimal_FPV.EditValue * _Tipo_Cambio)
        ElseIf GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") = "001" And GridView1.GetFocusedRowCellValue("codigo_moneda") = "01" Then
            GridView1.SetFocusedValue(UcDecimal_FPV.EditValue)
            GridView1.SetFocusedRowCellValue("importe_total", UcDecimal_FPV.EditValue)
        ElseIf UcDecimal_FPV.EditValue > SRecibir + GridView1.GetFocusedRowCellValue("importe_total") Then
            AlertControl1.Show(Me, "Error", "Esta cobrando mas de lo debido", "error", My.Resources.problema)
        Else
            GridView1.SetFocusedValue(UcDecimal_FPV.EditValue)
            GridView1.SetFocusedRowCellValue("importe_total", UcDecimal_FPV.EditValue)
        End If
        Validar_Panel_Cobranza()
    End Sub
    Private Sub UcDecimal_FPV_Salir(ByVal Valor As String) Handles UcDecimal_FPV.Salir
        Validar_Panel_Cobranza()
    End Sub
    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        EliminarFPV()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' AcceptChanges before the loop marks every row Unchanged. Delete then only flags a row as
        ' Deleted instead of removing an Added row from the collection, which would break the For
        ' Each. The second AcceptChanges then removes the flagged rows.
        Tabla_FPV.AcceptChanges()
        For Each dr As DataRow In Tabla_FPV.Rows
            If dr("flag_vale").Equals("S") Then
                dr.Delete()
                ' total_vale is cleared whenever at least one voucher row is removed. A row whose
                ' flag_vale is DBNull does not equal "S" and is kept.
                total_vale = 0
            End If
        Next
        Tabla_FPV.AcceptChanges()
        Me.Close()
    End Sub
End Class
