' Shows a ranking of customers for a date range and, in module 30, for one branch, with a
' per-customer detail grid and an audit popup. Loading runs Inicio, which sets permissions and
' default filters and then calls Actualizar. Actualizar copies the filters into fields and starts
' BackgroundWorker1, which fills TB; when the worker completes, TB is bound to GridControl1.
' Clicking that grid takes the focused customer and follows the same pattern through
' BackgroundWorker2 into TB_Det and GridControl2. The DoWork methods touch only fields, and
' control updates happen in the completion handlers, so the filter fields and Msje_Error are the
' state shared across threads.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports TelviZo.BusinessLogic
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports System.IO
Public Class RankingClientes
    ''' <summary>
    ''' Filter values are copied from the editors before each worker starts, so DoWork reads fields
    ''' instead of controls.
    ''' </summary>
    Private fechaIni As Date
    Private fechaFin As Date
    ''' <summary>
    ''' Shared by both workers: DoWork clears it and sets it on failure, and the completion handler
    ''' shows it instead of binding data.
    ''' </summary>
    Private Msje_Error As String
    ''' <summary>
    ''' Set only when Idmodulo is 30; otherwise it keeps its default of 0 for both queries.
    ''' </summary>
    Private IdSucursal As Integer

    Private TB As New DataTable
    Private TB_Det As New DataTable
    ''' <summary>
    ''' idpersona of the ranking row the detail query was started for.
    ''' </summary>
    Private Codigo_Auxiliar As Integer
    Dim _idmodulo As Integer
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property
    ''' <summary>
    ''' Only one question is asked: if BackgroundWorker1 is busy, BackgroundWorker2 is not checked.
    ''' Answering Yes requests cancellation and lets the form close; No or Cancel sets e.Cancel and
    ''' keeps it open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        ElseIf BackgroundWorker2.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta Detallada?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = DialogResult.Yes Then
                BackgroundWorker2.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' Any click on the ranking grid reloads the detail for whichever row is focused. The grid is
    ''' disabled while a worker runs, which keeps RunWorkerAsync from being called on a busy worker,
    ''' since that call throws.
    ''' </summary>
    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
        Actualizar_Detallado()
    End Sub

    Private Sub btnBuscar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Incio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub
    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Actualizar_Detallado_Inicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        Actualizar_Detallado_Fin()
    End Sub
    ''' <summary>
    ''' Negative row handles mean there is no real focused data row, so the audit grid is left as it
    ''' was.
    ''' </summary>
    Private Sub popAuditoria_QueryPopUp(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles popAuditoria.QueryPopUp
        If GridView1.FocusedRowHandle >= 0 Then
            Auditoria(GridView1.GetFocusedRowCellValue("idauditoria"))
        End If
    End Sub

#Region " Funciones y Procedimientos From 1 "
    Public Sub Valida_Usuario()
        Try
            ' For the ValesDescuentos module, the export button and the audit column keep their
            ' designer settings. Every other module gates them on read and audit access to
            ' MnuFacturas.
            Select Case Me.Idmodulo
                Case TelviZo.BusinessEntities.General.ePrograma.ValesDescuentos
                Case Else
                    btnExportar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.MnuFacturas, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Leer), BarItemVisibility.Always, BarItemVisibility.Never)
                    colAuditoria.Visible = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.MnuFacturas, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Auditoria), True, False)
            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Exports whichever grid has focus: GridView2 is the ranking and GridView1 is the detail. If
    ''' neither has focus, nothing is written.
    ''' </summary>
    Public Sub Exportar()
        If GridView2.IsFocusedView Then
            Dim file As String
            ' The ruta_xls setting is joined to the file name without a separator, so it must end
            ' with one. The yyyyMMddHHmmss stamp gives each export within the same second the same
            ' name.
            If Me.Idmodulo = 30 And Not String.IsNullOrEmpty(System.Configuration.ConfigurationManager.AppSettings("ruta_xls")) Then
                file = "Ranking_x_Cliente_" & DateTime.Now.ToString("yyyyMMddHHmmss") + ".xls"
                GridView2.ExportToXls(System.Configuration.ConfigurationManager.AppSettings("ruta_xls") & file)
                AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel " & file & " ha sido creado.", "OK", My.Resources.ok)
            Else
                ' GetTempFileName creates an empty temp file. The suffix makes a different path
                ' beside it, and that new file is opened with the application associated with
                ' .xls.
                file = My.Computer.FileSystem.GetTempFileName & "_Ranking_x_Cliente.xls"
                GridView2.ExportToXls(file)
                AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
                System.Diagnostics.Process.Start(file)
            End If
        ElseIf GridView1.IsFocusedView Then
            Dim file As String
            If Me.Idmodulo = 30 And Not String.IsNullOrEmpty(System.Configuration.ConfigurationManager.AppSettings("ruta_xls")) Then
                file = "Ranking_x_Cliente_Detallado_" & DateTime.Now.ToString("yyyyMMddHHmmss") + ".xls"
                GridView1.ExportToXls(System.Configuration.ConfigurationManager.AppSettings("ruta_xls") & file)
                AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel " & file & " ha sido creado.", "OK", My.Resources.ok)
            Else
                file = My.Computer.FileSystem.GetTempFileName & "_Ranking_x_Cliente_Detallado.xls"
                GridView1.ExportToXls(file)
                AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
                System.Diagnostics.Process.Start(file)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Actualizar is called after the Try block, so the first query runs even if permission or
    ''' branch setup fails. A missing idsucursal setting converts to 0, and a non-numeric one throws
    ''' into the alert.
    ''' </summary>
    Public Sub Inicio()

        Try
            Valida_Usuario()
            If Me.Idmodulo = 30 Then
                cbSucursal.Properties.DataSource = TelviZo.BusinessLogic.Sucursal_BL.Lista_CB(False)
                cbSucursal.EditValue = Convert.ToInt32(System.Configuration.ConfigurationManager.AppSettings("idsucursal"))
            Else
                cbSucursal.Visible = False
                lblSucursal.Visible = False
            End If

            ' Both dates start at the current moment, so the first query covers only today.
            deFechaInicio.EditValue = Now()
            deFechaFin.EditValue = Now()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
        Actualizar()

    End Sub
    ''' <summary>
    ''' Clearing both grids before the run keeps the old detail from showing beside a new ranking.
    ''' </summary>
    Public Sub Actualizar()
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        If Me.Idmodulo = 30 Then
            IdSucursal = cbSucursal.EditValue
        End If
        BarEditItem1.Visibility = BarItemVisibility.Always
        GridControl1.DataSource = Nothing
        GridControl2.DataSource = Nothing
        ' The buttons and the ranking grid stay disabled until Actualizar_Fin, which blocks a
        ' second concurrent query.
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        GridControl1.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. Any exception becomes Msje_Error, so RunWorkerCompleted sees a
    ''' normal finish.
    ''' </summary>
    Public Sub Actualizar_Incio()
        Msje_Error = ""
        Try
            TB = Venta_BL.Listar_Ranking_Clientes(fechaIni, fechaFin, IdSucursal)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread after DoWork. It re-enables the controls first, so a failed query
    ''' leaves the form usable.
    ''' </summary>
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = BarItemVisibility.Never
        GridControl1.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        End If
    End Sub
    Public Sub Actualizar_Detallado()
        ' The idpersona value of the focused ranking row becomes the key for the detail query. It
        ' uses the date and branch fields from the last Actualizar, not the current editor values.
        Codigo_Auxiliar = GridView2.GetFocusedRowCellValue("idpersona")

        BarEditItem1.Visibility = BarItemVisibility.Always
        GridControl1.Enabled = False
        GridControl2.DataSource = Nothing
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        ' Unlike Actualizar, this keeps the ranking grid's data and clears only the detail grid.
        BackgroundWorker2.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Same error pattern as Actualizar_Incio. It fills TB_Det for the customer in Codigo_Auxiliar.
    ''' </summary>
    Public Sub Actualizar_Detallado_Inicio()
        Msje_Error = ""
        Try
            TB_Det = Venta_BL.Listar_Ranking_Clientes_Detallado(Codigo_Auxiliar, fechaIni, fechaFin, IdSucursal)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors Actualizar_Fin for the detail grid: GridControl2 shows TB_Det, and its view is
    ''' GridView1.
    ''' </summary>
    Public Sub Actualizar_Detallado_Fin()
        BarEditItem1.Visibility = BarItemVisibility.Never
        GridControl1.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB_Det
            GridView1.BestFitColumns()
        End If
    End Sub
    ''' <summary>
    ''' Called each time the audit popup opens, with the idauditoria of the focused detail row.
    ''' </summary>
    Public Sub Auditoria(ByVal ID As Integer)
        Try
            GridAuditoria.DataSource = Nothing
            ' An ID of 0 or less leaves the audit grid empty, because the grid was cleared just
            ' above.
            If ID > 0 Then
                GridAuditoria.DataSource = TelviZo.BusinessLogic.Auditoria_BL.Listar_Todos_Movimientos(ID)
                GridViewAuditoria.BestFitColumns()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
#End Region

End Class
