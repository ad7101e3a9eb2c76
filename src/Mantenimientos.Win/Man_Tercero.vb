' Lists persons in a DevExpress grid and opens edit and audit dialogs for the focused row, loading
' the data through a BackgroundWorker. Load calls Inicio, which hides toolbar buttons the user
' lacks rights for, colors two grid format conditions from the status table and starts a refresh.
' Actualizar disables the buttons and starts the worker; Actualizar_Inicio fills TB and Msje_Error
' on the worker thread, and Actualizar_Fin re-enables the buttons and then binds TB or shows the
' error. Nuevo, Editar and Auditoria open modal dialogs and refresh after they close.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils
Imports Utilitarios
Public Class Man_Tercero

    ''' <summary>
    ''' Holds the last query result; it is written on the worker thread and bound to the grid only
    ''' in Actualizar_Fin, after the worker has completed.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' An empty string means the last query succeeded; it is reset at the start of each query.
    ''' </summary>
    Dim Msje_Error As String

#Region "Formulario"
    ''' <summary>
    ''' When no query is running the form closes without a prompt; otherwise Yes asks the worker to
    ''' cancel and lets the close go on, and any other answer sets e.Cancel so the form stays open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Man_Plan_Cuentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Completion can arrive after the form was closed during a query, so disposed controls are
        ' left alone.
        If Me.IsDisposed OrElse Me.Disposing Then Exit Sub
        Actualizar_Fin()
    End Sub
    Private Sub btnAuditoria_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
    Private Sub GridControl2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub


#End Region

#Region "Metodos"
    Public Sub ValidaUsuario()
        Try
            ' In DevExpress BarItemVisibility, 0 is Always and 1 is Never, so each button is shown
            ' only for its access type; the refresh button is not gated.
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Tercero, eTipoAcceso.Insertar), 0, 1)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Tercero, eTipoAcceso.Actualizar), 0, 1)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Tercero, eTipoAcceso.Exportar), 0, 1)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Tercero, eTipoAcceso.VerAuditoria), 0, 1)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Inicio()
        Try
            ValidaUsuario()

            ' If TB_Estados has no row for a code, dr(0) throws, the catch shows the alert and the
            ' first Actualizar is skipped; the grid needs at least two format conditions, and
            ' id_color is read as an ARGB integer.
            Dim dr() As DataRow = TB_Estados.Select("codigo_estado='01'")
            GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(dr(0).Item("id_color")))

            Dim dr1() As DataRow = TB_Estados.Select("codigo_estado='02'")
            GridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(dr1(0).Item("id_color")))
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' RunWorkerAsync throws while the worker is busy, hence the check; BarEditItem1 is shown as a
    ''' busy indicator until Actualizar_Fin hides it.
    ''' </summary>
    Public Sub Actualizar()
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            Me.BarEditItem1.Visibility = 0
            Me.btnNuevo.Enabled = False
            Me.btnEditar.Enabled = False
            Me.btnActualizar.Enabled = False
            Me.btnAuditoria.Enabled = False
            Me.BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    ''' <summary>
    ''' Runs on the worker thread, so it touches no controls and turns any exception into Msje_Error
    ''' instead of letting it escape.
    ''' </summary>
    Public Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            TB = Persona_BL.Listar_Todos(5, "", eTipoBusqueda.Contiene)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    Public Sub Actualizar_Fin()
        Me.BarEditItem1.Visibility = 1
        Me.btnNuevo.Enabled = True
        Me.btnEditar.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.btnAuditoria.Enabled = True

        ' On error the grid keeps its previous data source.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB
            GridView1.BestFitColumns()
        End If
    End Sub
    Public Sub Nuevo()
        Dim Fr As New Man_Tercero_Edit
        ' Id_Registro 0 is what is passed for a new record; the list is reloaded whatever the
        ' dialog's outcome.
        Fr.Id_Registro = 0
        Fr.ShowDialog()
        Actualizar()
    End Sub
    Public Sub Editar()
        ' Grid double-clicks also reach here, so this blocks editing for users without update
        ' rights and while a load is running.
        If Me.btnEditar.Visibility = 0 And Me.btnEditar.Enabled = True Then
            If GridView1.GetFocusedRowCellValue("idpersona") > 0 Then
                Dim Fr As New Man_Tercero_Edit
                Fr.Id_Registro = GridView1.GetFocusedRowCellValue("idpersona")
                Fr.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Public Sub Exportar()

        ' GetTempFileName creates an empty temp file, and adding the suffix yields a fresh path
        ' for each export, which Process.Start then opens with its associated application.
        Dim sFile As String = My.Computer.FileSystem.GetTempFileName & "_Terceros.xls"

        GridView1.ExportToXls(sFile)


        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(sFile)
    End Sub
    Public Sub Auditoria()
        Try
            ' Selection is checked through idpersona, but the row's idauditoria is what the audit
            ' viewer receives.
            If GridView1.GetFocusedRowCellValue("idpersona") > 0 Then
                Dim Fr As New Ver_Auditoria
                Fr.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
                Fr.ShowDialog()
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
