' Loads a purchase-order distribution analysis into a DevExpress grid, running the queries on
' background workers so the form stays responsive. A search (btnBuscar) runs BackgroundWorker1,
' which fills TB in buscar_inicio and binds it in buscar_fin. A refresh (btnActualizar) runs
' hiloDatos, which fills TBDet for the focused row's idorden in actualizar_inicio and binds it in
' actualizar_fin. Both paths disable the input controls before the query and re-enable them on
' completion. Both report failures through the shared msg_error field, so the worker threads never
' touch the UI.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils.Menu

Imports System.Configuration

Public Class AnalisisDistribucionOC
    Dim TB As New DataTable
    Dim TBDet As New DataTable
    ''' <summary>
    ''' Set on the worker thread and read in the completion handler; a non-empty value means the
    ''' last query failed. It starts as Nothing, which VB string comparison treats as equal to "".
    ''' </summary>
    Dim msg_error As String
    Dim BL As AnalisisCompras_BL
    Private numero_oc As Integer
    ''' <summary>
    ''' Captured on the UI thread in actualizar so the worker uses a fixed idorden and never reads
    ''' the grid from another thread.
    ''' </summary>
    Private id_orden_actual As Object

    ''' <summary>
    ''' Company filter used by buscar_inicio: 0 when the corporate check box is set, otherwise the
    ''' idempresa app setting.
    ''' </summary>
    Private flag_corporativo As Integer
    Dim codigo As String
    '-> Funciones generales


    Sub inicio()
    End Sub
    Sub nuevo()
        Dim frm As New Liquidaciones
        frm.ShowDialog()
        ' The dialog signals a change by setting its Tag to "1"; any other tag skips the reload.
        If frm.Tag = "1" Then
            actualizar()
        End If
        frm.Dispose()
    End Sub
    Sub exportar()
        Dim file As String
        ' The suffix is appended to the temp name, so the workbook is written to a new path beside
        ' the empty file that GetTempFileName creates.
        file = My.Computer.FileSystem.GetTempFileName & "_datos.xls"

        Me.gvPrincipal.ExportToXls(file)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the workbook in the application Windows associates with .xls.
        Process.Start(file)

    End Sub
    Sub salir()
        Me.Close()
    End Sub
    Sub actualizar()
        If Me.chkFlagCorporativo.EditValue Then
            Me.flag_corporativo = 0
        Else
            Me.flag_corporativo = CType(System.Configuration.ConfigurationManager.AppSettings("idempresa"), Integer)
        End If

        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        ' Read before the DataSource is cleared below, because afterwards the grid has no focused
        ' row.
        id_orden_actual = gvPrincipal.GetFocusedRowCellValue("idorden")
        ' RunWorkerAsync throws InvalidOperationException if hiloDatos is still running.
        hiloDatos.RunWorkerAsync()
        Me.gcPrincipal.DataSource = Nothing
        Me.gvPrincipal.RefreshData()
    End Sub
    Sub bloqueaBotones(ByVal sw As Boolean)
        For Each ctrl In Me.GroupControl1.Controls
            ' Only these editor types and the search control are toggled; other controls keep
            ' their state.
            If TypeOf ctrl Is LookUpEdit Or TypeOf ctrl Is SimpleButton Or TypeOf ctrl Is DateEdit Or TypeOf ctrl Is SpinEdit Or TypeOf ctrl Is TextEdit Then
                ctrl.enabled = sw
            End If
            If TypeOf ctrl Is UC_Buscador_Nuevo Then
                ctrl.enabled = sw
            End If
        Next
        For Each ctrl In Me.BarManager1.Items
            If TypeOf ctrl Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Bar buttons with a non-empty Tag are skipped, so they stay enabled while a query
                ' runs.
                If ctrl.tag = "" Then
                    ctrl.enabled = sw
                End If
            End If
        Next
    End Sub
    Sub actualizar_inicio()
        Try
            ' Runs on the hiloDatos thread, passing 0 as the company flag and the captured order
            ' id.
            TBDet = AnalisisCompras_BL.analisisDistribucionPorOC(0, id_orden_actual, "")

        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Sub actualizar_fin()
        Me.beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)

        ' Runs on the UI thread after the worker ends, so the grid and alerts can be updated here.
        If msg_error <> "" Then

            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' Cleared so the next run does not report this error again.
            msg_error = ""
        Else
            ' The grid is rebound only on success; after a failure it stays empty because
            ' actualizar cleared it.
            Me.gcPrincipal.DataSource = TBDet
            gvPrincipal.BestFitColumns()
        End If

    End Sub
#Region "funciones buttons y botones"
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub


    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

#End Region

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs)
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Private Sub btnBuscar_Click_1(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click

        If Me.chkFlagCorporativo.EditValue Then
            Me.flag_corporativo = 0
        Else
            Me.flag_corporativo = CType(System.Configuration.ConfigurationManager.AppSettings("idempresa"), Integer)
        End If


        ' The controls are disabled after the worker starts; buscar_fin re-enables them and hides
        ' the progress item.
        Me.BackgroundWorker1.RunWorkerAsync()
        bloqueaBotones(False)
    End Sub
    Public Sub buscar_inicio()
        Try
            ' Passes the company flag and 0 as the order id.
            TB = AnalisisCompras_BL.analisisDistribucionPorOC(Me.flag_corporativo, 0, "")
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub buscar_fin()
        Me.beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)

        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' On failure the grid keeps whatever it last showed.
            Me.gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If

    End Sub

    Private Sub BackgroundWorker1_DoWork1(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        buscar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        buscar_fin()
    End Sub

    Private Sub gcPrincipal_Click(sender As System.Object, e As System.EventArgs)
        actualizar()
    End Sub
End Class
