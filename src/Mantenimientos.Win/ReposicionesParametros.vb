' A maintenance screen lists reposition parameters in a DevExpress grid and lets the user add,
' edit, refresh and export them. On load it colours two grid format conditions from the shared
' status table, then fills the grid from the business layer. Toolbar buttons, the exit button and
' a grid double-click all route into the routines in the Funciones region. New and edit open the
' same modal edit form, told apart by a flag and a parameter id, and the grid is reloaded once
' that form closes.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class ReposicionesParametros
    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Call Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Call Salir()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Call Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Call Editar()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Call Editar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Call Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Call Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Call Auditoria()
    End Sub

#Region "Funciones"

    Sub Valida_Usuario()
        Try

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

            'ACTIVOS-BAJAS
            Dim data_estados() As DataRow
            Dim data_estados2() As DataRow
            'ACTIVOS COLOR (FOND)
            data_estados = General.TB_Estados.Select("codigo_estado='01'")
            ' Format condition 0 takes the active colour and condition 1 the colour for bajas, so
            ' both conditions must exist in that order on the grid; id_color is read as a packed
            ' ARGB integer.
            GridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(data_estados(0).Item("id_color"))
            'BAJAS COLOR (FOND)
            data_estados2 = General.TB_Estados.Select("codigo_estado='02'")
            GridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(data_estados2(0).Item("id_color"))
            Call Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()
        Try
            ' Each refresh replaces the whole data source, and columns are best-fitted only after
            ' the new rows are bound, so widths follow the current content.
            GridControl1.DataSource = ReposicionesParametros_BL.Listar_Todos_Auto("")
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Nuevo()
        Dim _Reposiciones_Parametros_Edit As New ReposicionesParametrosEdit
        _Reposiciones_Parametros_Edit.flag_nuevo = True
        ' ShowDialog blocks until the edit form closes, so the reload below runs afterwards and
        ' shows whatever was saved.
        _Reposiciones_Parametros_Edit.ShowDialog()
        Call Actualizar()
    End Sub

    Sub Editar()
        ' The grid double-click also lands here, so this check stops a hidden or disabled Edit
        ' button from being bypassed.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' A focused id of 0 counts as no selection and shows the alert instead of opening the
            ' form.
            If GridView2.GetFocusedRowCellValue("idparametro") <> 0 Then
                Dim _Reposiciones_Parametros_Edit As New ReposicionesParametrosEdit
                _Reposiciones_Parametros_Edit.IdParametro = GridView2.GetFocusedRowCellValue("idparametro")
                _Reposiciones_Parametros_Edit.flag_nuevo = False
                _Reposiciones_Parametros_Edit.ShowDialog()
                Call Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Sub Exportar()
        ' The base temp name is unique, so appending the suffix gives each export its own file
        ' path.
        Dim filePath As String = My.Computer.FileSystem.GetTempFileName() + "_Reposiciones_Parametros.xls"
        GridView2.ExportToXls(filePath)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program is associated with .xls.
        System.Diagnostics.Process.Start(filePath)
    End Sub

    Sub Auditoria()


    End Sub

#End Region

End Class
