' Lists local replenishment records in a DevExpress grid, colors rows by two status codes and
' opens the MaestroRepo dialog to add or edit a record. Toolbar and grid events each hand off to
' one routine. On load, Inicio reads two colors from the shared General.TB_Estados table, applies
' them to the grid's format conditions and then calls Actualizar. Nuevo and Editar both call
' Actualizar after their dialog closes, so the grid is reloaded after every dialog.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic.ReposicionesLocal_BL
Public Class ReposicionesTipo
    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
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

    Sub Valida_Usuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        Close()
    End Sub

    Sub Inicio()
        Try
            Valida_Usuario()
            ' Select returns an array, and index 0 expects at least one status row with this code.
            ' If there is none, the exception is caught below, and Actualizar is skipped, so the
            ' grid stays empty.
            Dim drFila1() As DataRow = General.TB_Estados.Select("codigo_estado='01'")
            ' Format condition 0 takes the status '01' color and condition 1 takes the status '02'
            ' color. The designer must define both conditions in that order, and id_color is read
            ' as an ARGB integer.
            Me.GridView2.FormatConditions(0).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(drFila1(0).Item("id_color")))
            Dim drFila2() As DataRow = General.TB_Estados.Select("codigo_estado='02'")
            Me.GridView2.FormatConditions(1).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(drFila2(0).Item("id_color")))
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()
        Try
            ' The data source is replaced on every refresh, and BestFitColumns then resizes the
            ' columns to fit the new rows.
            GridControl1.DataSource = Listar_Todos("")
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Nuevo()
        ' The dialog is disposed when it closes, and the grid is reloaded afterwards.
        Using Form As New MaestroRepo
            Form.ShowDialog()
        End Using
        Actualizar()

    End Sub

    Sub Editar()
        ' Editar is also reached by double-clicking the grid, so this check keeps a hidden or
        ' disabled edit button from being bypassed.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            If GridView2.GetFocusedRowCellValue("idlocal") <> 0 Then
                Using edform As New MaestroRepo
                    ' The key is set before ShowDialog so the dialog holds it while it is open.
                    ' Nuevo opens the same form without setting it.
                    edform.idlocal = CInt(Me.GridView2.GetFocusedRowCellValue("idlocal"))
                    edform.ShowDialog()
                End Using
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If

        End If
    End Sub

    Sub Exportar()

        ' The suffix is added to a unique temporary name, so each export writes to a separate
        ' file.
        Dim Filename As String = My.Computer.FileSystem.GetTempFileName() + "_Reposiciones_Local.xls"
        GridView2.ExportToXls(Filename)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program is associated with .xls files.
        System.Diagnostics.Process.Start(Filename)

    End Sub

    Sub Auditoria()
    End Sub

End Class
