' A Windows form that lists card types in a DevExpress grid, opens an edit dialog to add or change
' one, and voids the focused row. Every change, and the form load, ends in actualizar. It shows a
' progress item, disables refresh and starts a BackgroundWorker. The worker loads the table into
' TB and keeps any exception message in msg_error. On completion, the form either shows an alert
' or binds TB to the grid.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class TipoTarjeta
    ''' <summary>
    ''' Written on the worker thread and read on the UI thread; an empty value means the last load
    ''' succeeded.
    ''' </summary>
    Private msg_error As String
    Dim TB As New DataTable
    Private BLTarjeta As New TipoTarjeta_BL

    Private Sub btnAgregar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        nuevo()
    End Sub
    Sub editar()
        ' A DBNull id counts as 0, so a focused row with no id opens no dialog.
        If IIf(IsDBNull(gvTarjeta.GetFocusedRowCellValue("idtipotarjeta")), 0, gvTarjeta.GetFocusedRowCellValue("idtipotarjeta")) > 0 Then
            Dim frm As New TipoTarjetaEdit
            frm.Idtipotarjeta = CInt(gvTarjeta.GetFocusedRowCellValue("idtipotarjeta"))
            frm.ShowDialog()
            ' Reloads whether the dialog saved or was cancelled.
            actualizar()
        End If
    End Sub
    Sub nuevo()
        Dim frm As New TipoTarjetaEdit
        frm.ShowDialog()
        actualizar()
    End Sub


    Sub actualizar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' With the button disabled, refresh cannot start a second run while the worker is busy.
        btnActualizar.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub


    Sub hilo_inicio()
        Try
            ' Runs off the UI thread, so it touches no controls; a failure is caught here instead
            ' of reaching RunWorkerCompleted.
            TB = BLTarjeta.traerTarejtas
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Sub hilo_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        If Not msg_error = "" Then

            AlertControl1.Show(Me, _
                               "Error", _
                               "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", _
                               msg_error, _
                               My.Resources.Resources.problema)
            ' Clearing the message lets the next load bind the grid; after an error the grid keeps
            ' its previous data.
            msg_error = ""

        Else

            gcTarjeta.DataSource = TB
            gvTarjeta.BestFitColumns()
        End If
    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub BarLargeButtonItem3_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem3.ItemClick
        editar()
    End Sub

    Private Sub gcTarjeta_DoubleClick(sender As Object, e As System.EventArgs) Handles gcTarjeta.DoubleClick
        editar()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        ' Val turns a DBNull or empty cell into 0, so only a row with a positive id is voided,
        ' together with its idauditoria value.
        If Val(gvTarjeta.GetFocusedRowCellValue("idtipotarjeta")) > 0 Then
            BLTarjeta.anular(CInt(gvTarjeta.GetFocusedRowCellValue("idtipotarjeta")), CInt(gvTarjeta.GetFocusedRowCellValue("idauditoria")))
            actualizar()
        End If
    End Sub

    Private Sub TipoTarjeta_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        actualizar()
    End Sub
End Class
