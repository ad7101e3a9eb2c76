Imports TelviZo.BusinessLogic

''' <summary>
''' The wholesale receivables of a period (AnalisisMayorista and AnalisisMayoristaPed open it from their bar): each
''' document with a balance, by customer, with what was collected and how many days it is past due.
''' </summary>
Public Class ReporteMayorista
    Private BL As New Pedidos_BL

    Private Sub ReporteMayorista_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now.Date
        Actualizar()
    End Sub

    Public Sub Actualizar()
        Try
            GridControl1.DataSource = BL.VerReporteMayorista(deFechaInicio.EditValue, deFechaFin.EditValue, "")
            GridView1.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
