''' <summary>
''' Shows route records in a DevExpress grid and saves edits through the business-logic layer. On
''' load, Inicio calls Actualizar, which fetches rows with CargarRutas into the shared DataTable TB
''' and binds it to the grid. Saving commits the pending cell edit, passes TB to
''' ActualizaLocalRutas, then reloads. Errors appear in an alert instead of propagating.
''' </summary>
Public Class Man_MaestroRutas
    ''' <summary>
    ''' Holds the rows bound to the grid, so edits stay here until saved; Actualizar replaces it
    ''' with a fresh table.
    ''' </summary>
    Dim TB As New DataTable
    Dim BLReposicionesLocalRutas As New TelviZo.BusinessLogic.ReposicionesLocalRutas_BL

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub


    Sub Inicio()
        Try
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        Try
            ' Pushes the cell still being edited into TB; without this the last change would not
            ' reach ActualizaLocalRutas.
            gvDespacho.CloseEditor()
            gvDespacho.UpdateCurrentRow()
            TelviZo.BusinessLogic.ReposicionesLocalRutas_BL.ActualizaLocalRutas(TB)
            AlertControl1.Show(Me, "Actualizacion de Registro", "Se actualizó el Mestro de Rutas", "ok", My.Resources.ok)
            ' Reloads and rebinds so the grid shows the stored data.
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub Actualizar()
        Try
            TB = TelviZo.BusinessLogic.ReposicionesLocalRutas_BL.CargarRutas("")
            gcDespacho.DataSource = TB
            gvDespacho.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles gcDespacho.Click

    End Sub

    Private Sub Man_MaestroRutas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub chkLunes_EditValueChanged(sender As Object, e As EventArgs) Handles chkLunes.CheckedChanged
        ' Commits the checkbox change to the row immediately, without leaving the cell.
        gvDespacho.CloseEditor()
        gvDespacho.UpdateCurrentRow()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

End Class
