' Handles the events of a form that lists sales documents and posts the checked ones to accounting
' on background workers. Loading and searching run on hiloDatos, whose DoWork and completion
' handlers hand off to actualizar_inicio and actualizar_fin. Posting goes from a confirmation
' dialog to contabilizar, then to hiloContabilizar, which runs voucherInicio and ends in
' voucherFin. The field msg_error_contabilizar carries any worker error from the completion
' handler to voucherFin. The grid's ok column holds the selection and is backed by the table TB.
Imports Utilitarios
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports SPM.Pool


Partial Public Class ContabilizarVentas
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Starts posting on hiloContabilizar and locks the toolbar until voucherFin unlocks it.
    ''' </summary>
    Sub contabilizar()

        ' Moving focus off the grid and calling UpdateCurrentRow posts any pending check-box edit
        ' into the data source before the worker reads the selection.
        Me.deFechaInicio.Focus()
        Me.gvPrincipal.UpdateCurrentRow()
        Me.deFechaInicio.Focus()

        ' RunWorkerAsync throws if the worker is still running, so a second request while one is
        ' busy is ignored.
        If hiloContabilizar.IsBusy = True Then
            Return
        End If

        ' These controls stay disabled until voucherFin runs, so the user cannot search, refresh,
        ' exit or post again mid-run.
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnActualizar.Enabled = False
        btnSalir.Enabled = False
        btnBuscar.Enabled = False
        Me.btnContabilizar.Enabled = False

        btnBuscar.Focus()
        Me.gvPrincipal.UpdateCurrentRow()
        btnBuscar.Focus()
        hiloContabilizar.RunWorkerAsync()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    ''' <summary>
    ''' The worker's reported percentage is shown as the label's text.
    ''' </summary>
    Private Sub hiloDatos_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles hiloDatos.ProgressChanged
        lblProgreso.Text = e.ProgressPercentage
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub rgTipoCatabilizacion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgTipoCatabilizacion.SelectedIndexChanged
        ' "M" selects posting by month, so only the month combo is editable; any other choice uses
        ' the start and end dates instead.
        If rgTipoCatabilizacion.EditValue = "M" Then
            cboMes.Enabled = True
            deFechaInicio.Enabled = False
            deFechaFin.Enabled = False
        Else
            cboMes.Enabled = False
            deFechaInicio.Enabled = True
            deFechaFin.Enabled = True
        End If
    End Sub

    Private Sub btnContabilizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnContabilizar.ItemClick

        Me.gvPrincipal.UpdateCurrentRow()
        Me.deFechaInicio.Focus()
        Me.gvPrincipal.UpdateCurrentRow()

        ' Posting only starts if the user confirms the dialog.
        Dim fConfirmacion As New Mensaje_Confirmacion
        fConfirmacion.Titulo = "Pregunta"
        fConfirmacion.Mensaje = "¿Esta seguro de contabilizar los documentos seleccionados?"
        fConfirmacion.ShowDialog()
        If fConfirmacion.Respuesta = True Then
            contabilizar()
        End If

    End Sub

    Private Sub hiloContabilizar_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloContabilizar.DoWork
        voucherInicio()
    End Sub

    Private Sub hiloContabilizar_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloContabilizar.RunWorkerCompleted
        ' An exception thrown in voucherInicio arrives here as e.Error; its message is kept for
        ' voucherFin, which runs whether or not an error occurred.
        If e.Error IsNot Nothing Then msg_error_contabilizar = e.Error.Message
        voucherFin()
    End Sub

    Sub voucherFin()

        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        btnSalir.Enabled = True
        lblProgreso.Visible = False
        Me.btnContabilizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' A non-empty message means the run failed: it is shown and then cleared so the next run
        ' starts without a stale error. On success the list is reloaded through actualizar.
        If msg_error_contabilizar <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", msg_error_contabilizar, My.Resources.problema)
            msg_error_contabilizar = ""
        Else
            Me.AlertControl1.Show(Me, "Éxito", "Se contabilizaron los documentos seleccionados.", "", My.Resources.accept)
            actualizar()
        End If

    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarcaDesmarca.ItemClick
        For i As Integer = 0 To gvPrincipal.RowCount - 1
            If marca Then
                gvPrincipal.SetRowCellValue(i, "ok", marca)
            Else
                gvPrincipal.SetRowCellValue(i, "ok", marca)
            End If
        Next
        If marca Then
            marca = False
            btnMarcaDesmarca.Caption = "Desmarcar Todo"
        Else
            marca = True
            btnMarcaDesmarca.Caption = "Marcar Todo"
        End If
        ' Commits the ok changes in TB so they no longer count as pending row modifications.
        TB.AcceptChanges()
        gvPrincipal.RefreshData()
    End Sub

    Private Sub btnVerAsiento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerAsiento.ItemClick
        ' Opens the entry of the focused row's sales voucher. btnAsientoCobranza opens its
        ' collection voucher instead.
        Ver_Asiento(gvPrincipal.GetFocusedRowCellValue("idvoucher"))
    End Sub

    Private Sub btnVerDocumento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerDocumento.ItemClick
        editar()
    End Sub

    Private Sub btnAuditoria_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Sub auditoria()
        ' The audit viewer opens only when the focused row has an audit id. Otherwise the user is
        ' told to select a record.
        If Me.gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(Me.gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Denegado", "Debe selecionar un registro.", My.Resources.problema)
        End If
    End Sub

    Private Sub gvPrincipal_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvPrincipal.CellValueChanged
        If e.Column.FieldName = "ok" Then
            ' Rows flagged "N" keep the new ok value. For any other flag, for example a closed
            ' period, the check is reverted at once.
            If Me.gvPrincipal.GetRowCellValue(e.RowHandle, "flag_periodo_cerrado") = "N" Then
                Exit Sub
            End If
            ' Every row of TB with the same doc value is unchecked, so a document that spans
            ' several rows is cleared as a whole.
            Dim splModificar() As DataRow = TB.Select("doc='" & Me.gvPrincipal.GetRowCellValue(e.RowHandle, "doc") & "'")
            Dim sp As DataRow
            For i As Integer = 0 To splModificar.Length - 1
                sp = splModificar(i)
                sp.Item("ok") = False
            Next
            Me.gvPrincipal.RefreshData()
            Me.gvPrincipal.UpdateCurrentRow()
        End If
    End Sub

    Private Sub btnAsientoCobranza_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAsientoCobranza.ItemClick
        Ver_Asiento(gvPrincipal.GetFocusedRowCellValue("idvoucher_cobranza"))
    End Sub

End Class
