Imports TelviZo.BusinessLogic

''' <summary>
''' The approval route of a purchase order's tray (Idbandeja): each approver by level, whether required, whether and
''' when approved. With Flag_ppto "S" the budget approvers of the order (Idorden) follow, marked as budget.
''' </summary>
Public Class RutaAprobacion

    Public Property Idbandeja As Integer
    Public Property Idorden As Integer
    Public Property Flag_ppto As String = "N"

    Private Sub RutaAprobacion_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            Dim TB = Compra_Orden_BL.rutaAprobacion(Idbandeja)
            TB.Columns.Add("tipo", GetType(String)).DefaultValue = "ORDEN"
            For Each r As DataRow In TB.Rows
                r("tipo") = "ORDEN"
            Next
            If Flag_ppto = "S" Then
                Dim ppto = Compra_Orden_BL.buscaAprobadorPPTO(Idorden)
                ppto.Columns.Add("tipo", GetType(String), "'PRESUPUESTO'")
                For Each r As DataRow In ppto.Rows
                    TB.ImportRow(r)
                Next
            End If
            GridControl1.DataSource = TB
            GridView1.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
