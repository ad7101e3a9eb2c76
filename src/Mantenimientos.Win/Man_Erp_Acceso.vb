' Lists access records by group and lets the user create, edit, delete, export and audit them,
' with each action limited by the current user's permissions for the Erp_Acceso program. On load,
' Valida_Usuario sets which toolbar items and the audit column are visible, then fills the grid
' through Actualizar. Toolbar clicks and grid double-clicks call the public procedures. Nuevo,
' Editar and a successful Eliminar reload the grid through Actualizar afterwards, so the list
' matches the business layer. Valida_Usuario, Actualizar, Eliminar and Auditoria catch exceptions
' and show them through AlertControl1. Nuevo, Editar and Exportar let them propagate.
Imports TelviZo
Imports Utilitarios.ModUtilitarios
Public Class Man_Erp_Acceso

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Valida_Usuario()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Call Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Call Salir()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Call Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Call Editar()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Call Editar()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Call Eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Call Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Call Actualizar()
    End Sub

    Private Sub popAuditoria_QueryPopUp(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles popAuditoria.QueryPopUp
        ' A negative row handle means no data row is focused, so no audit history is requested.
        If GridView2.FocusedRowHandle >= 0 Then
            Call Auditoria(GridView2.GetFocusedRowCellValue("idauditoria"))
        End If
    End Sub

#Region "******** Mis Procedimientos ********"

    Public Sub Valida_Usuario()
        Try
            ' Each item is shown only when EsAccesible returns True for its access type. Imprimir
            ' controls export, and CtrlCaptura controls the audit column.
            btnNuevo.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.Erp_Acceso, BusinessEntities.Definiciones.eTipoAcceso.Insertar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnEditar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.Erp_Acceso, BusinessEntities.Definiciones.eTipoAcceso.Actualizar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnEliminar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.Erp_Acceso, BusinessEntities.Definiciones.eTipoAcceso.Eliminar) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnExportar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.Erp_Acceso, BusinessEntities.Definiciones.eTipoAcceso.Imprimir) = True, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            colAuditoria.Visible = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.Erp_Acceso, BusinessEntities.Definiciones.eTipoAcceso.CtrlCaptura) = True, True, False)
            ' The grid loads only after the permissions are applied. If any check throws,
            ' Actualizar is skipped and the grid stays empty.
            Call Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Actualizar()
        Try
            GridControl1.DataSource = BusinessLogic.Erp_Acceso_BL.Listar_Todos_Cabecera()
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Nuevo()
        Dim frm As New Man_Erp_Acceso_Edit
        ' A new record gets an Id_Registro of 0, while Editar passes the focused row's positive
        ' idacceso.
        frm.Id_Registro = 0
        frm.ShowDialog()
        frm.Dispose()
        ' The grid is reloaded whatever the dialog's result, because ShowDialog's return value is
        ' not checked.
        Call Actualizar()
    End Sub

    Public Sub Editar()
        ' A Visibility of 0 is BarItemVisibility.Always. This check stops a grid double-click from
        ' editing when the user lacks update permission and the button is hidden.
        If btnEditar.Visibility = 0 Then
            ' An idacceso of 0 or less is treated as no selection and shows the alert instead of
            ' opening the form.
            If GridView2.GetFocusedRowCellValue("idacceso") > 0 Then
                Dim frm As New Man_Erp_Acceso_Edit
                frm.Id_Registro = GridView2.GetFocusedRowCellValue("idacceso")
                frm.ShowDialog()
                frm.Dispose()
                Call Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Public Sub Eliminar()
        Try
            If GridView2.GetFocusedRowCellValue("idacceso") > 0 Then
                If MessageBox.Show("Eliminar el los Accesos del Grupo: " & GridView2.GetFocusedRowCellValue("grupo"), "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    ' The group name is read before Elimina runs, so the success message can name
                    ' the group that was removed.
                    Dim grupo As String = GridView2.GetFocusedRowCellValue("grupo")
                    ' Elimina reports success as True. On False the grid is not reloaded and the
                    ' row stays listed.
                    If BusinessLogic.Erp_Acceso_BL.Elimina(GridView2.GetFocusedRowCellValue("idacceso")) = True Then
                        AlertControl1.Show(Me, "Eliminado", "Se eliminaron los Accesos del Grupo: " & grupo, "ok", My.Resources.ok)
                        Call Actualizar()
                    Else
                        AlertControl1.Show(Me, "Error", "No se eliminaron los Accesos del Grupo", "error", My.Resources.problema)
                    End If
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Exportar()
        ' GetTempFileName creates an empty file with a unique name. It is deleted and the name
        ' gets "_Accesos.xls" appended, which gives a fresh path in the temp folder. Export or
        ' launch errors are not caught here.
        Dim temporal As String = My.Computer.FileSystem.GetTempFileName()
        My.Computer.FileSystem.DeleteFile(temporal)
        Dim archivo As String = temporal + "_Accesos.xls"
        GridView2.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' The exported file opens in whatever program is associated with .xls.
        System.Diagnostics.Process.Start(archivo)
    End Sub

    Public Sub Auditoria(ByVal ID As Integer)
        Try
            ' Clearing first means an ID of 0 or a failed load leaves the audit grid empty instead
            ' of showing the previous row's history.
            GridAuditoria.DataSource = Nothing
            If ID > 0 Then
                GridAuditoria.DataSource = BusinessLogic.Auditoria_BL.Listar_Todos_Movimientos(ID)
                GridViewAuditoria.BestFitColumns()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

End Class
