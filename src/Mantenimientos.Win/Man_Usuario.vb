' A DevExpress form that lists records in a grid and offers new, edit, delete, Excel export and a
' per-row audit popup. Loading runs Inicio, which first hides toolbar items by permission, then
' colors rows by state, then fills the grid. Edit and delete read the focused row's "idgrupo" and
' "grupo" cells. After the edit dialog closes or a delete succeeds, Actualizar reloads the grid.
' Exceptions surface through AlertControl1 rather than propagating.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class Man_Usuario
    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub
    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub popAuditoria_QueryPopUp(sender As Object, e As ComponentModel.CancelEventArgs) Handles popAuditoria.QueryPopUp
        ' A negative handle means no data row is focused, so no audit lookup is attempted.
        If GridView2.FocusedRowHandle < 0 Then Exit Sub
        If GridView2.FocusedRowHandle >= 0 Then Auditoria(CType(GridView2.GetFocusedRowCellValue("idauditoria"), Integer))
    End Sub

    Sub Valida_Usuario()
        Try
            ' Each toolbar item is shown only when EsAccesible grants the matching access type for
            ' this program. Editar also checks the edit button's visibility, so hiding it blocks
            ' double-click editing too.
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Usuario, Definiciones.eTipoAcceso.Insertar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Usuario, Definiciones.eTipoAcceso.Editar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnEliminar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Usuario, Definiciones.eTipoAcceso.Eliminar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Usuario, Definiciones.eTipoAcceso.Reportes), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            ' The audit column is tied to the Intranet access type rather than a dedicated audit
            ' permission.
            colAuditoria.Visible = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Usuario, Definiciones.eTipoAcceso.Intranet), True, False)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try
            Call Valida_Usuario()
            ' The view must already hold at least two format conditions. Condition 0 takes the
            ' color of state '01' and condition 1 the color of state '02'. If either state row is
            ' absent, indexing dr1(0) or dr2(0) throws. The catch then shows an alert and
            ' Actualizar is skipped, leaving the grid empty.
            Dim dr1 As DataRow() = General.TB_Estados.Select("codigo_estado='01'")
            GridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(dr1(0)("id_color"))
            Dim dr2 As DataRow() = General.TB_Estados.Select("codigo_estado='02'")
            GridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(dr2(0)("id_color"))
            Call Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()
        Try
            ' The full list is reloaded each time. Best-fit runs after binding so column widths
            ' match the new data.
            GridControl1.DataSource = Usuario_BL.Listar_Todos()
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Nuevo()
        Dim frm As New Man_Erp_Grupo_Edit
        ' An Id_Registro of 0 tells the edit form to create a new record.
        frm.Id_Registro = 0
        frm.ShowDialog()
        ' ShowDialog blocks until the form closes. The grid is then refreshed whatever the dialog
        ' result was.
        Actualizar()
    End Sub

    Sub Editar()
        ' Editar runs only when the user holds edit permission. Because the grid double-click
        ' calls it too, this check covers that path as well.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If GridView2.GetFocusedRowCellValue("idgrupo") > 0 Then
                Dim frm As New Man_Erp_Grupo_Edit
                frm.Id_Registro = GridView2.GetFocusedRowCellValue("idgrupo")
                frm.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Sub Eliminar()
        Try
            If GridView2.GetFocusedRowCellValue("idgrupo") > 0 Then
                If MessageBox.Show("Eliminar el Registro: " & GridView2.GetFocusedRowCellValue("grupo"), "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                    ' The name is captured before deleting so the success message can still show
                    ' it after the grid reloads.
                    Dim de As String = GridView2.GetFocusedRowCellValue("grupo")
                    ' Elimina returns a success flag. Only a true result refreshes the grid, while
                    ' false leaves the list unchanged and shows an error.
                    If Erp_Grupo_BL.Elimina(GridView2.GetFocusedRowCellValue("idgrupo")) Then
                        AlertControl1.Show(Me, "Eliminado", "Se elimino el Grupo: " & de, "ok", My.Resources.ok)
                        Call Actualizar()
                    Else
                        AlertControl1.Show(Me, "Error", "No se elimino el Grupo", "error", My.Resources.problema)
                    End If
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Exportar()
        ' GetTempFileName yields a new temporary path. Appending the suffix gives the export a
        ' distinct .xls name beside it in the temp directory.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName & "_Grupos.xls"
        GridView2.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' The exported file is opened with whatever application the system associates with .xls.
        Process.Start(archivo)
    End Sub

    Sub Auditoria(ByVal ID As Integer)
        Try
            ' The audit grid is cleared first, so an ID of 0 or a failed load never leaves the
            ' previous row's movements on screen.
            GridAuditoria.DataSource = Nothing
            If ID > 0 Then
                GridAuditoria.DataSource = Auditoria_BL.Listar_Todos_Movimientos(ID)
                GridViewAuditoria.BestFitColumns()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
