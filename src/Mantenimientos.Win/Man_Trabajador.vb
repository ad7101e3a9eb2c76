' Shows the person records returned by Persona_BL.Listar_Todos in a grid, loads them on a
' background worker, and opens edit and audit dialogs for them. On load, Inicio hides toolbar
' buttons the user lacks rights for, colours two grid format conditions from state rows, and then
' calls Actualizar. Actualizar disables the buttons and starts BackgroundWorker1. Its DoWork fills
' TB and Msje_Error off the UI thread, and RunWorkerCompleted then binds TB or reports the error.
' Nuevo, Editar and Auditoria each open a modal dialog and reload the list when it closes.
Imports TelviZo.BusinessLogic.Persona_BL
Imports DevExpress.XtraBars
Imports Reportes.Win
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Public Class Man_Trabajador
    ''' <summary>
    ''' TB and Msje_Error pass results from the worker thread to the UI thread. Actualizar_Inicio
    ''' writes them and Actualizar_Fin reads them once the worker completes.
    ''' </summary>
    Dim TB As New DataTable
    Dim Msje_Error As String
    ''' <summary>
    ''' While a query is running, answering Yes requests cancellation and lets the form close. No or
    ''' Cancel keeps the form open. When no query is running, the form closes without asking.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", _
                    MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub Man_Plan_Cuentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Close()
    End Sub
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The worker can finish after the form has closed, so this returns early to keep
        ' Actualizar_Fin away from disposed controls.
        If Me.IsDisposed OrElse Me.Disposing Then Return
        Actualizar_Fin()
    End Sub
    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
    Private Sub GridControl2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub
#Region "DEFINICION DE PROCEDIMIENTOS"
    Public Sub ValidaUsuario()
        Try
            ' IIf yields 0 (BarItemVisibility.Always) when access is granted and 1 (Never)
            ' otherwise. Editar later reads btnEditar's visibility as its permission check.
            btnNuevo.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Man_Trabajador, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Ingresar), 0, 1)
            btnEditar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Man_Trabajador, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Modificar), 0, 1)
            btnExportar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Man_Trabajador, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Exportar), 0, 1)
            btnAuditoria.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Man_Trabajador, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Auditoria), 0, 1)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Inicio()
        Try
            ValidaUsuario()
            ' The first matching row's id_color is used as an ARGB colour. If no row has code
            ' '01', indexing (0) throws, the alert is shown, and Actualizar below is skipped, so
            ' the grid stays empty.
            Dim TB_Restriccion() As DataRow = TelviZo.BusinessEntities.General.TB_Estados.Select("codigo_estado='01'")
            Me.GridView1.FormatConditions.Item(0).Appearance.BackColor = Color.FromArgb(TB_Restriccion(0).Item("id_color"))

            Dim TB_Restriccion1() As DataRow = TelviZo.BusinessEntities.General.TB_Estados.Select("codigo_estado='02'")
            Me.GridView1.FormatConditions.Item(1).Appearance.BackColor = Color.FromArgb(TB_Restriccion1(0).Item("id_color"))

            ' The list is loaded last, so the grid colours are already set when the data first
            ' appears.
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Actualizar()
        ' Only one query may run at a time, because RunWorkerAsync throws if the worker is already
        ' busy.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Return
        End If
        ' BarEditItem1 is shown while loading and hidden again in Actualizar_Fin.
        BarEditItem1.Visibility = 0
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnActualizar.Enabled = False
        btnAuditoria.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' This runs on the worker thread, so it touches no controls. An exception is stored as text
    ''' instead of being thrown, so Actualizar_Fin can report it on the UI thread. Clearing
    ''' Msje_Error first stops an earlier failure from being reported again.
    ''' </summary>
    Public Sub Actualizar_Inicio()
        Me.Msje_Error = ""
        Try
            Me.TB = TelviZo.BusinessLogic.Persona_BL.Listar_Todos(3, "", TelviZo.BusinessEntities.Definiciones.eTipoBusqueda.Contiene)
        Catch ex As Exception
            Me.Msje_Error = ex.Message
        End Try
    End Sub
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = 1
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnActualizar.Enabled = True
        btnAuditoria.Enabled = True
        ' On failure the grid keeps its previous DataSource.
        If Me.Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Me.Msje_Error, My.Resources.problema)
            Return
        End If
        GridControl2.DataSource = Me.TB
        GridView1.BestFitColumns()
    End Sub
    Public Sub Nuevo()
        Dim Registro As New Man_Trabajador_Edit
        ' An Id_Registro of 0 opens the dialog for a new record, while Editar passes a positive
        ' idpersona.
        Registro.Id_Registro = 0
        Registro.ShowDialog()
        Registro.Dispose()
        ' The list reloads after the dialog closes, whether or not anything was saved.
        Actualizar()
    End Sub
    Public Sub Editar()
        ' Double-clicking the grid also comes here, so this check keeps users without edit rights
        ' out of the dialog.
        If btnEditar.Visibility <> 0 Then Return
        ' With no focused row the value is Nothing, which the late-bound comparison treats as 0,
        ' so the alert branch runs.
        If GridView1.GetFocusedRowCellValue("idpersona") > 0 Then
            Dim Registro As New Man_Trabajador_Edit
            Registro.Id_Registro = GridView1.GetFocusedRowCellValue("idpersona")
            Registro.ShowDialog()
            Registro.Dispose()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    Public Sub Exportar()
        ' GetTempFileName creates an empty temp file and returns its path. Appending the suffix
        ' gives a separate name, such as "...\tmp1A.tmp_Trabajadores.xls", and Process.Start then
        ' opens it with the associated program.
        Dim Archivo As String = My.Computer.FileSystem.GetTempFileName + "_Trabajadores.xls"
        GridView1.ExportToXls(Archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(Archivo)
    End Sub
    Public Sub Auditoria()
        Try
            ' The row check uses idpersona, but the dialog receives the row's idauditoria value.
            If GridView1.GetFocusedRowCellValue("idpersona") > 0 Then
                Dim Registro As New Ver_Auditoria
                Registro.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
                Registro.ShowDialog()
                Registro.Dispose()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region
End Class
