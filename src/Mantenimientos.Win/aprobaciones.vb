' Lists approval groups in a grid and lets the user create, edit, delete, export and audit them.
' Loading runs on a background worker. actualizar shows the progress item and starts the worker,
' hilo_inicio fills the shared TBAprobaciones table off the UI thread, and hilo_fin, called from
' RunWorkerCompleted on the UI thread, hides the progress item and binds the table. Each action
' that may change data ends by calling actualizar, so the grid reloads once the dialog closes or
' the delete returns. Row actions read the idaprobacion column of the focused row.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

Public Class aprobaciones
    ''' <summary>
    ''' Written by the worker thread and read by hilo_fin only after the worker has completed, and
    ''' the IsBusy guard keeps a second load from starting meanwhile.
    ''' </summary>
    Dim TBAprobaciones As New DataTable

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Me.actualizar()
    End Sub
    Sub inicio()
        Me.Text = "Grupo de Aprobaciones"
        Me.actualizar()
    End Sub
    Sub actualizar()
        ' A refresh requested while a load is running is dropped rather than queued, so the grid
        ' shows the running load's result.
        If BackgroundWorker1.IsBusy Then Return
        BarEditItem1.Visibility = BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Sub hilo_inicio()
        Try
            ' If the load throws, the exception is passed on to RunWorkerCompleted and TBAprobaciones
            ' keeps its previous table, so the grid shows the last loaded data.
            TBAprobaciones = TelviZo.BusinessLogic.Aprobaciones_BL.traerAprobaciones()
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread through RunWorkerCompleted, so it can touch the grid and the bar item
    ''' directly.
    ''' </summary>
    Sub hilo_fin()
        BarEditItem1.Visibility = BarItemVisibility.Never
        Me.GridControl1.DataSource = TBAprobaciones
        Me.GridView1.BestFitColumns()
    End Sub
    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Dim frm As New AprobacionesEdit
        frm.ShowDialog()
        Me.actualizar()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Me.editar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Called before the error check so the progress item is hidden and the grid is rebound
        ' even when the load failed.
        Me.hilo_fin()
        If e.Error IsNot Nothing Then
            Me.AlertControl1.Show(Me, "Error", "No se pudieron cargar las aprobaciones", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub aprobaciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.inicio()
    End Sub
    Sub editar()
        ' The focused id is converted to Boolean, so a zero id takes the alert branch and any
        ' non-zero id opens the editor for that record.
        If Me.GridView1.GetFocusedRowCellValue("idaprobacion") Then
            Dim frm As New AprobacionesEdit
            frm.Id_Registro = Me.GridView1.GetFocusedRowCellValue("idaprobacion")
            frm.ShowDialog()
            Me.actualizar()
        Else
            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Me.editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        ' With a zero id nothing happens and no alert is shown, unlike editar.
        If Me.GridView1.GetFocusedRowCellValue("idaprobacion") <> 0 Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Grupo de  Aprobadores"
            msg.Mensaje = "¿Esta seguro de eliminar al grupo seleccionado?"
            msg.ShowDialog()
            If msg.Respuesta Then
                ' anular returns whether the group was removed, and the grid is reloaded in both
                ' outcomes.
                If TelviZo.BusinessLogic.Aprobaciones_BL.anular(Me.GridView1.GetFocusedRowCellValue("idaprobacion")) Then
                    'FUE ANULADO
                    Me.AlertControl1.Show(Me, "Éxito", "Se elimino el grupo seleccionado", "", My.Resources.accept)
                Else
                    Me.AlertControl1.Show(Me, "Proceso denegado", "No se elimino el grupo.", "", My.Resources.problema)
                End If
                Me.actualizar()
            End If
        End If
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Me.Exportar()
    End Sub
    Sub Exportar()
        ' GetTempFileName creates an empty temp file, and appending the suffix yields a new path
        ' beside it, e.g. tmp1A2.tmp becomes tmp1A2.tmp_Ordenes_Compra.xls.
        Dim nombre_archivo As String = My.Computer.FileSystem.GetTempFileName & "_Ordenes_Compra.xls"
        Me.GridView1.ExportToXls(nombre_archivo)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application is associated with the .xls extension.
        System.Diagnostics.Process.Start(nombre_archivo)
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Me.Auditoria()
    End Sub
    Sub Auditoria()
        ' Only a positive id opens the audit viewer, and zero or negative ids show the
        ' no-selection alert.
        If Me.GridView1.GetFocusedRowCellValue("idaprobacion") > 0 Then
            Dim frm As New Ver_Auditoria
            frm.Id_Registro = Me.GridView1.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
            Me.actualizar()
        Else
            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
