' Fills a collection lookup when the form loads, then on Print fetches that collection's report
' dataset and opens a print preview, showing any failure in an alert.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UI.XtraReportBase

Public Class Reporte_Colecciones

    Dim TB As New DataTable
    Dim idcoleccion As Integer

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Sub inicio()
        cboColeccion.Properties.DataSource = OrdenDesarrollo_BL.Listar_Colecciones
        ' Preselects the first row so Print has a value without the user choosing one.
        cboColeccion.ItemIndex = 0
    End Sub

    Sub imprimir()
        Try
            idcoleccion = cboColeccion.EditValue
            ' An id of zero or less shows no preview and no message.
            If idcoleccion > 0 Then
                Dim ds As New DataSet
                ds = RPT_Produccion_BL.Reporte_Colecciones_OD(idcoleccion)

                Dim rpt As New Reportes.Win.Rpt_Coleccion_OD
                rpt.DataSource = ds
                rpt.ShowPreview()
            End If

        Catch ex As Exception
            ' Any failure here, including a non-numeric EditValue or the data call, becomes an
            ' alert instead of propagating.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        imprimir()
    End Sub

    Private Sub ResumenCompras_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()

    End Sub
End Class
