' A form that loads average series figures for a chosen branch into a grid and closes from either
' of two exit controls. On load it runs CargarDatos, which shows any exception in an alert. The
' search button fetches the data and binds it.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Reportes.Win
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.Export
Imports DevExpress.Export.Xl
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Selection
Imports DevExpress.Data.PivotGrid
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Grid
Public Class PromedioSerie1
    Private BL As New SeriesDocumento_BL
    ''' <summary>
    ''' Holds the table from the latest search; each search replaces it and it stays bound to the
    ''' grid.
    ''' </summary>
    Private TB As DataTable


    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Call Salir()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Call Salir()
    End Sub
    ''' <summary>
    ''' Both exit handlers call this, so closing behaviour lives in one place.
    ''' </summary>
    Public Sub Salir()
        Me.Close()
    End Sub
    Public Sub CargarDatos()
        Try

        Catch ex As Exception
            ' The exception message is shown to the user in an alert instead of propagating out of
            ' Load.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub PromedioSerie_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call CargarDatos()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        ' CInt raises an exception if the selected branch code is not numeric.
        TB = SeriesDocumento_BL.PromedioSeries(CInt(BusSucursal.Codigo))
        gcPromedioSerie.DataSource = TB
        ' Runs after binding so that column widths fit the newly loaded rows.
        gvPromedioSerie.BestFitColumns()
    End Sub

End Class
