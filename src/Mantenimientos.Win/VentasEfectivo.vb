' Prints a sales summary for a date range. On load, the range is set to run from the first of the
' current month to now. The print button first checks that both dates are valid. It then gets the
' report's dataset and the sales for the configured company and the chosen branch. Each sale is
' copied into the dataset's first table along with the range and a branch label, and the report is
' previewed. Any error is shown in an alert instead of being raised.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraReports.UI
Imports Reportes.Win
Public Class VentasEfectivo
    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub btnImprimir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Dim dstReporte As New DataSet
        Dim Fila As DataRow
        Dim dtTotalVentas As New DataTable
        Dim dtrTotalVentas As DataRow

        Dim idSucursal As Integer = 0
        If validar() Then
            Try
                ' An empty branch code leaves idSucursal at 0, which is passed to the query and
                ' makes the label below read as all branches.
                If cboSucursal.Codigo <> "" Then
                    idSucursal = cboSucursal.Codigo
                End If

                dstReporte = resumenVentaBL.resumenVenta()


                dtTotalVentas = resumenVentaBL.listaVentasPorFecha(deDesde.EditValue, deHasta.EditValue, ConfigurationManager.AppSettings("idempresa"), idSucursal)

                ' Each fetched sale becomes one report row; an empty result still opens the
                ' preview with no added rows.
                For Each dtrTotalVentas In dtTotalVentas.Rows
                    Fila = dstReporte.Tables(0).NewRow
                    Fila("empresa") = dtrTotalVentas.Item("empresa")
                    Fila("empresa_ruc") = dtrTotalVentas.Item("ruc")
                    Fila("fecha_inicio") = deDesde.EditValue
                    Fila("fecha_fin") = deHasta.EditValue
                    Fila("fecha_documento") = dtrTotalVentas.Item("fecha_documento")
                    Fila("tipo_documento") = dtrTotalVentas.Item("abreviado")
                    Fila("numero_documento") = dtrTotalVentas.Item("numero_documento")
                    Fila("cliente") = dtrTotalVentas.Item("nombre")
                    Fila("subtotal") = dtrTotalVentas.Item("subtotal")
                    Fila("iva") = dtrTotalVentas.Item("iva")
                    Fila("total") = dtrTotalVentas.Item("total")

                    If idSucursal <> 0 Then
                        Fila("sucursal") = cboSucursal.Descripcion
                    Else
                        Fila("sucursal") = "TODAS LAS SUCURSALES"
                    End If

                    dstReporte.Tables(0).Rows.Add(Fila)
                Next

                Dim rpt As New rptResumenVentas
                ' The report gets the connection string as well as the filled dataset.
                rpt.SqlConnection1.ConnectionString = General.Conexion()
                rpt.DataSource = dstReporte
                rpt.ShowPreview()
            Catch ex As Exception
                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Only checks that both values are dates, so a start after the end passes; on False the print
    ''' click does nothing, with no message.
    ''' </summary>
    Function validar() As Boolean
        If Not IsDate(deDesde.EditValue) Then Return False
        If Not IsDate(deHasta.EditValue) Then Return False
        Return True
    End Function

    Private Sub cboSucursales_Load(sender As Object, e As EventArgs)

    End Sub

    Private Sub VentasEfectivo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default range runs from the first day of this month to the current moment.
        deDesde.EditValue = New Date(Now.Year, Now.Month, 1)
        deHasta.EditValue = Now
    End Sub

End Class
