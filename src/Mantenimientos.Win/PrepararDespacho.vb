' Shows dispatches within a date range in a grid and opens an edit dialog to create or change one.
' The list loads on a background worker: actualizar disables the search buttons and starts it,
' hilo_inicio fills the shared table TB or stores the error text in msg_error, and hilo_fin
' re-enables the buttons, shows any error and binds TB to the grid. Deleting asks for
' confirmation, calls the business layer, then reloads.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class PrepararDespacho
    Dim msg_error As String
    Dim BL As New Despachos_BL
    ''' <summary>
    ''' Shared between the worker thread and the completion handler; a failed query leaves the
    ''' previous rows here.
    ''' </summary>
    Dim TB As New DataTable

    Public Sub inicio()
        ' The default range runs from the first day of the current month to now, e.g. on the 15th
        ' it covers days 1 through 15.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now
        actualizar()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Dim frm As New PrepararDespachoEdit
        ' A new dispatch is opened with code 0, the same value editar and delete treat as no row.
        frm.Iddespacho = 0
        frm.Padre = Me
        frm.ShowDialog()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Public Sub editar()
        ' With no focused row the cell value is Nothing, which compares equal to 0, so no dialog
        ' opens.
        If gvDespacho.GetFocusedRowCellValue("codigo_despacho") <> 0 Then
            Dim frm As New PrepararDespachoEdit
            frm.Iddespacho = gvDespacho.GetFocusedRowCellValue("codigo_despacho")
            frm.Padre = Me
            frm.ShowDialog()
        End If
    End Sub

    Private Sub PrepararDespacho_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Public Sub hilo_inicio()
        Try
            ' Cleared on each run so an old failure is not reported again.
            msg_error = ""

            ' The table is replaced only if this call returns without throwing.
            TB = BL.traerDespachos(deFechaInicio.EditValue, deFechaFin.EditValue)

        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub hilo_fin()
        ' The buttons are re-enabled whether or not the load failed, undoing actualizar.
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True

        If msg_error <> "" Then
            AlertControl1.Show(Me, _
                    "Error", _
                    "Comuniquese con el Departamento de Soporte Tecnico del Sistema", _
                    msg_error, _
                    My.Resources.problema)
        End If

        ' Rebinds even after an error, so the grid keeps showing the last successful result.
        gcDespacho.DataSource = TB
        gvDespacho.BestFitColumns()
    End Sub

    Public Sub actualizar()
        ' Disabling both buttons keeps them from starting the worker again while it is busy.
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        If gvDespacho.GetFocusedRowCellValue("codigo_despacho") <> 0 Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Despacho"
            msg.Mensaje = "¿Esta seguro de eliminar el despacho Nro " & gvDespacho.GetFocusedRowCellValue("codigo_despacho") & "?"
            msg.ShowDialog()
            If msg.Respuesta Then
                If BL.eliminar(gvDespacho.GetFocusedRowCellValue("codigo_despacho")) Then
                    AlertControl1.Show(Me, _
                            "Éxito", _
                            "Se elimino el despacho Nro " & gvDespacho.GetFocusedRowCellValue("codigo_despacho") & "", _
                            "", _
                            My.Resources.accept)
                    ' Reloading after a successful delete removes the row from the grid.
                    actualizar()
                Else
                    AlertControl1.Show(Me, _
                            "Denegado", _
                            "No se elimono el despacho Nro " & gvDespacho.GetFocusedRowCellValue("codigo_despacho") & "", _
                            "", _
                            My.Resources.problema)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on a double-click, not a single click.
    ''' </summary>
    Private Sub gcDespacho_Click(sender As Object, e As EventArgs) Handles gcDespacho.DoubleClick
        editar()
    End Sub
End Class
