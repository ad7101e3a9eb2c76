' Shows the document list. On load it hides the toolbar actions the current user may not use,
' colors two grid format conditions from state-table rows, and then fills the grid from
' Documento_BL. The new, edit and audit actions open modal dialogs and reload the grid after each
' one closes, so changes made there appear right away. Export writes the grid to a temporary
' spreadsheet and opens it. Errors during load or refresh are shown in an alert instead of being
' thrown.
Imports DevExpress.XtraBars
Imports TelviZo

Public Class Man_Documento

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles Me.Load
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
    ''' <summary>
    ''' Each of the four buttons is shown only when EsAccesible returns True for the documents
    ''' program with the matching access type, and hidden otherwise. Editar checks btnEditar's
    ''' visibility, so a hidden button also blocks editing by double-click. If a check throws, the
    ''' buttons after it keep the visibility they already had.
    ''' </summary>
    Sub Valida_Usuario()
        Try
            btnNuevo.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.Documentos, BusinessEntities.Definiciones.eTipoAcceso.Registrar) = True, BarItemVisibility.Always, BarItemVisibility.Never)
            btnEditar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.Documentos, BusinessEntities.Definiciones.eTipoAcceso.Modificar) = True, BarItemVisibility.Always, BarItemVisibility.Never)
            btnExportar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.Documentos, BusinessEntities.Definiciones.eTipoAcceso.Exportar) = True, BarItemVisibility.Always, BarItemVisibility.Never)
            btnAuditoria.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(BusinessEntities.General.ePrograma.Documentos, BusinessEntities.Definiciones.eTipoAcceso.Auditar) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#Region "Procedimientos para el programa"

    Sub Salir()
        Me.Close()
    End Sub
    Sub Inicio()
        Try
            Valida_Usuario()
            Dim filas() As DataRow
            ' filas(0) expects at least one state row with this code. If there is none, the
            ' indexing throws, the catch shows an alert, and Actualizar is skipped, so the grid
            ' opens empty.
            filas = BusinessEntities.General.TB_Estados.Select("codigo_estado='01'")
            ' The first format condition takes state '01's color and the second takes '02's, so
            ' the designer order of the conditions must match. id_color is read as an integer ARGB
            ' value.
            GridView2.FormatConditions(0).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(filas(0).Item("id_color")))
            Dim filas1() As DataRow
            filas1 = BusinessEntities.General.TB_Estados.Select("codigo_estado='02'")
            GridView2.FormatConditions(1).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(filas1(0).Item("id_color")))
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Sub Actualizar()
        Try
            GridControl1.DataSource = BusinessLogic.Documento_BL.Listar_Todos("")
            ' Columns are re-fitted after each rebind so their widths follow the new data.
            GridView2.BestFitColumns()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Nuevo()
        Dim frm As New Man_Documento_Edit
        frm.Id_Registro = ""
        frm.ShowDialog()
        Actualizar()
    End Sub
    Sub Editar()
        ' Visibility 0 is BarItemVisibility.Always, so editing runs only when Valida_Usuario
        ' showed the button.
        If btnEditar.Visibility = 0 And btnEditar.Enabled = True Then
            ' With no usable key in the focused row, the alert branch runs and no dialog opens.
            If GridView2.GetFocusedRowCellValue("codigo_documento") <> "" Then
                Dim frm As New Man_Documento_Edit
                frm.Id_Registro = GridView2.GetFocusedRowCellValue("codigo_documento")
                frm.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Sub Exportar()
        ' GetTempFileName creates a temp file and returns its path. Appending the suffix gives a
        ' different path, such as "tmpAB12.tmp_Documentos.xls", and ExportToXls creates that file.
        Dim ruta As String = My.Computer.FileSystem.GetTempFileName & "_Documentos.xls"
        GridView2.ExportToXls(ruta)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Process.Start on a file path opens it in the application associated with .xls files.
        System.Diagnostics.Process.Start(ruta)
    End Sub

    Sub Auditoria()
        ' The selection check uses codigo_documento, but the dialog receives the row's idauditoria
        ' value.
        If GridView2.GetFocusedRowCellValue("codigo_documento") <> "" Then
            Dim frm As New Ver_Auditoria
            frm.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub
#End Region



End Class
