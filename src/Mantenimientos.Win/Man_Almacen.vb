' Lists the warehouse records in a grid and opens edit, audit and export actions for them. Loading
' the form sets toolbar visibility from user permissions, colours the grid from the state table,
' then fills the grid. Nuevo, Editar and Auditoria open a modal dialog and reload the grid once it
' closes, so the list shows any saved change. Idmodulo should be set before the form is shown,
' because the permission check runs during Load.
Imports System.Windows.Forms
Imports System.Linq
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic

Public Class Man_Almacen

    ''' <summary>
    ''' Picks whose permissions Valida_Usuario checks: 22 uses Man_Almacen and 28 uses Man_Cargos.
    ''' Any other value, including the default 0, leaves only the app-setting rule for btnEditar and
    ''' keeps the other buttons as designed.
    ''' </summary>
    Private _idmodulo As Integer
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property

    ''' <summary>
    ''' Runs Inicio, which performs the whole start-up sequence.
    ''' </summary>
    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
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
    ''' <summary>
    ''' Goes through Editar, so a double-click on the grid obeys the same visibility and enabled
    ''' checks as the toolbar button.
    ''' </summary>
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
            ' This runs before the Select Case, so for modules 22 and 28 the permission result
            ' below replaces btnEditar's visibility from the "usuario_id" app setting.
            If (System.Configuration.ConfigurationManager.AppSettings("usuario_id") = "Q") Then
                Me.btnEditar.Visibility = BarItemVisibility.Always
            Else
                Me.btnEditar.Visibility = BarItemVisibility.Never
            End If
            ' There is no Case Else, so any module other than 22 or 28 changes no button here.
            Select Case Idmodulo
                Case 22
                    Me.btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Almacen, eTipoAcceso.FormatoImpresion), BarItemVisibility.Always, BarItemVisibility.Never)
                    Me.btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Almacen, eTipoAcceso.Modificar), BarItemVisibility.Always, BarItemVisibility.Never)
                    Me.btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Almacen, eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
                    Me.btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Almacen, eTipoAcceso.Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)
                Case 28
                    Me.btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Cargos, eTipoAcceso.FormatoImpresion), BarItemVisibility.Always, BarItemVisibility.Never)
                    Me.btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Cargos, eTipoAcceso.Modificar), BarItemVisibility.Always, BarItemVisibility.Never)
                    Me.btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Cargos, eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
                    Me.btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Cargos, eTipoAcceso.Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)
            End Select
        Catch ex As Exception
            ' An exception thrown by a permission lookup shows an alert, and any button not yet
            ' set keeps its earlier visibility.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Salir()
        Close()
    End Sub
    Sub Inicio()
        Try
            Valida_Usuario()

            ' Each lookup takes the first matching row, so codes '01' and '02' must exist in
            ' TB_Estados. If one is missing, dr(0) throws, the alert in the Catch is shown and
            ' Actualizar is never reached, which leaves the grid empty.
            Dim dr As DataRow() = TB_Estados.Select("codigo_estado='01'")
            GridView2.FormatRules(0).Column.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(dr(0).Item("id_color"))
            Dim dr1 As DataRow() = TB_Estados.Select("codigo_estado='02'")
            GridView2.FormatRules(1).RuleCast(Of DevExpress.XtraEditors.FormatConditionRuleValue)().Appearance.BackColor = System.Drawing.Color.FromArgb(dr1(0).Item("id_color"))

            Actualizar()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Actualizar()
        Try
            ' The grid is bound again on every call, so each caller gets fresh data after its
            ' dialog closes.
            GridControl1.DataSource = Almacen_BL.Listar_Todos
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' An IdRegistro of 0 tells Man_Almacen_Edit to create a record, which is why Editar only
    ''' accepts positive ids.
    ''' </summary>
    Sub Nuevo()
        Dim frm As New Man_Almacen_Edit
        frm.IdRegistro = 0
        frm.ShowDialog()
        Actualizar()
    End Sub
    Sub Editar()
        ' Checking the button's state here makes the grid double-click honour the same permission
        ' result as the toolbar.
        If Me.btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And Me.btnEditar.Enabled = True Then
            ' The focused row's idalmacen must be greater than 0. Otherwise, for example when no
            ' row is focused, an alert is shown and no dialog opens.
            If GridView2.GetFocusedRowCellValue("idalmacen") > 0 Then
                Dim frm As New Man_Almacen_Edit
                frm.IdRegistro = GridView2.GetFocusedRowCellValue("idalmacen")
                frm.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Sub Exportar()
        ' GetTempFileName creates an empty file such as tmp1A.tmp, and its name is used as a
        ' prefix, giving tmp1A.tmp_Almacenes.xls. The empty file is then deleted, and only the
        ' .xls remains in the temp folder.
        Dim TempName As String = My.Computer.FileSystem.GetTempFileName
        Dim Filename As String = TempName + "_Almacenes.xls"
        My.Computer.FileSystem.DeleteFile(TempName)
        GridView2.ExportToXls(Filename)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Process.Start opens the exported file with whatever program the shell has associated
        ' with .xls.
        System.Diagnostics.Process.Start(Filename)
    End Sub
    Sub Auditoria()
        ' The selection check uses idalmacen, but the audit dialog receives that row's idauditoria
        ' value.
        If GridView2.GetFocusedRowCellValue("idalmacen") > 0 Then
            Dim frm As New Ver_Auditoria
            frm.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
