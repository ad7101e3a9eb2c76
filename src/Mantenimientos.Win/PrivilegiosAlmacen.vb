' Lists the access privileges of one warehouse chosen in a combo box and lets permitted users edit
' them or export them to Excel. Loading fills the combo and selects its first row, and that change
' starts a query. The query runs on a background worker, which stores its result table and any
' error message in fields. Its completion handler then binds the grid on the UI thread. The same
' table goes to the edit dialog, and the list reloads when the dialog reports a change.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios.Varios
Imports Reportes.Win
Imports Reportes.Win.Reporte_CS_Documentos
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports Utilitarios.Biblioteca
Imports System.Configuration

Public Class PrivilegiosAlmacen
    ''' <summary>
    ''' Empty means the last query worked; the worker thread fills it so the error can be shown from
    ''' the UI thread.
    ''' </summary>
    Private Msje_Error As String
    Private idalmacen As Integer
    ''' <summary>
    ''' Result of the last query, shared by the worker, the grid binding and the edit dialog.
    ''' </summary>
    Private TB As DataTable
    Public Property Idmodulo As Integer
    Private Sub PrivilegiosAlmacen_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' If a query is running, the user chooses between cancelling it and closing, or keeping
        ' the form open.
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub PrivilegiosAlmacen_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        CargarDatos_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' After a cancel from closing, the form may be gone, so nothing is bound.
        If Me.IsDisposed OrElse Me.Disposing OrElse BackgroundWorker1.CancellationPending Then
            Exit Sub
        End If
        CargarDatos_Fin()
    End Sub

    Public Sub ValidaUsuario()
        Try
            ' The edit button shows only when the usuario_id setting equals "Q" exactly.
            If ConfigurationManager.AppSettings("usuario_id") = "Q" Then
                btnEditar.Visibility = BarItemVisibility.Always
            Else
                btnEditar.Visibility = BarItemVisibility.Never
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub
    Public Sub Exportar()
        ' Export only runs while the grid is visible.
        If gcPrivilegios.Visible Then
            ' A random name in the temp folder, no file created before the export. The suffix
            ' ends the name in .xls, so the file opens by its extension.
            Dim path As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) + "_PrivilegiosAlmscenes.xls"
            gvPrivilegios.ExportToXls(path)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            ' Opens the file with whatever program the system links to .xls.
            Process.Start(path)
        End If
    End Sub
    Sub Inicio()
        ValidaUsuario()
        Try
            Dim tb As New DataTable
            tb = Almacen_BL.Lista_CB_Externo(False, "", 0)
            If tb.Rows.Count > 0 Then
                cbAlmacen.Properties.DataSource = tb
                ' Setting EditValue fires EditValueChanged, which starts the first load.
                cbAlmacen.EditValue = tb.Rows(0)("idalmacen")
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub CargarDatos()
        ' No selection queries with id 0.
        If cbAlmacen.EditValue = Nothing Then
            Me.idalmacen = 0
        Else
            Me.idalmacen = CInt(cbAlmacen.EditValue)
        End If

        ' Shows the progress item until CargarDatos_Fin hides it.
        BarEditItem1.Visibility = BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread, so it touches only fields and never controls.
    ''' </summary>
    Public Sub CargarDatos_Inicio()
        Msje_Error = ""
        Try
            TB = Almacen_Privilegio_BL.Listar_Todos(Me.idalmacen)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    Public Sub CargarDatos_Fin()
        BarEditItem1.Visibility = BarItemVisibility.Never
        If Msje_Error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            ' Combo changes made during the query were skipped by the busy check, so this puts the
            ' combo back to the warehouse the grid shows.
            cbAlmacen.EditValue = Me.idalmacen
            gcPrivilegios.DataSource = TB
            gvPrivilegios.BestFitColumns()
        End If
    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        ' An empty or zero selection is refused before the dialog opens.
        If Val(cbAlmacen.EditValue) > 0 Then
            Dim frm As New PrivilegiosAlmacenEdit
            frm.IdAlmacen = CInt(cbAlmacen.EditValue)
            frm.almacenesPrivilegiosTable = TB
            frm.ShowDialog()
            ' The dialog sets Tag to 1 to ask for a reload.
            If frm.Tag = 1 Then
                CargarDatos()
            End If
        Else
            AlertControl1.Show(Me, "Proceso denegado", "Debe seleccionar un almacén primero", "", My.Resources.problema)
        End If
    End Sub

    Private Sub cbAlmacen_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbAlmacen.EditValueChanged
        ' Only one query runs at a time; a change made now is dropped, not queued.
        If BackgroundWorker1.IsBusy Then
            Exit Sub
        End If

        CargarDatos()
    End Sub

End Class
