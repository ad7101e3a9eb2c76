' Loads the detail lines of the order focused in the main grid on a background worker, then shows
' them once the worker completes. verDetalleInicio runs on the worker thread and only fills TBDet,
' or puts an error text in msg_error. verdetalleFin runs on completion and restores the controls.
' It then shows msg_error, or binds TBDet and locks the company selector to 1. A change of payment
' method resets the due date from the issue date.
Imports System.ComponentModel
Imports Notificaciones

Partial Public Class FacturarPedidosLinio
    Inherits DevExpress.XtraEditors.XtraForm

#Region "       Metodos y Funciones"
    Sub verDetalleInicio()

        Try

            TBDet = BL.traerDetallePorId(CInt(gvPrincipal.GetFocusedRowCellValue("idpedido")))

            ' The amount to bill now defaults to what is left of each line (ordered less invoiced and dispatched).
            TBDet.Columns.Add("atender_ahora", GetType(Decimal))

            For Each r As DataRow In TBDet.Rows
                ' For example, quantity 10, with 3 already invoiced and 2 dispatched, leaves 5 to
                ' bill now.
                r("atender_ahora") = r("cantidad") - r("cantidad_atendida") - r("atendido_almacen")
            Next

            ' Marks the computed values as unchanged, so only the user's later edits show as row
            ' changes.
            TBDet.AcceptChanges()

        Catch ex As Exception
            ' The UI thread shows the error later, because this code runs on the worker thread.
            msg_error = ex.Message

        End Try

    End Sub
    Sub verdetalleFin()
        btnNuevo.Enabled = True
        lblProgreso.Visible = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        gcPrincipal.Enabled = True

        ' Clearing msg_error here keeps one failure from blocking the next load, and the early
        ' exit leaves the previous detail binding in place.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If

        gcDetalle.DataSource = TBDet
        gvDetalle.BestFitColumns()

        actualizaLabels()


        cboEmpresas.EditValue = 1
        cboEmpresas.Enabled = False

    End Sub


#End Region

#Region "   Hilos   "

    Private Sub BackgroundWorker1_DoWork1(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        verDetalleInicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted1(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        verdetalleFin()

    End Sub
#End Region
    Private Sub cbFormaPago_EditValueChanged(sender As Object, e As EventArgs) Handles cbFormaPago.EditValueChanged
        ' The init flag keeps the due date from being recalculated while the form is still being
        ' filled.
        If init Then
            If cbFormaPago.EditValue <> cbFormaPago.OldEditValue Then
                Foma_Pago()
            End If
        End If
    End Sub
    Sub Foma_Pago()
        Try
            ' If the method gives 30 days, the due date becomes the issue date plus 30 days.
            deFechaVencimiento.EditValue = DateAdd(DateInterval.Day, TelviZo.BusinessLogic.Varios_BL.ObenerDiasPago(CStr(cbFormaPago.EditValue)), CDate(deFechaEmision.EditValue))
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
End Class
