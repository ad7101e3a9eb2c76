' Shows a three-level tree of categories, lines and sub-lines, loaded from
' FamiliaCategoria_BL.ListarTodosNuevo on a background worker and bound to TreeList1 once the
' worker completes. On load the form first hides toolbar buttons the user has no rights to, then
' starts a refresh. Every create, edit, delete or audit dialog ends by calling Actualizar again,
' so the tree reflects the change. The selected row's "nivel" column (1, 2 or 3) chooses which
' dialog opens and which dependency checks run before a deletion. TB and Msje_Error are filled on
' the worker thread and read on the UI thread only after the worker completes.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraTreeList.Nodes
Imports System.Security.Permissions
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient

Public Class FamiliaCuentas
    ''' <summary>
    ''' Empty after a successful load; otherwise holds the exception text captured on the worker
    ''' thread, for Actualizar_Fin to show.
    ''' </summary>
    Private Msje_Error As String
    ''' <summary>
    ''' Last loaded table. Its row count is the test Nuevo, Editar, Auditoria and Eliminar use
    ''' before they read the tree selection. It starts as an empty table, so those checks work
    ''' before the first load finishes.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' When not empty, Expandir focuses the node whose "familia_codigo" equals this value after
    ''' expanding the tree.
    ''' </summary>
    Private _Id_Registro As String
    Public Property Id_Registro() As String
        Get
            Return _Id_Registro
        End Get
        Set(ByVal value As String)
            _Id_Registro = value
        End Set
    End Property

    ''' <summary>
    ''' While a load runs, only a Yes answer requests cancellation and lets the form close. No or
    ''' Cancel sets e.Cancel, so the form stays open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                Me.BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rights are applied before the first load because Editar also checks btnEditar's visibility.
    ''' That check is what keeps a double-click from bypassing a hidden button.
    ''' </summary>
    Private Sub Man_Plan_Cuentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Valida_Usuario()
        Actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub


    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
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

    Private Sub TreeList1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeList1.DoubleClick
        Editar()
    End Sub

    Private Sub btnExpandir_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExpandir.CheckedChanged
        Expandir()
        TreeList1.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Runs off the UI thread. Cancellation is checked only after the whole query returns, so a
    ''' cancelled run still loads its data, but the completion handler throws the result away.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
        If Me.BackgroundWorker1.CancellationPending Then e.Cancel = True
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Skips rebinding when the run was cancelled or the form is closing or disposed. In that
        ' state its controls can no longer be touched.
        If e.Cancelled OrElse Me.IsDisposed OrElse Me.Disposing Then Exit Sub
        Actualizar_Fin()
    End Sub


    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Eliminar()
    End Sub

    ''' <summary>
    ''' Each button is shown only if UsuarioBL grants the matching access type for this program
    ''' entry. If the rights lookup throws, the buttons keep their designer visibility and an alert
    ''' reports the message.
    ''' </summary>
    Public Sub Valida_Usuario()
        Try
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Maestro_de_productos_Familia_de_producto, eTipoAcceso.Modificacion), BarItemVisibility.Always, BarItemVisibility.Never)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Maestro_de_productos_Familia_de_producto, eTipoAcceso.Export), BarItemVisibility.Always, BarItemVisibility.Never)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Maestro_de_productos_Familia_de_producto, eTipoAcceso.Acceso_Informacion_Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Allows one load at a time. RunWorkerAsync throws when the worker is busy, so a second
    ''' request is refused with an alert. The buttons stay disabled and BarEditItem1 stays shown
    ''' until Actualizar_Fin runs.
    ''' </summary>
    Sub Actualizar()
        If Me.BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnEditar.Enabled = False
            btnActualizar.Enabled = False
            btnExpandir.Enabled = False
            btnAuditoria.Enabled = False
            Me.BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Touches no controls because it runs on the worker thread. It only replaces TB or records the
    ''' error. On failure TB keeps the previous table.
    ''' </summary>
    Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            TB = FamiliaCategoria_BL.ListarTodosNuevo(False)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Restores the buttons whether the load failed or not. On error the tree keeps its previous
    ''' data source and only the alert appears.
    ''' </summary>
    Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnEditar.Enabled = True
        btnActualizar.Enabled = True
        btnExpandir.Enabled = True
        btnAuditoria.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            ' Binds first, then applies the expand toggle, because expanding or focusing a node
            ' needs the new nodes to exist.
            TreeList1.DataSource = TB
            Expandir()
            TreeList1.BestFitColumns()
        End If
    End Sub

    ''' <summary>
    ''' Appends a suffix to a fresh temp file path and exports the tree to it. The result is then
    ''' opened with whatever program the system associates with .xls files.
    ''' </summary>
    Sub Exportar()
        Dim MyArchivo As String = My.Computer.FileSystem.GetTempFileName & "_Familia_Productos.xls"
        TreeList1.ExportToXls(MyArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(MyArchivo)
    End Sub



    ''' <summary>
    ''' With an empty table only a category can be created. Otherwise a chooser dialog returns Tag
    ''' "1" on confirm and Id_Registro "C", "L" or "S". A line requires a level-1 row to be selected
    ''' and a sub-line a level-2 row; their ids and names are passed as the new record's parent. For
    ''' example, choosing "S" while a level-1 row is selected matches no branch, so nothing opens
    ''' and no refresh happens.
    ''' </summary>
    Sub Nuevo()
        If TB.Rows.Count > 0 Then
            Dim F_Categoria_Linea_SubLinea As New Man_Familia_Categoria_Linea_SubLinea
            F_Categoria_Linea_SubLinea.ShowDialog()
            If F_Categoria_Linea_SubLinea.Tag = "1" Then
                If F_Categoria_Linea_SubLinea.Id_Registro = "C" Then
                    Dim F As New Man_Familia_Categoria_Edit
                    F.Id_Registro = ""
                    F.ShowDialog()
                    Actualizar()
                ElseIf F_Categoria_Linea_SubLinea.Id_Registro = "L" And TreeList1.Selection(0).Item("nivel") = 1 Then
                    Dim F As New Man_Familia_Linea_Edit
                    F.Codigo_Categoria = TreeList1.Selection(0).Item("idcategoria")
                    F.Categoria = TreeList1.Selection(0).Item("categoria")
                    F.Id_Registro = ""
                    F.ShowDialog()
                    Actualizar()
                ElseIf F_Categoria_Linea_SubLinea.Id_Registro = "S" And TreeList1.Selection(0).Item("nivel") = 2 Then
                    Dim F As New Man_Familia_SubLinea_Edit
                    F.Codigo_Categoria = TreeList1.Selection(0).Item("idcategoria")
                    F.Codigo_Linea = TreeList1.Selection(0).Item("idlinea")
                    F.Categoria = TreeList1.Selection(0).Item("categoria")
                    F.Linea = TreeList1.Selection(0).Item("linea")
                    F.Id_Registro = ""
                    F.ShowDialog()
                    Actualizar()
                End If
            End If
        Else
            Dim F As New Man_Familia_Categoria_Edit
            F.Id_Registro = ""
            F.ShowDialog()
            Actualizar()
        End If
    End Sub

    ''' <summary>
    ''' Acts only when btnEditar is visible and enabled, so double-clicks follow the user's rights
    ''' and are ignored during a load. The row's level picks the dialog and how much of the parent
    ''' chain it receives. Level 1 passes only the category id. Level 3 passes category and line ids
    ''' and names, plus the sub-line id as the record to edit.
    ''' </summary>
    Sub Editar()
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled Then
            If TB.Rows.Count > 0 Then
                If TreeList1.Selection(0).Item("nivel") = 1 Then
                    Dim F As New FamiliaCategoriaCuentasEdit
                    F.Id_Registro = TreeList1.Selection(0).Item("idcategoria")
                    F.ShowDialog()
                    Actualizar()
                ElseIf TreeList1.Selection(0).Item("nivel") = 2 Then
                    Dim F As New FamiliaLineaCuentaEdit
                    F.Codigo_Categoria = TreeList1.Selection(0).Item("idcategoria")
                    F.Categoria = TreeList1.Selection(0).Item("categoria")
                    F.Id_Registro = TreeList1.Selection(0).Item("idlinea")
                    F.ShowDialog()
                    Actualizar()
                ElseIf TreeList1.Selection(0).Item("nivel") = 3 Then
                    Dim F As New FamiliaSubLineaCuentaEdit
                    F.Codigo_Categoria = TreeList1.Selection(0).Item("idcategoria")
                    F.Codigo_Linea = TreeList1.Selection(0).Item("idlinea")
                    F.Categoria = TreeList1.Selection(0).Item("categoria")
                    F.Linea = TreeList1.Selection(0).Item("linea")
                    F.Id_Registro = TreeList1.Selection(0).Item("idsublinea")
                    F.ShowDialog()
                    Actualizar()
                Else
                    ' Reached when "nivel" is outside 1 to 3, which is treated the same as having
                    ' no selection.
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Driven by the toggle's checked state, so calling it again after a reload reapplies the same
    ''' expansion. The caption is switched so the button names the opposite action.
    ''' </summary>
    Sub Expandir()
        If btnExpandir.Checked Then
            btnExpandir.Caption = "Contreaer"
            TreeList1.ExpandAll()
            ' FindNodeByFieldValue searches the bound "familia_codigo" column. It runs after
            ' ExpandAll so the matching node is visible when focused.
            If _Id_Registro <> "" Then TreeList1.SetFocusedNode(TreeList1.FindNodeByFieldValue("familia_codigo", _Id_Registro))
        Else
            btnExpandir.Caption = "Expandir"
            TreeList1.CollapseAll()
        End If
        TreeList1.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Opens the audit viewer with the selected row's "idauditoria" converted to Integer. A row
    ''' whose "familia_codigo" is empty is treated as no selection.
    ''' </summary>
    Sub Auditoria()
        If TB.Rows.Count > 0 Then
            If TreeList1.Selection(0).Item("familia_codigo") <> "" Then
                Dim F As New Ver_Auditoria
                F.Id_Registro = CInt(TreeList1.Selection(0).Item("idauditoria"))
                F.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Runs checks in a fixed order: child records first, then products using the node, and only
    ''' then the confirmation prompt. Any count above zero stops before the prompt. For example, a
    ''' line with two sub-lines fails at the first check, and its products are never counted. Any
    ''' exception from the business layer is caught and shown as a support alert.
    ''' </summary>
    Sub Eliminar()
        Try
            Dim Eliminado As String
            If TB.Rows.Count > 0 Then
                If TreeList1.Selection(0).Item("nivel") = 1 Then
                    ' Product counts take zeros for the levels below the one being deleted. A
                    ' category passes only its own id, while a sub-line passes all three ids.
                    If FamiliaLinea_BL.Contar_Registro(TreeList1.Selection(0).Item("idcategoria"), 0) > 0 Then
                        AlertControl1.Show(Me, "Error", "La Categoria tiene Lineas asociadas", "error", My.Resources.problema)
                    ElseIf Producto_BL.Contar_Registro("", TreeList1.Selection(0).Item("idcategoria"), 0, 0, 0) > 0 Then
                        AlertControl1.Show(Me, "Error", "La Categoria esta asociada a un producto", "error", My.Resources.problema)
                    ElseIf MessageBox.Show("Eliminar el Registro: " & TreeList1.Selection(0).Item("categoria"), "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                        ' The name is saved before deletion so the success message can still show
                        ' it after the refresh.
                        Eliminado = TreeList1.Selection(0).Item("categoria")
                        If FamiliaCategoria_BL.Elimina(TreeList1.Selection(0).Item("idcategoria")) Then
                            AlertControl1.Show(Me, "Eliminado", "Se elimino la Categoria: " & Eliminado, "ok", My.Resources.ok)
                            Actualizar()
                        Else
                            AlertControl1.Show(Me, "Error", "No se elimino la Categoria", "error", My.Resources.problema)
                        End If
                    End If

                ElseIf TreeList1.Selection(0).Item("nivel") = 2 Then
                    ' For a line, sub-lines are counted by category and line id together, because
                    ' line ids are only read within their category here.
                    If FamiliaSubLinea_BL.Contar_Registro(TreeList1.Selection(0).Item("idcategoria"), TreeList1.Selection(0).Item("idlinea"), 0) > 0 Then
                        AlertControl1.Show(Me, "Error", "La Linea tiene Sub-Lineas asociadas", "error", My.Resources.problema)
                    ElseIf Producto_BL.Contar_Registro("", TreeList1.Selection(0).Item("idcategoria"), TreeList1.Selection(0).Item("idlinea"), 0, 0) > 0 Then
                        AlertControl1.Show(Me, "Error", "La Linea esta asociada a un producto", "error", My.Resources.problema)
                    ElseIf MessageBox.Show("Eliminar el Registro: " & TreeList1.Selection(0).Item("linea"), "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                        Eliminado = TreeList1.Selection(0).Item("linea")
                        If FamiliaLinea_BL.Elimina(TreeList1.Selection(0).Item("idcategoria"), TreeList1.Selection(0).Item("idlinea")) Then
                            AlertControl1.Show(Me, "Eliminado", "Se elimino la Linea: " & Eliminado, "ok", My.Resources.ok)
                            Actualizar()
                        Else
                            AlertControl1.Show(Me, "Error", "No se elimino la Linea", "error", My.Resources.problema)
                        End If
                    End If

                ElseIf TreeList1.Selection(0).Item("nivel") = 3 Then
                    ' Sub-lines have no children, so only product usage is checked before the
                    ' prompt.
                    If Producto_BL.Contar_Registro("", TreeList1.Selection(0).Item("idcategoria"), TreeList1.Selection(0).Item("idlinea"), TreeList1.Selection(0).Item("idsublinea"), 0) > 0 Then
                        AlertControl1.Show(Me, "Error", "La Sub-Linea esta asociada a un producto", "error", My.Resources.problema)
                    ElseIf MessageBox.Show("Eliminar el Registro: " & TreeList1.Selection(0).Item("sublinea"), "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                        Eliminado = TreeList1.Selection(0).Item("sublinea")
                        If FamiliaSubLinea_BL.Elimina(TreeList1.Selection(0).Item("idcategoria"), TreeList1.Selection(0).Item("idlinea"), TreeList1.Selection(0).Item("idsublinea")) Then
                            AlertControl1.Show(Me, "Eliminado", "Se elimino la Sub-Linea: " & Eliminado, "ok", My.Resources.ok)
                            Actualizar()
                        Else
                            AlertControl1.Show(Me, "Error", "No se elimino la Sub-Linea", "error", My.Resources.problema)
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub


End Class
