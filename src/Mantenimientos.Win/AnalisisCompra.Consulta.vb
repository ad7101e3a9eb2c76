' Runs a purchase analysis query for a date range and supplier on a background worker and shows
' the resulting table in a pivot grid. The path is actualizar, then DoWork calling hilo_inicio,
' then RunWorkerCompleted calling hilo_fin. The fields fechaIni, fechaFin,
' codigoProveedorConsulta, TB and msje_error carry data between the UI thread and the worker
' thread. Saved pivot layouts of template type 5000 are listed as navigation items that re-apply a
' layout when clicked. The grid can also be exported to an Excel file that then opens.
Option Strict Off
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Reportes.Win.PrintTransacciones
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Drawing
Partial Public Class AnalisisCompra
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents ArcScaleBackgroundLayerComponent2 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent
    Private WithEvents ArcScaleComponent2 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    Private WithEvents ArcScaleEffectLayerComponent2 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleEffectLayerComponent
    Private WithEvents ArcScaleNeedleComponent2 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent
    Private WithEvents ArcScaleSpindleCapComponent2 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleSpindleCapComponent
    ''' <summary>
    ''' Filled by Val from the supplier combo's code text, which keeps only the leading number, so
    ''' "12A" becomes 12.
    ''' </summary>
    Private codigoProveedorConsulta As Double

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Public Sub actualizar()
        ' RunWorkerAsync throws if the worker is already running, so a second request gets an
        ' alert instead.
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Return
        Else
            ' The dates and the supplier code are copied into fields on the UI thread because
            ' hilo_inicio runs on the worker thread and uses these fields.
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue
            codigoProveedorConsulta = Val(cboProveedores.Codigo)

            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ' Both refresh buttons stay disabled until hilo_fin re-enables them, which prevents
            ' overlapping queries.
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so it touches no controls. Any failure is stored as a message for
    ''' hilo_fin to report, instead of being raised.
    ''' </summary>
    Public Sub hilo_inicio()

        ' Cleared first so an error from an earlier run is not reported again.
        msje_error = ""
        Try
            TB = AnalisisCompras_BL.analisisComprasPorFechas(fechaIni, fechaFin, codigoProveedorConsulta)
        Catch ex As Exception
            msje_error = ex.Message
        End Try

    End Sub


    ''' <summary>
    ''' Runs on the UI thread through RunWorkerCompleted. It restores the buttons on success and on
    ''' failure.
    ''' </summary>
    Public Sub hilo_fin()

        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True

        ' A non-empty message means the query failed, and the grid keeps showing its previous
        ' data.
        If msje_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msje_error, My.Resources.problema)
        Else
            PivotGridControl1.DataSource = TB
        End If

    End Sub

    Public Sub inicio()
        ' The default range runs from the first of the current month to now; on the 17th that is
        ' the 1st through the 17th.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now

        CargaPlantillas()
    End Sub

    Private Sub AnalisisCompra_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()

    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub


    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Sub exportar()
        ' The suffix ends the path in .xlsx, which lets Process.Start open the file with the
        ' application associated with that extension.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName + "_Analisis de Compras.xlsx"
        Dim _options As New DevExpress.XtraPrinting.XlsxExportOptionsEx
        ' WYSIWYG exports the pivot as currently laid out on screen.
        _options.ExportType = DevExpress.Export.ExportType.WYSIWYG
        PivotGridControl1.ExportToXlsx(archivo, _options)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        Process.Start(archivo)
    End Sub
    Private Sub btnVerPlantillas_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnVerPlantillas.LinkClicked
        Dim frm As New PlantillaXML_Lista
        frm.VerTodos = True
        frm.IDTipo = 5000
        ' The navigation list is reloaded only when the template dialog closes with OK.
        If frm.ShowDialog = DialogResult.OK Then
            CargaPlantillas()
        End If
    End Sub
    Public Sub CargaPlantillas()
        Dim tbl As New DataTable
        Dim item As DevExpress.XtraNavBar.NavBarItem
        Try
            ' Cleared first so repeated loads do not add duplicate items.
            navLista2.ItemLinks.Clear()
            tbl = BLPlantillas.Lista(5000, True)
            ' The counter is 1-based, so rows are read at i - 1, and items are named navVista_1,
            ' navVista_2, and so on.
            For i As Integer = 1 To tbl.Rows.Count


                item = New DevExpress.XtraNavBar.NavBarItem
                item.Caption = " - " & tbl.Rows(i - 1)("plantilla")
                ' The template id stored here is read back by Mensajebtn to fetch the layout.
                item.Tag = tbl.Rows(i - 1)("idplantilla")
                item.Name = "navVista_" & i
                AddHandler item.LinkClicked, AddressOf Mensajebtn
                navLista2.ItemLinks.Add(item)

            Next
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Public Sub Mensajebtn(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Try
            ' Option Strict Off lets the Tag object convert to Integer implicitly.
            Dim vista As Integer = DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Tag
            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(vista))
            PivotGridControl1.RefreshData()
            ' The form title takes the item caption, including its " - " prefix.
            Me.Text = DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Caption, My.Resources.ok)

        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)

        End Try
    End Sub
End Class
