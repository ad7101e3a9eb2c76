' Lists persons in a DevExpress grid and offers create, edit, delete, audit and Excel export
' actions on them, with button visibility chosen from the user's access rights. Each reload runs
' on BackgroundWorker1. Actualizar disables the action buttons and starts the worker. DoWork runs
' Actualizar_Inicio, which fills TB and Msje_Error. RunWorkerCompleted then calls Actualizar_Fin,
' which re-enables the buttons and either binds TB or shows the error. Idmodulo must be set before
' the form loads, because Inicio applies permissions from it and Exportar also branches on it.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.Configuration

Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.Export
Imports DevExpress.XtraPrinting

Public Class Man_Proveedor
    ''' <summary>
    ''' Module selector: 22 applies PROVEEDOR permissions, 28 applies VENDEDOR permissions, and 30
    ''' sends exports to the configured folder; any other value leaves the buttons as designed.
    ''' </summary>
    Private _idmodulo As Integer
    Public Property Idmodulo As Integer
        Get
            Return _idmodulo
        End Get
        Set(value As Integer)
            _idmodulo = value
        End Set
    End Property
    ''' <summary>
    ''' Written by Actualizar_Inicio during the background run and bound to the grid by
    ''' Actualizar_Fin; each reload replaces it whole.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Empty means the last load succeeded; it is reset at the start of every run and checked in
    ''' Actualizar_Fin.
    ''' </summary>
    Dim Msje_Error As String
    ''' <summary>
    ''' Set only when filter text is present, so with an empty filter the previous run's search type
    ''' is sent again.
    ''' </summary>
    Dim TipoBusqueda As eTipoBusqueda
    Dim filtro As String
    ''' <summary>
    ''' While a load is running, Yes requests cancellation and lets the form close, and No or Cancel
    ''' keep it open. CancelAsync only sets a flag, so the query still runs to its end.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub Man_Plan_Cuentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
    ''' <summary>
    ''' The cancellation flag is checked only after Actualizar_Inicio returns, so a cancel marks the
    ''' result as cancelled but does not stop the query midway.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
        If BackgroundWorker1.CancellationPending Then
            e.Cancel = True
        End If
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Skips Actualizar_Fin when the run was cancelled or the form was already closed, so a
        ' late completion does not bind data to disposed controls.
        If e.Cancelled OrElse Me.IsDisposed Then
            Exit Sub
        End If
        Actualizar_Fin()
    End Sub
    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub
    ''' <summary>
    ''' IIf yields 0 when access is granted and 1 otherwise; these values become the DevExpress bar
    ''' item visibility (Always or Never). Editar later reads Visibility = 0 as having edit
    ''' permission.
    ''' </summary>
    Sub ValidaUsuario()
        Try
            Select Case Idmodulo
                Case 22
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PROVEEDOR, eTipoAcceso.Nuevo), 0, 1)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PROVEEDOR, eTipoAcceso.Editar), 0, 1)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PROVEEDOR, eTipoAcceso.Exportar), 0, 1)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PROVEEDOR, eTipoAcceso.Auditoria), 0, 1)
                    btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PROVEEDOR, eTipoAcceso.Borrar), 0, 1)
                Case 28
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.VENDEDOR, eTipoAcceso.Nuevo), 0, 1)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.VENDEDOR, eTipoAcceso.Editar), 0, 1)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.VENDEDOR, eTipoAcceso.Exportar), 0, 1)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.VENDEDOR, eTipoAcceso.Auditoria), 0, 1)
                    btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.VENDEDOR, eTipoAcceso.Borrar), 0, 1)
            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Inicio()
        Try
            ValidaUsuario()
            ' TB_Estados must hold rows with codigo_estado '01' and '02'; each row's id_color is
            ' used as an ARGB integer for the grid's first and second format conditions. If either
            ' row is missing, fila(0) throws and the alert below is shown.
            Dim fila() As DataRow = DirectCast(TB_Estados, DataTable).Select("codigo_estado='01'")
            DirectCast(GridView1.FormatConditions(0), DevExpress.XtraEditors.StyleFormatConditionBase).Appearance.BackColor = Color.FromArgb(CInt(fila(0)("id_color")))
            Dim fila2() As DataRow = DirectCast(TB_Estados, DataTable).Select("codigo_estado='02'")
            DirectCast(GridView1.FormatConditions(1), DevExpress.XtraEditors.StyleFormatConditionBase).Appearance.BackColor = Color.FromArgb(CInt(fila2(0)("id_color")))


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Actualizar()
        ' Only one load may run at a time; a second request is refused instead of queued.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        Else
            ' The buttons disabled here are re-enabled only in Actualizar_Fin, which is skipped
            ' for cancelled runs.
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnNuevo.Enabled = False
            btnEditar.Enabled = False
            btnActualizar.Enabled = False
            btnAuditoria.Enabled = False

            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            ' Radio index 0 searches by code, 1 by description, 2 by document number and 3 by all
            ' fields; any other index keeps the previous search type.
            If txtFiltro.EditValue = Nothing Then
                filtro = ""
            Else
                filtro = txtFiltro.EditValue
                If rgFiltro.SelectedIndex() = 0 Then
                    TipoBusqueda = eTipoBusqueda.Codigo
                ElseIf rgFiltro.SelectedIndex() = 1 Then
                    TipoBusqueda = eTipoBusqueda.Descripcion
                ElseIf rgFiltro.SelectedIndex() = 2 Then
                    TipoBusqueda = eTipoBusqueda.Numero_Documento
                ElseIf rgFiltro.SelectedIndex() = 3 Then
                    TipoBusqueda = eTipoBusqueda.Todos
                End If
            End If

            ' Any exception is kept in Msje_Error rather than thrown, so the completed handler can
            ' report it on the form.
            TB = Persona_BL.Listar_Todos(2, filtro, TipoBusqueda)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnActualizar.Enabled = True
        btnAuditoria.Enabled = True
        ' On error the grid keeps the data from the previous successful load.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB
            GridView1.BestFitColumns()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Id_Registro 0 opens the edit dialog for a new record. The dialog sets its Tag to "1" to
    ''' signal a save, and only then is the list reloaded.
    ''' </summary>
    Sub Nuevo()
        Dim f As Man_Proveedor_Edit = New Man_Proveedor_Edit
        f.Id_Registro = 0
        f.ShowDialog()
        If f.Tag = "1" Then
            Actualizar()
        End If
    End Sub
    ''' <summary>
    ''' Runs only when edit permission made the button visible, so a grid double-click cannot get
    ''' around the permission. A focused idpersona of 0 or less counts as no selection.
    ''' </summary>
    Sub Editar()
        If btnEditar.Visibility = 0 Then
            If GridView1.GetFocusedRowCellValue("idpersona") > 0 Then
                Dim f As Man_Proveedor_Edit = New Man_Proveedor_Edit
                f.Id_Registro = GridView1.GetFocusedRowCellValue("idpersona")
                f.ShowDialog()
                If f.Tag = "1" Then
                    Actualizar()
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    ''' <summary>
    ''' WYSIWYG export writes the grid as currently shown, with its filters, sorting and formatting.
    ''' </summary>
    Sub Exportar()
        'Configurar Formato exportacion
        Dim xlOptions As New XlsxExportOptionsEx()
        xlOptions.ExportType = DevExpress.Export.ExportType.WYSIWYG
        Dim Nom_Archivo As String 'Asignar Nombre de Archivo       
        ' The ruta_xlsx setting is joined to the file name with no separator, so it must end with
        ' one. The 14-digit timestamp keeps repeated exports from overwriting each other.
        If Idmodulo = 30 And Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("ruta_xlsx")) Then
            Nom_Archivo = "Proveedores_" + DateTime.Now.ToString("yyyyMMddHHmmss") + ".xlsx"
            GridView1.ExportToXlsx(ConfigurationManager.AppSettings("ruta_xlsx") + Nom_Archivo, xlOptions)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", Nom_Archivo), "OK", My.Resources.ok)
        Else
            ' The temp file name gets "_Proveedores.xlsx" appended, and the result is opened with
            ' the program registered for .xlsx.
            Nom_Archivo = My.Computer.FileSystem.GetTempFileName + "_Proveedores.xlsx"
            GridView1.ExportToXlsx(Nom_Archivo, xlOptions)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(Nom_Archivo)
        End If
    End Sub
    ''' <summary>
    ''' The selection check uses idpersona, but the value passed to the dialog is idauditoria. The
    ''' list is reloaded after the dialog closes, whatever the user did in it.
    ''' </summary>
    Sub Auditoria()
        Try
            If GridView1.GetFocusedRowCellValue("idpersona") > 0 Then
                Dim f As New Ver_Auditoria
                f.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
                f.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        ' The delete action is gated by the edit button's visibility and enabled state, not by
        ' btnEliminar, so it is refused while a reload is running.
        If btnEditar.Visibility = 0 And btnEditar.Enabled = True Then
            'Eliminando el Elemento
            If GridView1.GetFocusedRowCellValue("idpersona") > 0 Then
                Dim f As New Mensaje_Confirmacion
                f.Text = "Mantenimiento de proveedores"
                f.Mensaje = "¿Esta seguro de eliminar al proveedor?"
                f.ShowDialog()
                If f.Respuesta = True Then
                    Dim strDetalle As String
                    ' An empty result means the person appears in no inventory document. Otherwise
                    ' the returned text names the document, and the deletion is refused.
                    strDetalle = Persona_BL.buscarPersonaEnDocumentosInventarios(GridView1.GetFocusedRowCellValue("idpersona"))
                    If strDetalle = "" Then
                        Persona_BL.anular(GridView1.GetFocusedRowCellValue("idpersona"))
                        ' The name is read from the focused row before Actualizar starts the
                        ' reload that replaces the grid data.
                        AlertControl1.Show(Me, "Éxito", "Se anulo al proveedor " & GridView1.GetFocusedRowCellValue("persona"), "", My.Resources.accept)
                        Actualizar()
                    Else
                        AlertControl1.Show(Me, "Proceso denegado", "Se encontro al proveedor en el documento " + strDetalle, "", My.Resources.problema)
                    End If
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloads using whatever filter text and search type are currently set.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

End Class
