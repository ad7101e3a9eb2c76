' Loads the focused order's detail lines on a background worker. DoWork calls verDetalleInicio,
' which fills TBDet and records any failure in msg_error. RunWorkerCompleted calls verdetalleFin,
' which re-enables the form and then either shows that error or binds TBDet to the detail grid.
' Changing the payment method recomputes the due date from the emission date.
Imports TelviZo.BusinessLogic

Partial Public Class FacturarPedidos
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub verDetalleInicio()
        Try
            TBDet = BL.traerDetallePorId(CInt(gvPrincipal.GetFocusedRowCellValue("idpedido")))
            ' Each line's quantity to deliver now starts at what is left of it (ordered less invoiced and dispatched).
            TBDet.Columns.Add("atender_ahora", GetType(Decimal))
            For Each dw As DataRow In TBDet.Rows
                dw("atender_ahora") = dw("cantidad") - dw("cantidad_atendida") - dw("atendido_almacen")
            Next
            ' Marks every row as unchanged, so the computed column is not seen as pending edits.
            TBDet.AcceptChanges()
        Catch ex As Exception
            ' The message is shown and cleared later by verdetalleFin rather than here.
            msg_error = ex.Message
        End Try
    End Sub

    Sub verdetalleFin()
        btnNuevo.Enabled = True
        lblProgreso.Visible = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        gcPrincipal.Enabled = True
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' Cleared so the next load does not report a stale error.
            msg_error = ""
        Else
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()
            actualizaLabels()
            cboEmpresas.EditValue = 1
            cboEmpresas.Enabled = False
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork1(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        verDetalleInicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        verdetalleFin()
    End Sub

    Private Sub cbFormaPago_EditValueChanged(sender As Object, e As EventArgs) Handles cbFormaPago.EditValueChanged
        ' The due date is recomputed only while init is True and only when the value actually
        ' changed.
        If init = True Then
            If cbFormaPago.EditValue <> cbFormaPago.OldEditValue Then Foma_Pago()
        End If
    End Sub

    Public Sub Foma_Pago()
        Try
            ' If ObenerDiasPago returns 30, the due date becomes 30 days after the emission date.
            ' A failed lookup or conversion raises the support alert instead.
            deFechaVencimiento.EditValue = DateAdd(DateInterval.Day, Varios_BL.ObenerDiasPago(CStr(cbFormaPago.EditValue)), CDate(deFechaEmision.EditValue))
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
