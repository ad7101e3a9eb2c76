' This form lists holidays, keyed by month and day, in a DevExpress grid, and it routes toolbar,
' button and double-click events to a small set of procedures. On load, Inicio hides the toolbar
' buttons the current user may not use, colors two grid format conditions from the shared state
' table, then fills the grid through Actualizar. Nuevo, Editar and Auditoria open modal dialogs
' and reload the grid after they close, so changes made there show on return. Eliminar reloads
' only after a successful delete, and failures are reported through the alert control instead of
' being raised.
Imports DevExpress.XtraEditors.Controls
Imports Reportes.Win
Imports TelviZo

Public Class Man_Feriado

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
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

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub


    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

#Region "  Funciones/Procedimientos "

    Sub Valida_Usuario()
        Try

            ' IIf maps a granted permission to 0 (BarItemVisibility.Always) and a denied one to 1
            ' (Never). Editar checks for Always, so hiding the edit button also turns off
            ' double-click editing.
            btnNuevo.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.MantFeriados, BusinessEntities.Definiciones.eTipoAcceso.Nuevo), 0, 1)
            btnEditar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.MantFeriados, BusinessEntities.Definiciones.eTipoAcceso.Editar), 0, 1)
            btnEliminar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.MantFeriados, BusinessEntities.Definiciones.eTipoAcceso.Eliminar), 0, 1)
            btnExportar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.MantFeriados, BusinessEntities.Definiciones.eTipoAcceso.Exportar), 0, 1)
            btnAuditoria.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.MantFeriados, BusinessEntities.Definiciones.eTipoAcceso.VerAuditoria), 0, 1)

        Catch ex As Exception
            ' If a permission check throws partway, the buttons already set keep their new
            ' visibility and the rest keep their designer state.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Sub Inicio()
        Try
            Valida_Usuario()
            ' This needs TB_Estados rows with codigo_estado '01' and '02' and at least two format
            ' conditions on GridView2. If a row is missing, Fila(0) throws, the catch below shows
            ' the alert, and Actualizar is skipped, so the grid stays empty.
            Dim Fila As DataRow() = BusinessEntities.General.TB_Estados.Select("codigo_estado='01'")
            ' id_color is passed to Color.FromArgb as a packed ARGB integer.
            GridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(Fila(0).Item("id_color"))
            Dim Fila2 As DataRow() = BusinessEntities.General.TB_Estados.Select("codigo_estado='02'")
            GridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(Fila2(0).Item("id_color"))
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()
        Try
            GridControl1.DataSource = BusinessLogic.Feriado_BL.Listar_Todos
            ' Column widths are refit after every reload so they match the newly bound rows.
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Nuevo()
        Dim Man_Edit As New Win.Man_Feriado_Edit

        ' Month and day 0 are sent for a new record, the same value the grid checks in this form
        ' treat as no selection.
        Man_Edit.Mes = 0
        Man_Edit.Dia = 0
        Man_Edit.ShowDialog()
        ' A form shown with ShowDialog is only hidden when it closes, so it is disposed explicitly
        ' before the grid is reloaded.
        Man_Edit.Dispose()

        Actualizar()
    End Sub

    Sub Editar()
        If Me.btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And Me.btnEditar.Enabled = True Then
            ' A row counts as selected only when both mes and dia are above zero, and the same
            ' test guards Eliminar and Auditoria.
            If GridView2.GetFocusedRowCellValue("mes") > 0 And GridView2.GetFocusedRowCellValue("dia") > 0 Then
                Dim Man_Edit As New Win.Man_Feriado_Edit

                Man_Edit.Mes = GridView2.GetFocusedRowCellValue("mes")
                Man_Edit.Dia = GridView2.GetFocusedRowCellValue("dia")
                Man_Edit.ShowDialog()
                Man_Edit.Dispose()

                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Sub Eliminar()
        Try
            If GridView2.GetFocusedRowCellValue("mes") > 0 And GridView2.GetFocusedRowCellValue("dia") > 0 Then
                ' The confirmation text shows the feriado column of the focused row. Answering No
                ' leaves the data and the grid untouched.
                If MessageBox.Show("Eliminar el Registro: " & GridView2.GetFocusedRowCellValue("feriado"), "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                    ' The description is read before deleting so that the success message can
                    ' still name the holiday.
                    Dim Descripcion As String = GridView2.GetFocusedRowCellValue("feriado")
                    ' Elimina takes the composite key month and day, and only a True result
                    ' triggers the reload.
                    If BusinessLogic.Feriado_BL.Elimina(GridView2.GetFocusedRowCellValue("mes"), GridView2.GetFocusedRowCellValue("dia")) = True Then
                        AlertControl1.Show(Me, "Eliminado", "Se elimino el Feriado: " & Descripcion, "ok", My.Resources.ok)
                        Actualizar()
                    Else
                        AlertControl1.Show(Me, "Error", "No se elimino el Feriado", "error", My.Resources.problema)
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
        ' GetTempFileName returns a path in the temp folder, and the suffix is appended to it. For
        ' example, a path ending in tmp1A2B.tmp becomes tmp1A2B.tmp_Feriados.xls.
        Dim Escritorio As String = My.Computer.FileSystem.GetTempFileName() & "_Feriados.xls"
        GridView2.ExportToXls(Escritorio)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Process.Start opens the exported file with whatever application the system associates
        ' with .xls.
        System.Diagnostics.Process.Start(Escritorio)
    End Sub

    Sub Auditoria()
        If GridView2.GetFocusedRowCellValue("mes") > 0 And GridView2.GetFocusedRowCellValue("dia") > 0 Then
            Dim Ver_Auditoria As New Win.Ver_Auditoria
            ' The audit viewer is keyed by the row's idauditoria column, while the selection test
            ' above still uses mes and dia.
            Ver_Auditoria.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            Ver_Auditoria.ShowDialog()
            Ver_Auditoria.Dispose()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

#End Region
End Class
