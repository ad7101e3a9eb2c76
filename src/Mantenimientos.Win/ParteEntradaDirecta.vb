' Lists purchase orders that still await receipt and lets the user start a direct entry document
' for the focused order, view its audit trail, or export the grid to Excel. Load runs Inicio,
' which colours the grid's format conditions and then calls Actualizar. Actualizar builds the
' filter and starts the background worker. DoWork calls Actualizar_Inicio, which fills the TB and
' Msje_Error members off the UI thread. The completion handler then calls Actualizar_Fin, which
' re-enables the toolbar and either binds TB to the grid or shows the error.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.ComponentModel
Imports System.Configuration

Partial Public Class ParteEntradaDirecta
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents XtraGridBlending2 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar3 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProyecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ch As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit

    ''' <summary>
    ''' If a query is still running, the user is asked first. Yes requests cancellation and lets the
    ''' form close, while No or Cancel keeps it open. Cancellation only sets CancellationPending.
    ''' The fetch runs to its end, and the completion handler then skips Actualizar_Fin.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    ''' <summary>
    ''' A double-click on the grid does the same as the Nuevo button.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Nuevo()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so the work it calls must not touch controls. Actualizar_Inicio
    ''' only assigns fields.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. It returns early when the form is already disposed or closing was
    ''' confirmed, so no disposed controls are updated.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If Me.IsDisposed OrElse BackgroundWorker1.CancellationPending Then Exit Sub
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs)
        Actualizar()
    End Sub

    ''' <summary>
    ''' GetTempFileName creates an empty temp file. The grid is exported to that name plus a suffix,
    ''' and the result is opened with the program associated with .xls.
    ''' </summary>
    Public Sub Exportar()
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName() & "_Parte_Entrada_Directa.xls"
        GridView1.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(archivo)
    End Sub

    ''' <summary>
    ''' Format conditions 0 to 3 take their back colours from the id_color ARGB value of states 06,
    ''' 10, 05 and 25, in that order. If a state is missing from TB_Estados, indexing its empty
    ''' result throws. The catch shows the alert, and Actualizar is never reached, so the grid stays
    ''' empty.
    ''' </summary>
    Public Sub Inicio()
        Dim filas05, filas06, filas10, filas25 As DataRow()
        Dim ex As Exception
        Try
            filas06 = General.TB_Estados.Select("codigo_estado='06'")
            GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(filas06(0)("id_color")))
            filas10 = General.TB_Estados.Select("codigo_estado='10'")
            GridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(filas10(0)("id_color")))
            filas05 = General.TB_Estados.Select("codigo_estado='05'")
            GridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(CInt(filas05(0)("id_color")))
            filas25 = General.TB_Estados.Select("codigo_estado='25'")
            GridView1.FormatConditions(3).Appearance.BackColor = Color.FromArgb(CInt(filas25(0)("id_color")))
            ' The project column is shown only when the setting is exactly "S". A missing setting
            ' hides it.
            If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                colProyecto.Visible = True
            Else
                colProyecto.Visible = False
            End If
            Actualizar()
        Catch exc As Exception
            ex = exc
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the entry form as a non-modal MDI sibling, with IdRegistro 0 and document code "007",
    ''' for the focused order. The check requires a focused row whose idorden is above zero.
    ''' </summary>
    Public Sub Nuevo()
        If GridView1.GetFocusedRowCellValue("idorden") > 0 Then
            Dim frm As New ParteEdit()
            frm.IdRegistro = 0
            frm.Codigo_Documento = "007"
            frm.IdOrden = CInt(GridView1.GetFocusedRowCellValue("idorden"))
            frm.MdiParent = Me.MdiParent
            frm.Show()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' The guard matters because calling RunWorkerAsync while the worker is busy throws. Toolbar
    ''' buttons stay disabled and the progress bar stays visible until Actualizar_Fin runs.
    ''' </summary>
    Public Sub Actualizar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            ' SQL fragment over alias a. It keeps orders that are approved (a null flag counts as
            ' 'N') and not in state 05, whose total ordered quantity differs from the total
            ' attended quantity (a null attended counts as 0). Example: two lines ordering 10 and
            ' 5 with 10 and 0 attended give 15 against 10, so the order is listed. Once 15 are
            ' attended, it drops out.
            Filtro = "ISNULL(a.flag_aprobado,'N')='S' AND a.codigo_estado<>'05' AND (SELECT SUM(g.cantidad) FROM compras_orden_detalle g WHERE a.idorden=g.idorden) <> (SELECT SUM(ISNULL(h.cantidad_atendida,0.0)) FROM compras_orden_detalle h WHERE a.idorden=h.idorden)"
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnNuevo.Enabled = False
            btnActualizar.Enabled = False
            btnAuditoria.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Msje_Error is cleared first so an earlier failure is not reported again. Exceptions are
    ''' stored instead of rethrown, so Actualizar_Fin can report them on the UI thread. Both dates
    ''' are passed as DateTime.MinValue along with the filter.
    ''' </summary>
    Public Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            TB = Compra_Orden_BL.Listar_Todos_Cabecera(DateTime.MinValue, DateTime.MinValue, Filtro)
        Catch exc As Exception
            Dim ex As Exception = exc
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' The toolbar is restored whether the fetch failed or not. On failure the grid keeps its
    ''' previous data source.
    ''' </summary>
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnActualizar.Enabled = True
        btnAuditoria.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl1.DataSource = TB
            GridView1.BestFitColumns()
        End If
    End Sub

    ''' <summary>
    ''' The check uses idorden, but the audit form receives idauditoria from the same row. The form
    ''' is modal, and the list is refreshed after it closes.
    ''' </summary>
    Public Sub Auditoria()
        If GridView1.GetFocusedRowCellValue("idorden") > 0 Then
            Dim frm As New Ver_Auditoria()
            frm.Id_Registro = CInt(GridView1.GetFocusedRowCellValue("idauditoria"))
            frm.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
