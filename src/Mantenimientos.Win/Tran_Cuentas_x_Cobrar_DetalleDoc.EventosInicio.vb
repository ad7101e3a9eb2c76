' Runs a form that collects payment for a document. On load it rebuilds an empty payment table,
' reads point-of-sale data, and chooses between a plain amount box and a touch-panel keypad. Each
' payment toggle opens the collection panel with a code from 1 to 5, and card, credit note and
' gift card also call their own routine. A confirmed amount goes to the update routine for the
' checked toggle, and then the grid refreshes and the panel closes. Amount edits in the grid are
' copied into the matching Tabla_FPV row, with dollar cash converted by TipoCambio.
Imports System.Configuration
Imports Utilitarios
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Columns
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors
Imports System.Threading.Thread
Imports System.Data.SqlClient
Imports DevExpress.XtraBars

Partial Public Class Tran_Cuentas_x_Cobrar_DetalleDoc
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Tran_VentaRapida_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub Tran_Cuentas_x_Cobrar_DetalleDoc_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The setting is read as text and converted implicitly to Boolean, so it must hold a value
        ' VB can convert, such as "True" or "False".
        If ConfigurationManager.AppSettings("flag_touch_panel") Then
            ' Shown fires after Load, so the amount is reset and focused once the form is actually
            ' on screen, not only inside Inicio.
            txtImporte_TouchPanel.EditValue = 0
            txtImporte_TouchPanel.popTexto.ShowPopup()
        Else
            txtImporte.EditValue = 0.0
            txtImporte.Focus()
        End If
    End Sub

    Private Sub btnEfectivoSoles_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEfectivoSoles.CheckedChanged
        ' CheckedChanged also fires on uncheck, and the Checked test ignores that transition.
        If btnEfectivoSoles.Checked Then Validar_PanelCobranza(True, 1)
    End Sub

    Private Sub btnEfectivoDolares_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEfectivoDolares.CheckedChanged
        If btnEfectivoDolares.Checked Then Validar_PanelCobranza(True, 2)
    End Sub

    Private Sub btnTarjetaCredito_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTarjetaCredito.CheckedChanged
        If btnTarjetaCredito.Checked Then
            Validar_PanelCobranza(True, 3)
            TarjetaCredito()
        End If
    End Sub

    Private Sub btnNotaCredito_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNotaCredito.CheckedChanged
        If btnNotaCredito.Checked Then
            Validar_PanelCobranza(True, 4)
            NotaCredito()
        End If
    End Sub

    Private Sub btnGiftCard_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGiftCard.CheckedChanged
        If btnGiftCard.Checked Then
            Validar_PanelCobranza(True, 5)
            GiftCard()
        End If
    End Sub

    Private Sub txtImporte_KeyDown(sender As Object, e As KeyEventArgs) Handles txtImporte.KeyDown
        If e.KeyData = Keys.Enter Then
            ' Only the two cash toggles and card take an amount from this box. With credit note or
            ' gift card checked, Enter only refreshes the grid and closes the panel.
            If btnEfectivoSoles.Checked Then
                EfectivoSoles_Actualizar(txtImporte.EditValue)
            ElseIf btnEfectivoDolares.Checked Then
                EfectivoDolares_Actualizar(txtImporte.EditValue)
            ElseIf btnTarjetaCredito.Checked Then
                TarjetaCredito_Actualizar(txtImporte.EditValue)
            End If

            GridView1.RefreshData()
            GridView1.BestFitColumns()
            Validar_PanelCobranza(False, 0)
        End If
    End Sub

    Private Sub txtImporte_TouchPanel_OK(ByVal Valor As String) Handles txtImporte_TouchPanel.OK
        ' Val turns empty or non-numeric text into 0, so a zero or unreadable entry is ignored and
        ' the panel stays open. The test reads popTexto, but the amount passed on is the control's
        ' own EditValue.
        If Val(txtImporte_TouchPanel.popTexto.EditValue) > 0 Then
            If btnEfectivoSoles.Checked Then
                EfectivoSoles_Actualizar(txtImporte_TouchPanel.EditValue)
            ElseIf btnEfectivoDolares.Checked Then
                EfectivoDolares_Actualizar(txtImporte_TouchPanel.EditValue)
            ElseIf btnTarjetaCredito.Checked Then
                TarjetaCredito_Actualizar(txtImporte_TouchPanel.EditValue)
            End If

            GridView1.RefreshData()
            GridView1.BestFitColumns()
            Validar_PanelCobranza(False, 0)
        End If
    End Sub

    Private Sub txtImporte_TouchPanel_Salir(ByVal Valor As String) Handles txtImporte_TouchPanel.Salir
        Validar_PanelCobranza(False, 0)
    End Sub

    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") <> "" Then
            If e.Column.Name = "colImp_FPV" Then
                GridView1.RefreshData()

                ' Committing before and after the loop keeps grid edits and the recalculated total
                ' from being left as pending row changes.
                Tabla_FPV.AcceptChanges()
                For Each row As DataRow In Tabla_FPV.Rows
                    ' The branch depends on the focused row, and the loop looks for the first
                    ' Tabla_FPV row with the same method. Cash is also matched by currency, while
                    ' other methods match on code alone. Exit For means only one row is ever
                    ' updated.
                    If (GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") = "001") And (GridView1.GetFocusedRowCellValue("codigo_moneda") = "02") Then
                        If (row("codigo_forma_pagoventa") = "001") And (row("codigo_moneda") = "02") Then
                            ' Dollar cash is stored in converted form. For example, importe 100
                            ' with TipoCambio 3.5 writes 350 to importe_total, while soles cash
                            ' ("01") copies the amount unchanged.
                            row("importe_total") = GridView1.GetFocusedRowCellValue("importe") * TipoCambio
                            Exit For
                        End If
                    ElseIf (GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") = "001") And (GridView1.GetFocusedRowCellValue("codigo_moneda") = "01") Then
                        If (row("codigo_forma_pagoventa") = "001") And (row("codigo_moneda") = "01") Then
                            row("importe_total") = GridView1.GetFocusedRowCellValue("importe")
                            Exit For
                        End If
                    Else
                        If (row("codigo_forma_pagoventa") = GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa")) Then
                            row("importe_total") = GridView1.GetFocusedRowCellValue("importe")
                            Exit For
                        End If
                    End If
                Next
                Tabla_FPV.AcceptChanges()

                GridView1.BestFitColumns()

                Validar_PanelCobranza(False, 0)
            End If
        End If
    End Sub

    Private Sub GridView1_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles GridView1.ShowingEditor
        ' Rows with method "004", method "000", or the configured gift-card code cannot be edited
        ' in place, so their amounts can only come from their own routines.
        If GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") = "004" _
            Or GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") = "000" _
            Or GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
            e.Cancel = True
        End If
    End Sub

    Private Sub cbDecimal_FPV_Popup(sender As Object, e As EventArgs) Handles cbDecimal_FPV.Popup
        ' The keypad opens only while its popup is visible, and it is seeded with the focused
        ' cell's current value so editing starts from the existing amount.
        If popDecimal_FPV.Visible Then
            UcDecimal_FPV.popTexto.ShowPopup()
            UcDecimal_FPV.EditValue = GridView1.GetFocusedValue()
        End If
    End Sub

    Private Sub UcDecimal_FPV_OK(ByVal Valor As String) Handles UcDecimal_FPV.OK
        ' Writing the value back goes through the grid's cell-change handling, which keeps
        ' Tabla_FPV in step with the grid.
        GridView1.SetFocusedValue(UcDecimal_FPV.EditValue)
        Validar_PanelCobranza(False, 0)
    End Sub

    Private Sub UcDecimal_FPV_Salir(ByVal Valor As String) Handles UcDecimal_FPV.Salir
        ' Exiting writes the keypad value back just as OK does, so whatever was typed is kept.
        GridView1.SetFocusedValue(UcDecimal_FPV.EditValue)
        Validar_PanelCobranza(False, 0)
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Grabar()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEliminar.ItemClick
        EliminarFPV()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Close()
    End Sub

#Region "Ejecutar Proceso"
    Public Sub Inicio()
        ' The query's rows are cleared at once, so only the table's column layout survives and the
        ' form starts with no payments.
        Tabla_FPV = Documento_Caja_BL.Listar_Todos_Movimientos(0, Date.MinValue, Date.MinValue)
        Tabla_FPV.Rows.Clear()

        ' Point-of-sale data and the input mode are set before Cargar, and the panel is closed
        ' before focus is given to the amount box.
        Validar_PtoVta()
        Validar_SedeCentral()
        Validar_TouchPanel()

        Cargar()
        Validar_PanelCobranza(False, 0)
        txtImporte.Focus()
    End Sub

    Public Sub Validar_PtoVta()
        ' The fields are blanked first, so if Obtener fails they are left empty instead of holding
        ' earlier values.
        Nombre_Tienda_PtoVta = ""
        Razon_Social_PtoVta = ""
        RUC_PtoVta = ""
        Direccion_PtoVta = ""
        Telefono_PtoVta = ""

        BEPtoVenta = Parametro_Punto_Venta_BL.Obtener(False)

        Nombre_Tienda_PtoVta = BEPtoVenta.Nombre_Tienda
        Razon_Social_PtoVta = BEPtoVenta.Razon_Social
        RUC_PtoVta = BEPtoVenta.RUC
        Direccion_PtoVta = BEPtoVenta.Direccion1
        Telefono_PtoVta = BEPtoVenta.Telefono

        ' Only the exact value "S" shows the gift-card button. Any other value, including
        ' lowercase, hides it.
        If BEPtoVenta.Flag_Gift_Card = "S" Then
            btnGiftCard.Visibility = BarItemVisibility.Always
        Else
            btnGiftCard.Visibility = BarItemVisibility.Never
        End If
    End Sub

    Public Sub Validar_TouchPanel()
        ' Touch mode swaps both the amount editor and the grid amount column's editor. The column
        ' uses the keypad popup cbDecimal_FPV instead of txtDecimal_FPV, and that popup feeds the
        ' UcDecimal_FPV handlers.
        If ConfigurationManager.AppSettings("flag_touch_panel") Then
            txtImporte_TouchPanel.Visible = True
            txtImporte.Visible = False
            colImp_FPV.ColumnEdit = cbDecimal_FPV
        Else
            txtImporte.Visible = True
            txtImporte_TouchPanel.Visible = False
            colImp_FPV.ColumnEdit = txtDecimal_FPV
        End If
    End Sub
#End Region

#Region "Propiedades"
#End Region
End Class
