' Shows a grid of order rows from Pedidos_BL.PedidosECEnviadosTorbetor and can save that grid as
' an Excel file. The form fills the grid when it loads and again on each refresh click, and shows
' any load error in AlertControl1 with the exception message. Exporting writes a new timestamped
' .xlsx file into a fixed local folder.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class PedidosECEnviadosTorbetor

    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub


    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try
            ' Actualizar catches its own exceptions, so this handler only sees errors raised
            ' outside that call.
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Actualizar()
        Try
            Dim VE_BL As New Pedidos_BL
            ' The data source is replaced on each refresh, and column widths are then refitted to
            ' the new rows.
            GridControl1.DataSource = VE_BL.PedidosECEnviadosTorbetor
            GridView2.BestFitColumns()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Exportar()

        ' The folder is created only if it is missing, so the first export works on a new machine.
        If Not System.IO.Directory.Exists("C:\Torberio-Data\PedidosEC") Then
            System.IO.Directory.CreateDirectory("C:\Torberio-Data\PedidosEC")
        End If

        ' The stamp is day-month-year then hours-minutes-seconds, so two exports in the same
        ' second get the same file name.
        Dim fileName As String = "C:\Torberio-Data\PedidosEC\PedidosEC_" + Format(Now, "ddMMyyyy HHmmss") + ".xlsx"
        Dim optionsXlsEx As DevExpress.XtraPrinting.XlsxExportOptionsEx = New DevExpress.XtraPrinting.XlsxExportOptionsEx

        Util.LiberarMemoria()
        optionsXlsEx.ExportType = DevExpress.Export.ExportType.WYSIWYG
        optionsXlsEx.ExportType = DevExpress.Export.ExportType.WYSIWYG
        optionsXlsEx.AllowFixedColumns = DevExpress.Utils.DefaultBoolean.True
        optionsXlsEx.ShowGridLines = True
        optionsXlsEx.ShowTotalSummaries = DevExpress.Utils.DefaultBoolean.False
        optionsXlsEx.TextExportMode = DevExpress.XtraPrinting.TextExportMode.Value
        optionsXlsEx.RawDataMode = True

        ' Errors from the export are not caught in this method.
        GridControl1.ExportToXlsx(fileName, optionsXlsEx)

        AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", fileName), "OK", My.Resources.ok)
        Util.LiberarMemoria()
    End Sub

End Class
