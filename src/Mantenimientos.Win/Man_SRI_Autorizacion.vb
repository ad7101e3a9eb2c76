' Lists authorization rows in a DevExpress grid and launches the dialogs that create, edit and
' audit them. On load, toolbar buttons are shown or hidden by the user's access rights, then the
' grid is filled. rgEmpresa.EditValue is the single filter: it chooses the rows from
' SRI_Autorizacion_BL.Listar_Todos, whether colReferencia shows, and the defaults for a new
' record. Every dialog is modal and is followed by a reload, so the grid reflects any saved
' change.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Public Class Man_SRI_Autorizacion

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Valida_Usuario also performs the first grid load, so the form opens already populated.
        Valida_Usuario()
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

    ''' <summary>
    ''' Routed through Editar, so double-click obeys the same visibility and enabled gate as the
    ''' Edit button.
    ''' </summary>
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
            ' IIf yields 0 when access is granted and 1 otherwise, which map to DevExpress
            ' BarItemVisibility Always and Never; Editar depends on 0 meaning visible.
            Me.btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_SRI_Autorizacion, eTipoAcceso.Nuevo), 0, 1)
            Me.btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_SRI_Autorizacion, eTipoAcceso.Editar), 0, 1)
            Me.btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_SRI_Autorizacion, eTipoAcceso.Exportar), 0, 1)
            Me.btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_SRI_Autorizacion, eTipoAcceso.Auditoria), 0, 1)
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Sub Actualizar()
        Try
            ' EditValue is used as a Boolean; passing the same value to Listar_Todos keeps the
            ' column visibility and the loaded data in step.
            If rgEmpresa.EditValue Then
                colReferencia.Visible = True
            Else
                colReferencia.Visible = False
            End If
            GridControl1.DataSource = SRI_Autorizacion_BL.Listar_Todos(rgEmpresa.EditValue)
            ' Runs after each new DataSource so the column widths fit the freshly loaded rows.
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Nuevo()
        Dim frm As New Man_SRI_Autorizacion_Edit
        ' When true, the document code, identity type "01" and the ruc_empresa app setting are
        ' prefilled; otherwise only the type "01" is set.
        If rgEmpresa.EditValue Then
            frm.Codigo_Documento = Documento_BL.Obtener_Codigo_Documento("flag_retencion")
            frm.Tipo_Identidad = "01"
            frm.Numero_Identidad = Configuration.ConfigurationManager.AppSettings("ruc_empresa")
        Else
            frm.Codigo_Documento = ""
            frm.Tipo_Identidad = "01"
            frm.Numero_Identidad = ""
        End If

        ' Left empty here, whereas Editar passes the focused row's autorizacion value.
        frm.Id_Registro = ""
        frm.Flag_Empresa = rgEmpresa.EditValue
        ' ShowDialog blocks until the dialog closes, and the grid reloads whether or not anything
        ' was saved.
        frm.ShowDialog()
        Actualizar()
    End Sub

    Sub Editar()
        If btnEditar.Visibility = 0 And btnEditar.Enabled Then
            ' With no focused row the cell value is Nothing, which late-bound comparison treats as
            ' "", so the error alert is shown instead.
            If GridView2.GetFocusedRowCellValue("autorizacion") <> "" Then
                Dim frm As New Man_SRI_Autorizacion_Edit
                frm.Codigo_Documento = GridView2.GetFocusedRowCellValue("codigo_documento")
                frm.Tipo_Identidad = GridView2.GetFocusedRowCellValue("tipo_identidad")
                frm.Numero_Identidad = GridView2.GetFocusedRowCellValue("numero_identidad")

                frm.Id_Registro = GridView2.GetFocusedRowCellValue("autorizacion")
                frm.Flag_Empresa = rgEmpresa.EditValue
                frm.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Sub Exportar()
        ' GetTempFileName creates an empty temp file; appending the suffix gives a separate new
        ' path, such as tmp1.tmp_Autorizaciones.xls.
        Dim Temporal As String = My.Computer.FileSystem.GetTempFileName & "_Autorizaciones.xls"
        Me.GridView2.ExportToXls(Temporal)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application Windows associates with .xls.
        System.Diagnostics.Process.Start(Temporal)
    End Sub

    Sub Auditoria()
        ' Selection is checked on the autorizacion column, but the viewer receives the row's
        ' idauditoria value.
        If GridView2.GetFocusedRowCellValue("autorizacion") <> "" Then
            Dim frm As New Ver_Auditoria
            frm.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

End Class
