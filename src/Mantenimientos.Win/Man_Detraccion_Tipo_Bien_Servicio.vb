' Lists the detraction goods and services types in a grid and lets the user open them for
' creation, editing, export and audit. On load, Inicio hides toolbar buttons according to the
' user's permissions, colours grid rows from status colours in General.TB_Estados, and fills the
' grid. New and edit both open a modal Man_Detraccion_Tipo_Bien_Servicio_Edit keyed by IdRegistro,
' then call Actualizar so changes show. Errors are caught and shown through AlertControl1 rather
' than propagated.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Man_Detraccion_Tipo_Bien_Servicio
    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
      Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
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

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
      Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Sub Valida_Usuario()
        Try
            ' IIf yields 0 (show the item) when access is granted and 1 (hide it) otherwise, so
            ' unauthorised operations simply disappear from the toolbar.
            Me.btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Tipo_Bien_Servicio_Tesoreria, Definiciones.eTipoAcceso.Agregar), 0, 1)
            Me.btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Tipo_Bien_Servicio_Tesoreria, Definiciones.eTipoAcceso.Editar), 0, 1)
            Me.btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Tipo_Bien_Servicio_Tesoreria, Definiciones.eTipoAcceso.Exportar), 0, 1)
            Me.btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_Tipo_Bien_Servicio_Tesoreria, Definiciones.eTipoAcceso.Auditoria), 0, 1)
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
            ' Format conditions 0 and 1 are tied to status codes '01' and '02', and id_color holds
            ' an ARGB integer. If either code has no row, Estado01(0) or Estado02(0) throws, the
            ' catch shows the alert, and Actualizar is skipped, leaving the grid empty.
            Dim Estado01 As DataRow() = General.TB_Estados.Select("codigo_estado='01'")
            GridView2.FormatConditions(0).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(Estado01(0)("id_color")))
            Dim Estado02 As DataRow() = General.TB_Estados.Select("codigo_estado='02'")
            GridView2.FormatConditions(1).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(Estado02(0)("id_color")))
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()
        Try
            ' The whole data source is replaced on each call, which is how every dialog's changes
            ' become visible.
            GridControl1.DataSource = Detraccion_Tipo_Bien_Servicio_BL.Listar_Todos()
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Nuevo()
        Dim Registro As New Man_Detraccion_Tipo_Bien_Servicio_Edit
        ' An empty IdRegistro marks a new record, as opposed to Editar, which passes the focused
        ' row's codigo_detraccion.
        Registro.IdRegistro = ""
        Registro.ShowDialog()
        ' Forms shown with ShowDialog are not disposed when closed, so the dialog is released here
        ' before the reload.
        Registro.Dispose()
        Actualizar()
    End Sub

    Sub Editar()
        ' Editar is also reached by double-clicking the grid, so this check keeps a double-click
        ' from opening the editor when Valida_Usuario has hidden the Editar button.
        If btnEditar.Visibility = 0 And btnEditar.Enabled = True Then
            ' With no focused row the cell value is Nothing, which VB compares equal to "", so the
            ' error alert is shown instead.
            If GridView2.GetFocusedRowCellValue("codigo_detraccion") <> "" Then
                Dim Registro As New Man_Detraccion_Tipo_Bien_Servicio_Edit
                Registro.IdRegistro = GridView2.GetFocusedRowCellValue("codigo_detraccion")
                Registro.ShowDialog()
                Registro.Dispose()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Sub Exportar()
      ' The suffix is appended to the name returned by GetTempFileName, so the export goes to a
      ' new path in the temp folder. Process.Start then opens that path with the program
      ' associated with .xls.
      Dim Temporal As String = My.Computer.FileSystem.GetTempFileName + "_Detracciones.xls"
      GridView2.ExportToXls(Temporal)
      AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
      System.Diagnostics.Process.Start(Temporal)
    End Sub

    Sub Auditoria()
        ' Selection is tested through codigo_detraccion, while the audit viewer receives the row's
        ' idauditoria.
        If GridView2.GetFocusedRowCellValue("codigo_detraccion") <> "" Then
            Dim Registro As New Ver_Auditoria
            Registro.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            Registro.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
