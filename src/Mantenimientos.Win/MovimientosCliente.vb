' Fills a read-only grid with one query keyed by the two properties, run on Load and again on each
' btnGrabar click.
Imports TelviZo.BusinessLogic

''' <summary>Shows the payments of a customer's (IdCliente) sale document (IdRegistro, its codigo_movimiento_caja).</summary>
Public Class MovimientosCliente

    ''' <summary>
    ''' Set both properties before showing the form, because Load queries with them at once.
    ''' </summary>
    Public Property IdCliente As Integer
    Public Property IdRegistro As Integer

    Private Sub MovimientosCliente_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Actualizar()
    End Sub

    Public Sub Actualizar()
        Try
            ' If the query throws, the alert shows its message and the grid keeps its previous
            ' rows.
            GridControl1.DataSource = ConsultasVentasCaja_BL.movimientosCliente(IdCliente, IdRegistro)
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' This button saves nothing; it re-runs the query.
    ''' </summary>
    Private Sub btnGrabar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
