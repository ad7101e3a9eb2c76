' Lists clients in a grid loaded on a background worker, and opens new, edit, audit and
' complementary-data dialogs for the focused row. On load, Inicio sets button visibility from the
' user's permissions, colors the grid's two format conditions from the state table, then calls
' Actualizar. Actualizar disables the buttons and starts BackgroundWorker1, whose DoWork runs
' Actualizar_Inicio to fetch the table into TB or store the failure text in Msje_Error.
' RunWorkerCompleted then runs Actualizar_Fin on the UI thread, which re-enables the buttons and
' either binds TB or shows the error. Closing the new, edit and audit dialogs starts another
' reload.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class Man_Cliente
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' While a load is running, closing asks first: Yes requests cancellation and lets the form
    ''' close, while No or Cancel keeps it open. With no load running the form closes without
    ''' asking.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Man_Plan_Cuentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub
    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub

    Public Sub ValidaUsuario()
        Try
            ' Each bar button is shown only if the user may perform that action on this program.
            ' If any check throws, the remaining assignments are skipped and the alert shows the
            ' message.
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Cliente, Definiciones.eTipoAcceso.Nuevo), BarItemVisibility.Always, BarItemVisibility.Never)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Cliente, Definiciones.eTipoAcceso.Editar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Cliente, Definiciones.eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Cliente, Definiciones.eTipoAcceso.Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Inicio()
        Dim Fila_Activo() As DataRow
        Dim Fila_Inactivo() As DataRow
        Try
            ValidaUsuario()
            ' The id_color of state '01' goes to the first format condition and that of state '02'
            ' to the second, read as ARGB integers. If a state has no row, indexing (0) throws,
            ' and the catch also skips Actualizar, so the grid stays empty.
            Fila_Activo = General.TB_Estados.Select("codigo_estado='01'")
            GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(Fila_Activo(0)("id_color")))
            Fila_Inactivo = General.TB_Estados.Select("codigo_estado='02'")
            GridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(Fila_Inactivo(0)("id_color")))
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Actualizar()
        ' RunWorkerAsync throws if the worker is already busy, so a second request is refused with
        ' an alert instead.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            ' The progress item appears and the buttons that open dialogs or reload are disabled
            ' until Actualizar_Fin; btnExportar stays enabled.
            BarEditItem1.Visibility = BarItemVisibility.Always
            btnNuevo.Enabled = False
            btnEditar.Enabled = False
            btnActualizar.Enabled = False
            btnAuditoria.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so it touches no controls and hands its result over only through
    ''' TB and Msje_Error. Clearing Msje_Error first keeps an earlier failure from being reported
    ''' again after a good load.
    ''' </summary>
    Public Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            TB = Persona_BL.Listar_Todos(1, "", Definiciones.eTipoBusqueda.Ninguno)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' An empty Msje_Error means the load succeeded; otherwise the grid keeps its previous data
    ''' source.
    ''' </summary>
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnActualizar.Enabled = True
        btnAuditoria.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            Me.GridControl2.DataSource = TB
            GridView1.BestFitColumns()
        End If
    End Sub

    ''' <summary>
    ''' Id_Registro 0 is passed for a new record; Editar never sends 0, since it requires an id
    ''' above zero. The grid reloads however the dialog was closed.
    ''' </summary>
    Public Sub Nuevo()
        Dim Formulario As New Man_Cliente_Edit
        Formulario.Id_Registro = 0
        Formulario.ShowDialog()
        Actualizar()
    End Sub

    Public Sub Editar()
        ' Double-clicking the grid also lands here, so the button's visibility and enabled state
        ' gate it: a user without edit permission, or a click during a load, does nothing.
        If btnEditar.Visibility = BarItemVisibility.Always And btnEditar.Enabled Then
            ' A focused row whose idpersona is zero or less gets the "no record selected" alert
            ' instead of a dialog.
            If GridView1.GetFocusedRowCellValue("idpersona") > 0 Then
                Dim Formulario As New Man_Cliente_Edit
                Formulario.Id_Registro = CInt(GridView1.GetFocusedRowCellValue("idpersona"))
                Formulario.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Public Sub Exportar()
        ' GetTempFileName creates an empty .tmp file and returns its path. The suffix makes a
        ' separate name, such as "tmpA1B2.tmp_Clientes.xls", and the .tmp file is then deleted.
        Dim Temporal As String = My.Computer.FileSystem.GetTempFileName()
        Dim Archivo As String = Temporal & "_Clientes.xls"
        My.Computer.FileSystem.DeleteFile(Temporal)
        ' The visible grid contents are written to the file, which Process.Start then opens with
        ' whatever application the system associates with .xls.
        GridView1.ExportToXls(Archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(Archivo)
    End Sub

    Public Sub Auditoria()
        Try
            ' The row is tested through idpersona, but the dialog receives the row's idauditoria
            ' value; the grid reloads after it closes.
            If GridView1.GetFocusedRowCellValue("idpersona") > 0 Then
                Dim Formulario As New Ver_Auditoria
                Formulario.Id_Registro = CInt(GridView1.GetFocusedRowCellValue("idauditoria"))
                Formulario.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Passes both the person id and the audit id to the dialog and, unlike Nuevo and Editar, does
    ''' not reload the grid afterwards.
    ''' </summary>
    Public Sub datosComplementarios()
        Try
            If GridView1.GetFocusedRowCellValue("idpersona") > 0 Then
                Dim Formulario As New ClientesDatosComplementarios
                Formulario.Idpersona = CInt(GridView1.GetFocusedRowCellValue("idpersona"))
                Formulario.IdAuditoria = CInt(GridView1.GetFocusedRowCellValue("idauditoria"))
                Formulario.ShowDialog()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached to an event with AddHandler.
    ''' </summary>
    Private Sub btnDatosComplementarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        datosComplementarios()
    End Sub
End Class
