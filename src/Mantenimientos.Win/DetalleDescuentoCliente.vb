Imports TelviZo.BusinessLogic

''' <summary>Shows the preferential discount of the customer IdPersona (general, per brand, per brand and category, and the items
''' excluded from it), as the quick sale applies it.</summary>
Public Class DetalleDescuentoCliente

    Public Property IdPersona As Integer

    Private ReadOnly BL As New DescuentosPreferenciales_BL

    Private Sub DetalleDescuentoCliente_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            lblCliente.Text = "Cliente : " & Persona_BL.Obtener_Persona(IdPersona)
            GridControl1.DataSource = BL.traerDetallePorCliente(IdPersona)
            If GridView2.RowCount = 0 Then lblCliente.Text &= "  (sin descuento preferencial)"
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
