' Fills a grid with the table returned by SeriesDocumento_BL.PromedioSeries for the branch code
' chosen in BusSucursal. The search button and the refresh toolbar item run the same three steps:
' query, bind to the grid, then fit the column widths. TB keeps the latest result.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Reportes.Win

Public Class PromedioSerie

    Dim BL As New SeriesDocumento_BL
    ''' <summary>
    ''' Replaced by every search or refresh; the grid is bound to this table.
    ''' </summary>
    Dim TB As DataTable

#Region "BOTONES"
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Call Salir()
    End Sub
    Sub Salir()
        Me.Close()
    End Sub
#End Region

#Region "CARGA DE DATOS"
    Sub CargarDatos()
        Try

        Catch ex As Exception
            ' The exception text is passed as the alert's detail line.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region


    Private Sub PromedioSerie_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub


    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        ' CInt raises an exception when the branch code is empty or not numeric, and nothing here
        ' catches it.
        TB = SeriesDocumento_BL.PromedioSeries(CInt(BusSucursal.Codigo))
        gcPromedioSerie.DataSource = TB
        gvPromedioSerie.BestFitColumns()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        ' Re-reads the data for whichever branch is selected now, not the one used in the last
        ' search.
        TB = SeriesDocumento_BL.PromedioSeries(CInt(BusSucursal.Codigo))
        gcPromedioSerie.DataSource = TB
        gvPromedioSerie.BestFitColumns()
    End Sub
End Class
