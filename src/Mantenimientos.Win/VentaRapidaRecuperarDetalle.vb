Imports TelviZo.BusinessLogic

''' <summary>Lists the sales of this store put on hold (time and reference of the hold, customer, total); the sale screen
''' reads the chosen one's hora_reserva and glosa_reserva from GridView2 when Tag is "1".</summary>
Public Class VentaRapidaRecuperarDetalle

    Private Sub VentaRapidaRecuperarDetalle_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Tag = "0"
        Try
            GridControl1.DataSource = DocumentoVenta_BL.Listar_Todos_Temporal()
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Recuperar()
        If GridView2.GetFocusedRowCellValue("hora_reserva") Is Nothing OrElse IsDBNull(GridView2.GetFocusedRowCellValue("hora_reserva")) Then
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            Exit Sub
        End If
        Me.Tag = "1"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Recuperar()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridControl1.DoubleClick
        Recuperar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
