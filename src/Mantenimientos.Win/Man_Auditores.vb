' A list screen for auditors that loads every auditor record into a grid, lets the user open an
' edit dialog, view the audit trail, or export to Excel, and reloads the grid after each dialog
' closes. On load, Valida_Usuario first hides or shows the toolbar buttons according to the user's
' rights for the module held in Idmodulo, so that property has to be set before the form is shown.
' The table TB is shared with the edit dialog and is replaced on each reload.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones

Public Class Man_Auditores
    Dim _idmodulo As Integer
    ''' <summary>
    ''' Holds the most recent result of Actualizar. The edit dialog receives this same table
    ''' reference.
    ''' </summary>
    Dim TB As New DataTable
    'Idmodulo recibe el id del modulo a evaluar para establecer el acceso de usuario
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
    Public Sub Valida_Usuario()
        Try
            ' Only these two module values are handled. Any other Idmodulo leaves the buttons as
            ' they were designed.
            Select Case Idmodulo
                Case enumModulos.enuAuditores
                    ' Each button is shown (Always) or hidden (Never) according to EsAccesible for
                    ' the program and access type. IIf evaluates both results and returns Object,
                    ' which is then assigned to Visibility.
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.frmAuditores_New, eTipoAcceso.Insertar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.frmAuditores_New, eTipoAcceso.Modificar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.frmAuditores_New, eTipoAcceso.Exportar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.frmAuditores_New, eTipoAcceso.Auditoria), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    Exit Select
                Case enumModulos.enuSistemas_Criticos
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.frmSistemas_New, eTipoAcceso.Nuevo), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.frmSistemas_New, eTipoAcceso.Modificar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.frmSistemas_New, eTipoAcceso.Exportar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.frmSistemas_New, eTipoAcceso.Auditoria), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    Exit Select
            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#Region "Funciones y Procedimientos"
    Public Sub Salir()
        Me.Close()
    End Sub
    Public Sub Inicio()
        Try
            Valida_Usuario()
            ' Takes the first row of TB_Estados whose codigo_estado is '01' and uses its id_color
            ' as an ARGB integer for the grid's first format condition. If no row matches,
            ' indexing row 0 throws, the Catch shows the alert, and Actualizar below is skipped.
            Dim sqlDatos = TB_Estados.Select("codigo_estado='01'")
            GridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(sqlDatos(0).Item("id_color")))

            Dim sqlDatos2 = TB_Estados.Select("codigo_estado='02'")
            GridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(sqlDatos2(0).Item("id_color")))
            ' Runs last, so data is loaded only after permissions and colors are set.
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Actualizar()
        Try
            ' Replaces TB, rebinds the grid, then sizes the columns to their contents.
            TB = Auditores_BL.Listar_Todos(False)
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Nuevo()
        Dim Frm As New Man_Auditores_Edit
        ' Passes 0 as the id here, while Editar only passes codes greater than 0.
        Frm.Id_Registro = 0
        Frm.TBauditores = TB
        ' ShowDialog blocks until the dialog closes, so the reload that follows runs however the
        ' dialog ended.
        Frm.ShowDialog()
        Actualizar()
    End Sub
    Public Sub Editar()
        ' Double-clicking the grid also arrives here, so this check makes it follow the same
        ' permission and enabled state as the Edit button.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled Then
            ' The cell value is an Object compared late-bound with 0. A row whose code is 0 or
            ' less gets the "no record selected" alert.
            If GridView2.GetFocusedRowCellValue("codigo_auditor") > 0 Then
                Dim Frm As New Man_Auditores_Edit
                Frm.Id_Registro = GridView2.GetFocusedRowCellValue("codigo_auditor")
                Frm.TBauditores = TB
                Frm.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Public Sub Exportar()
        ''''''''''''''''Exportación a Excel'''''''''''''''''''
        Dim Ruta As String = My.Computer.FileSystem.GetTempFileName + "_Auditores.xls"
        ' The path is the temp file name plus a suffix, for example "tmp1A2.tmp" becomes
        ' "tmp1A2.tmp_Auditores.xls". GetTempFileName also creates that empty .tmp file.
        GridView2.ExportToXls(Ruta)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the new file with whatever program Windows associates with .xls.
        System.Diagnostics.Process.Start(Ruta)
        ''''''''''''''''Fin de Exportación a Excel'''''''''''''
    End Sub
    Public Sub Auditoria()
        ' Selection is checked with codigo_auditor, but the viewer receives the row's idauditoria
        ' value.
        If GridView2.GetFocusedRowCellValue("codigo_auditor") > 0 Then
            Dim Ver_Auditoria As New Ver_Auditoria
            Ver_Auditoria.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            Ver_Auditoria.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
#End Region

End Class
