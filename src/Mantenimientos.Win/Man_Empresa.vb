''' <summary>
''' Windows form that lists every company record in a grid and lets the user add or edit one in a
''' modal dialog, export the grid to an Excel file, or view a row's audit history. On load, Inicio
''' shows or hides the toolbar buttons according to the current user's rights on the companies
''' program, colors the grid's two format conditions from the state table, then fills the grid
''' through Actualizar. Nuevo, Editar and Auditoria each open a dialog, dispose it once it closes,
''' and call Actualizar so changes appear. Failures while loading are reported through AlertControl1
''' instead of being thrown.
''' </summary>
Public Class Man_Empresa
    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub
    Private Sub GridControl1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub
    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick

        Actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
#Region "programacion"
    Public Sub Valida_Usuario()
        Dim mensaje As String
        Try
            ' Each button is shown only when EsAccesible grants the matching access type. A denied
            ' right hides the button completely rather than disabling it.
            btnNuevo.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Empresas, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Insercion), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnEditar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Empresas, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Edicion), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnExportar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Empresas, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Exportar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnAuditoria.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.Empresas, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Auditoria), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Catch ex As Exception
            mensaje = ex.Message
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", mensaje, My.Resources.problema)
        End Try
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub
    Public Sub Inicio()
        Dim mensaje As String = Nothing
        Try

            Valida_Usuario()

            ' Format conditions 0 and 1 take the colors of states '01' and '02'. If the grid lacks
            ' these conditions or TB_Estados lacks either code, indexing throws. The Catch then
            ' shows the alert and skips Actualizar, so the grid stays empty.
            GridView2.FormatConditions(0).Appearance.BackColor = Drawing.Color.FromArgb(TelviZo.BusinessEntities.General.TB_Estados.Select("codigo_estado='01'")(0)("id_color"))
            GridView2.FormatConditions(1).Appearance.BackColor = Drawing.Color.FromArgb(TelviZo.BusinessEntities.General.TB_Estados.Select("codigo_estado='02'")(0)("id_color"))
            Actualizar()
        Catch ex As Exception
            mensaje = ex.Message
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", mensaje, My.Resources.problema)
        End Try
    End Sub
    Public Sub Actualizar()
        Dim mensaje As String = Nothing
        Try
            ' Each call replaces the data source with a fresh list. Column widths are then fitted
            ' to the new content.
            GridControl1.DataSource = TelviZo.BusinessLogic.Empresa_BL.Listar_Todos()
            GridView2.BestFitColumns()
        Catch ex As Exception
            mensaje = ex.Message
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", mensaje, My.Resources.problema)
        End Try
    End Sub
    Public Sub Nuevo()
        With New Man_Empresa_Edit
            ' An id of 0 is passed, while Editar only passes ids greater than zero.
            .IdRegistro = 0
            .ShowDialog()
            .Dispose()
        End With
        ' The grid is reloaded however the dialog was closed.
        Actualizar()
    End Sub
    Public Sub Editar()
        ' This check is needed because a double-click on the grid also reaches Editar. Without it,
        ' a user whose Edit button is hidden could still open the editor.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' A focused row whose idempresa is not above zero shows the alert instead of opening
            ' the editor.
            If GridView2.GetFocusedRowCellValue("idempresa") > 0 Then
                With New Man_Empresa_Edit
                    .IdRegistro = GridView2.GetFocusedRowCellValue("idempresa")
                    .ShowDialog()
                    .Dispose()
                End With
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Public Sub Exportar()
        ' GetTempFileName creates an empty temp file and returns its path. Appending the suffix
        ' gives a new name beside it, such as tmpAB12.tmp_Empresas.xls, so each export writes a
        ' new file.
        Dim Archivo As String = My.Computer.FileSystem.GetTempFileName + "_Empresas.xls"
        GridView2.ExportToXls(Archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' The file is opened with whatever application the system associates with .xls files.
        Process.Start(Archivo)
    End Sub
    Public Sub Auditoria()
        ' The row is checked by its idempresa value, but the audit viewer receives the row's
        ' idauditoria column.
        If GridView2.GetFocusedRowCellValue("idempresa") > 0 Then
            With New Ver_Auditoria
                .Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
                .ShowDialog()
                .Dispose()
            End With
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
#End Region
End Class
