' A DevExpress form that lists group records in a grid, with actions to create, edit, delete,
' export and refresh them, and an audit-history popup. On load, Inicio applies the user's access
' rights, colors two grid format conditions from state rows, and fills the grid. The event
' handlers only forward to the procedures. Nuevo and Editar open Man_Erp_Grupo_Edit modally, and
' Eliminar calls Erp_Grupo_BL. Each of them calls Actualizar afterwards, so the grid is reloaded
' from the business layer after a change instead of being patched row by row.
Imports System.ComponentModel
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessLogic.General

Partial Public Class Man_Erp_Grupo
    Inherits DevExpress.XtraEditors.XtraForm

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
    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub
    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    Private Sub popAuditoria_QueryPopUp(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles popAuditoria.QueryPopUp
        ' Negative row handles mean no data row is focused, so the audit grid is not reloaded and
        ' keeps whatever it showed last.
        If GridView2.FocusedRowHandle >= 0 Then
            Auditoria(CInt(GridView2.GetFocusedRowCellValue("idauditoria")))
        End If
    End Sub

#Region "Procedimientos"
    Sub Valida_Usuario()
        Try
            ' IIf turns a granted right into 0 and a denied one into 1, which cast to
            ' BarItemVisibility as Always and Never. Editar relies on the Always value to detect
            ' edit permission.
            btnNuevo.Visibility = CInt(IIf(UsuarioBL.EsAccesible(ePrograma.SEGURIDAD_USUARIO, eTipoAcceso.Insertar), 0, 1))
            btnEditar.Visibility = CInt(IIf(UsuarioBL.EsAccesible(ePrograma.SEGURIDAD_USUARIO, eTipoAcceso.Modificar), 0, 1))
            btnEliminar.Visibility = CInt(IIf(UsuarioBL.EsAccesible(ePrograma.SEGURIDAD_USUARIO, eTipoAcceso.Eliminar), 0, 1))
            btnExportar.Visibility = CInt(IIf(UsuarioBL.EsAccesible(ePrograma.SEGURIDAD_USUARIO, eTipoAcceso.Exportar), 0, 1))
            ' The audit column is shown only when the Auditoria access type is granted.
            colAuditoria.Visible = CType(IIf(UsuarioBL.EsAccesible(ePrograma.SEGURIDAD_USUARIO, eTipoAcceso.Auditoria), True, False), Boolean)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Salir()
        Me.Close()
    End Sub
    Sub Inicio()
        Try
            ' Rights are applied before the grid is loaded, so restricted buttons are already
            ' hidden when data appears.
            Valida_Usuario()
            Dim c() As DataRow
            Dim lColor As Color
            ' The first matching state row supplies id_color, which is used as an ARGB integer.
            ' State '01' colors format condition 0 and state '02' colors condition 1. If no row
            ' matches, c(0) throws, the Catch shows the alert, and Actualizar is skipped, leaving
            ' the grid empty.
            c = TB_Estados.Select("codigo_estado='01'")
            GridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(c(0)("id_color"))
            c = TB_Estados.Select("codigo_estado='02'")
            GridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(c(0)("id_color"))
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Actualizar()
        Try
            GridControl1.DataSource = Erp_Grupo_BL.Listar_Todos_Cabecera("")
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Nuevo()
        ' Id_Registro is 0 here, while Editar passes the focused idgrupo. ShowDialog blocks, so
        ' the refresh runs only after the edit form closes. The explicit Dispose is needed because
        ' a modal form is not disposed when it closes.
        Dim fMant As New Man_Erp_Grupo_Edit With {.Id_Registro = 0}
        fMant.ShowDialog()
        fMant.Dispose()
        Actualizar()
    End Sub
    Sub Editar()
        ' Because this checks the edit button's visibility, a grid double-click is subject to the
        ' same Modificar right as the toolbar button.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            ' Only a positive idgrupo opens the editor; any other value shows the "no record
            ' selected" alert.
            If GridView2.GetFocusedRowCellValue("idgrupo") > 0 Then
                Dim fMant As New Man_Erp_Grupo_Edit With {.Id_Registro = CInt(GridView2.GetFocusedRowCellValue("idgrupo"))}
                fMant.ShowDialog()
                fMant.Dispose()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Sub Eliminar()
        Try
            If GridView2.GetFocusedRowCellValue("idgrupo") > 0 Then
                If MessageBox.Show("Eliminar el Registro: " & GridView2.GetFocusedRowCellValue("grupo"), "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    Dim msg, sDescripcion As String
                    ' The name is captured before deletion so the confirmation can still show it
                    ' after Actualizar reloads the grid.
                    sDescripcion = CStr(GridView2.GetFocusedRowCellValue("grupo"))
                    ' Elimina's Boolean result decides between the success alert with a refresh
                    ' and the failure alert, which leaves the grid unchanged.
                    If Erp_Grupo_BL.Elimina(CInt(GridView2.GetFocusedRowCellValue("idgrupo"))) Then
                        msg = "Se elimino el Grupo: " & sDescripcion
                        AlertControl1.Show(Me, "Eliminado", msg, "ok", My.Resources.ok)
                        Actualizar()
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
        ' GetTempFileName creates an empty temp file. Appending "_Grupos.xls" gives a new path
        ' beside it, and that path is where the export is written.
        Dim file = My.Computer.FileSystem.GetTempFileName() + "_Grupos.xls"
        GridView2.ExportToXls(file)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' The workbook is opened with whatever program Windows associates with .xls files.
        Process.Start(file)
    End Sub
    Sub Auditoria(ID As Integer)
        Try
            ' The grid is cleared first, so an ID of 0 or a failed query leaves it empty rather
            ' than showing the previous record's history.
            GridAuditoria.DataSource = Nothing
            If ID > 0 Then
                GridAuditoria.DataSource = Auditoria_BL.Listar_Todos_Movimientos(ID)
                GridViewAuditoria.BestFitColumns()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

End Class
