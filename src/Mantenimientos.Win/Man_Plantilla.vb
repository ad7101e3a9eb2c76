' Lists template records of one type and opens them for editing, export or audit. On load it hides
' toolbar buttons the current user lacks rights to, fills the type combo, colors the grid's two
' format conditions from state colors, then loads the grid. Toolbar items, the grid double-click
' and the search button all call a few shared routines. New and edit open a non-modal edit form as
' an MDI sibling, passing this form as Padre and the template type. Errors are shown in the alert
' control instead of being raised.
Imports TelviZo.BusinessLogic.General_BL
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Public Class Man_Plantilla

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Public Sub Valida_Usuario()
        Try
            ' Each button gets 0 when access is granted and 1 otherwise, which for a DevExpress
            ' bar item means Always and Never. Creating records requires Administrador access
            ' rather than a separate create right.
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PLANTILLA, eTipoAcceso.Administrador) = True, 0, 1)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PLANTILLA, eTipoAcceso.Editar) = True, 0, 1)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PLANTILLA, eTipoAcceso.Exportar) = True, 0, 1)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PLANTILLA, eTipoAcceso.Auditoria) = True, 0, 1)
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
            cbPlantilla.Properties.DataSource = Lista_CB_Plantillas()
            ' Selecting the first item sets EditValue before Actualizar reads it below.
            cbPlantilla.ItemIndex = 0
            ' Format condition 0 takes the color of state '01' and condition 1 that of '02'. If
            ' the grid lacks either condition, or TB_Estados lacks either code, the indexing
            ' throws and the catch shows an alert, so Actualizar is skipped.
            Dim DR_Nuevo() As DataRow = General.TB_Estados.Select("codigo_estado='01'")
            GridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(DR_Nuevo(0)("id_color"))
            Dim DR_Editado() As DataRow = General.TB_Estados.Select("codigo_estado='02'")
            GridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(DR_Editado(0)("id_color"))
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()
        Try
            Dim Dt As New DataTable
            ' Rows are filtered by the combo's current value. Changing the combo alone does not
            ' reload the grid; the search button or refresh item does.
            Dt = Plantilla_BL.Listar_Todos(cbPlantilla.EditValue)
            GridControl1.DataSource = Dt
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Nuevo()
        Dim Fr As New Man_Plantilla_Edit
        ' An id of 0 marks a new record. No Tag is set, so several new-record windows may be open
        ' at once.
        Fr.Id_Registro = 0
        Fr.Padre = Me
        Fr.Plantilla = cbPlantilla.EditValue
        Fr.MdiParent = Me.MdiParent
        Fr.Show()
    End Sub

    Sub Editar()
        ' Valida_Usuario hides this button for users without Editar rights, so this check also
        ' blocks double-click editing for them.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' A row id that is not above zero falls to the error alert instead of opening a form.
            If GridView2.GetFocusedRowCellValue("idplantilla") > 0 Then
                ' Open windows are matched by tag. For example, id 15 gives "PLANTILLA-15", and
                ' the existing window is focused instead of opening a duplicate.
                For Each ChildForm As Form In Me.MdiParent.MdiChildren
                    If ChildForm.Tag = "PLANTILLA-" & GridView2.GetFocusedRowCellValue("idplantilla") Then
                        ChildForm.Focus()
                        Exit Sub
                    End If
                Next
                Dim Fr As New Man_Plantilla_Edit
                Fr.Id_Registro = GridView2.GetFocusedRowCellValue("idplantilla")
                Fr.Padre = Me
                ' Editing takes the type from the row's idtipo, not from the combo as Nuevo does.
                Fr.Plantilla = CType(GridView2.GetFocusedRowCellValue("idtipo"), Integer)
                Fr.Tag = "PLANTILLA-" & GridView2.GetFocusedRowCellValue("idplantilla")
                Fr.MdiParent = Me.MdiParent
                Fr.Show()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Sub Exportar()
        ' A new GUID prefix gives every export a distinct name in the temp folder, so repeated
        ' exports never overwrite each other. Process.Start then opens the file with its
        ' associated application.
        Dim strFile As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString() & "_Plantillas.xls")
        GridView2.ExportToXls(strFile)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(strFile)
    End Sub

    Sub Auditoria()
        ' The selection check uses idplantilla, but the viewer receives idauditoria. The list
        ' reloads once the modal dialog closes.
        If GridView2.GetFocusedRowCellValue("idplantilla") > 0 Then
            Dim fr As New Ver_Auditoria
            fr.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            fr.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
