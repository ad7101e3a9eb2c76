' Lists cash settlements of distribution orders for a date range in a grid. It also opens an edit
' dialog for a new or selected settlement and annuls a settlement together with its bank
' movements. actualizar shows the busy indicator and starts BackgroundWorker1, whose DoWork calls
' hilo_inicio to fill TB. RunWorkerCompleted then either shows an error alert or calls hilo_fin to
' bind TB to the grid. New, edit and successful annul actions all reload the grid through
' actualizar.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Reportes.Win

Public Class LiquidacionCaja

    ''' <summary>
    ''' Written on the worker thread in hilo_inicio and read on the UI thread by hilo_fin only after
    ''' DoWork has finished.
    ''' </summary>
    Dim TB As New DataTable


    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Dim frm As New LiquidacionCajaEdit
        frm.ShowDialog()
        ' The grid reloads after the dialog closes, whether or not anything was saved in it.
        actualizar()
    End Sub

    Sub actualizar()

        ' BarEditItem1 is the busy indicator; it is hidden again by hilo_fin or by the error
        ' branch in RunWorkerCompleted.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' RunWorkerAsync throws if a load is still running, so a request made while one is
        ' running is skipped.
        If BackgroundWorker1.IsBusy Then Exit Sub
        BackgroundWorker1.RunWorkerAsync()



    End Sub


    Sub hilo_inicio()

        ' Runs on the worker thread from DoWork. If the query fails, the exception is passed
        ' on to RunWorkerCompleted and the grid is not rebound.
        TB = OrdenDistribucion_BL.traerODLiquidacionCaja(deFechaInicio.EditValue, deFechaFin.EditValue, "")
    End Sub

    Sub hilo_fin()
        ' Hidden before binding, so the indicator disappears on the success path as well as on the
        ' error path.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        GridControl1.DataSource = TB

        ' Columns are fitted after the new table is bound, so widths follow the freshly loaded
        ' rows.
        GridView1.BestFitColumns()

    End Sub

    Sub inicio()
        ' The default range runs from the first of the current month to the current moment. For
        ' example, on the 17th it covers day 1 through the time of day on the 17th.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now


        actualizar()
    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ' On failure hilo_fin is skipped, so the grid keeps the rows from the previous
            ' successful load.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", e.Error.Message, My.Resources.problema)
            Exit Sub
        End If
        hilo_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub LiquidacionCaja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()

    End Sub

    Sub editar()
        ' Val turns an empty or non-numeric cell, such as when no row is focused, into 0. The
        ' dialog therefore opens only for a row with a positive id.
        If Val(GridView1.GetFocusedRowCellValue("iddistribucion")) > 0 Then

            Dim frm As New LiquidacionCajaEdit
            frm.Iddistribucion = GridView1.GetFocusedRowCellValue("iddistribucion")
            frm.Idvendedor = GridView1.GetFocusedRowCellValue("idvendedor")
            ' Idregistro receives the same iddistribucion value as Iddistribucion.
            frm.Idregistro = GridView1.GetFocusedRowCellValue("iddistribucion")

            frm.ShowDialog()
            actualizar()
        End If

    End Sub
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Dim res As Boolean
        ' This check uses <> 0, unlike editar's > 0, so a negative id also reaches the annulment.
        If Val(GridView1.GetFocusedRowCellValue("iddistribucion")) <> 0 Then
            '*---ELIMINAR FLUJOS BANCOS Y CAJA

            Dim idvoucher As Integer = GridView1.GetFocusedRowCellValue("idvoucher_liquidacion")

            'SE BUSCARA EN LA TABLA DE AUDITORIA A EL ULTIMO MOVIMIENTO Y VOY A ANULAR A LA OD
            Dim codigo_banco As String = GridView1.GetFocusedRowCellValue("codigo_banco")
            ' All bank and movement values are captured from the focused row before the annulment.
            ' They are used only after it succeeds.
            Dim cuenta_banco As String = GridView1.GetFocusedRowCellValue("cuenta_banco")

            Dim codigo_banco_cheques As String = GridView1.GetFocusedRowCellValue("codigo_banco_cheques")
            Dim cuenta_banco_cheques As String = GridView1.GetFocusedRowCellValue("cuenta_banco_cheques")

            Dim idmovimiento As Integer = GridView1.GetFocusedRowCellValue("idmovimiento")
            Dim idmovimiento_cheques As Integer = GridView1.GetFocusedRowCellValue("idmovimiento_cheques")
            Dim idauditoria As Integer = Voucher_BL.Obtener_IdAuditoria(idvoucher)

            '*----------FIN DE ELIMINAR MOVIMIENTOS DE CAJA Y BANCOS

            res = OrdenDistribucion_BL.anulaLiquidacionCaja(GridView1.GetFocusedRowCellValue("iddistribucion"), GridView1.GetFocusedRowCellValue("idauditoria"))
            ' The flow movements are deleted only when anulaLiquidacionCaja reports success.
            If res Then
                ' The movements are removed only once the settlement is annulled; the cheque
                ' movement is removed with voucher 0.
                Movimiento_Cuenta_Banco_BL.Elimina(codigo_banco, cuenta_banco, idmovimiento, idvoucher)
                Movimiento_Cuenta_Banco_BL.Elimina(codigo_banco_cheques, cuenta_banco_cheques, idmovimiento_cheques, 0)
                AlertControl1.Show(Me, "Éxito", "Se Elimino la liquidacion con exito.", "", My.Resources.accept)
                ' Reloading refreshes the grid so it no longer reflects the settlement as it was
                ' before annulment.
                actualizar()
            Else
                ' On failure no bank movement is deleted and the grid is not reloaded.
                AlertControl1.Show(Me, "Denegado", "No se pudo anular la liquidacion.", "", My.Resources.problema)
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar una OD.", "", My.Resources.problema)
        End If

    End Sub
End Class
