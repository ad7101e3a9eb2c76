' Shows a dashboard for one selected plan: the plan list fills a combo on load, and a refresh
' pulls four result tables for the chosen plan on a background worker, then binds them to a pivot
' grid, two grids and a chart. Actualizar checks the selection and the worker, then copies the
' plan id into a field. The worker's DoWork fills the four table fields and an error message, and
' RunWorkerCompleted reads them back on the UI thread. Exportar writes each view to its own
' temporary Excel file and opens it.
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Popup
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Images
Imports System.Drawing
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.Export
Imports DevExpress.XtraCharts
Imports DevExpress.Utils.Paint
Public Class DashboardBA
    Public Property Idmodulo() As Integer

    Private BL As New Planeamiento_BL
    ''' <summary>
    ''' The four tables are replaced on the worker thread and bound to controls only in
    ''' Actualizar_Fin, so they must not be bound while a refresh runs.
    ''' </summary>
    Private TBNroPadresFase As New DataTable
    Private TBSeguimiento As New DataTable
    Private TBPresupuesto As New DataTable
    Private TBResumen As New DataTable

    ''' <summary>
    ''' An empty string means the last refresh succeeded; it is written by the worker and read on
    ''' completion.
    ''' </summary>
    Private Msje_Error As String
    ''' <summary>
    ''' Holds the plan id copied on the UI thread, so the worker never reads the combo control
    ''' itself.
    ''' </summary>
    Private IdPlanConsulta As Object

#Region "Metodos Generales"
    Sub Valida_Usuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try
            Valida_Usuario()

            ' An empty filter string is passed, so the combo gets the unfiltered plan list.
            cboPlanBA.Properties.DataSource = BL.TraerPlanBAcbo("")

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()
        Try
            ' With VB's = Nothing comparison on an Object, an empty selection stops here, and so
            ' does a zero or empty-string value.
            If cboPlanBA.EditValue = Nothing Then
                AlertControl1.Show(Me, "Error", "Seleccione un Plan BA", "error", My.Resources.problema)
                Exit Sub
            End If
            ' RunWorkerAsync throws if the worker is still running, so a second refresh is refused
            ' here instead.
            If bwActualizar.IsBusy Then
                AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
                Exit Sub
            End If

            ' The progress item stays visible until Actualizar_Fin hides it, on success or
            ' failure.
            beprogres.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

            IdPlanConsulta = cboPlanBA.EditValue
            bwActualizar.RunWorkerAsync()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Actualizar_Inicio()
        ' Cleared first so an error from an earlier refresh is not reported again.
        Msje_Error = ""
        Try
            ' Each query gets the same filter fragment; plan 12 gives " a.idplan = 12". They run
            ' in order, and the first exception skips the rest and keeps its message.
            TBNroPadresFase = BL.TraerNroPadresFase(" a.idplan = " & IdPlanConsulta)
            TBSeguimiento = BL.TraerSeguimientoBA(" a.idplan = " & IdPlanConsulta)
            TBPresupuesto = BL.TraerpresupuestoBA(" a.idplan = " & IdPlanConsulta)
            TBResumen = BL.TraerResumenBA(" a.idplan = " & IdPlanConsulta)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' Runs through RunWorkerCompleted on the UI thread, so touching controls is allowed here.
    ''' </summary>
    Sub Actualizar_Fin()
        beprogres.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' On error nothing is rebound, and the views keep showing the previous data.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If

        pgcNroPadresFase.DataSource = TBNroPadresFase
        ' Widths are fitted after binding, so columns size to the new data.
        pgcNroPadresFase.BestFit()
        gcSeguimiento.DataSource = TBSeguimiento
        gvSeguimiento.BestFitColumns()
        gcPresupuesto.DataSource = TBPresupuesto
        gvPresupuesto.BestFitColumns()
        ccResumen.DataSource = TBResumen
        ccResumen.Refresh()

    End Sub

    ''' <summary>
    ''' Opens the edit form modally with record id 0 and the per-phase table. It refreshes
    ''' afterwards, which only alerts if no plan is selected.
    ''' </summary>
    Sub Nuevo()
        Dim frm As New Man_Area_Comercial_Edit
        frm.Id_Registro = 0
        frm.TBArea = TBNroPadresFase
        frm.ShowDialog()
        Actualizar()
    End Sub
    Sub Editar()
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
        End If
    End Sub
    Sub Exportar()
        Dim file As String
        ' GetTempFileName creates an empty .tmp file and returns its path. Appending a suffix
        ' gives a new, distinct name such as "...tmp4A2.tmp_nro_pares_por_faseBA.xls".
        file = My.Computer.FileSystem.GetTempFileName & "_nro_pares_por_faseBA.xls"
        pgcNroPadresFase.ExportToXls(file)
        ' Opens the file with whatever program is associated with .xls, so four windows open in
        ' turn.
        Process.Start(file)
        file = My.Computer.FileSystem.GetTempFileName & "_seguimientoBA.xls"
        gvSeguimiento.ExportToXls(file)
        Process.Start(file)
        file = My.Computer.FileSystem.GetTempFileName & "_presupuestoBA.xls"
        gvPresupuesto.ExportToXls(file)
        Process.Start(file)
        file = My.Computer.FileSystem.GetTempFileName & "_resumenBA.xls"
        ccResumen.ExportToXls(file)
        Process.Start(file)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
    End Sub
    Sub Auditoria()
    End Sub
    Sub Imprimir()
    End Sub
#End Region

#Region "Metodos de la Forma"
    Private Sub MantenimientoArea_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub
    Private Sub GridControl1_DoubleClick(sender As System.Object, e As System.EventArgs)
        Editar()
    End Sub
    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
    Private Sub btImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimir.ItemClick
        Imprimir()
    End Sub
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub
#End Region

    ''' <summary>
    ''' Actualizar_Inicio catches its own exceptions, so failures reach Actualizar_Fin through
    ''' Msje_Error rather than through e.Error.
    ''' </summary>
    Private Sub bwActualizar_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwActualizar.DoWork
        Actualizar_Inicio()
    End Sub

    Private Sub bwActualizar_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwActualizar.RunWorkerCompleted
        Actualizar_Fin()
    End Sub
End Class
