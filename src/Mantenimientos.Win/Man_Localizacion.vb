' Lists localización records in a read-only DevExpress grid and lets the user add, edit and export
' them, with toolbar buttons shown according to the user's access rights. On load, Inicio first
' sets button visibility from Idmodulo, then fills the grid. Nuevo and Editar open a modal edit
' form, pass it the shared table TB and a record id, and reload the grid once that form closes.
' Idmodulo must be set before the form loads, because Valida_Usuario reads it during Load.
Imports TelviZo
Imports DevExpress.XtraBars

Public Class Man_Localizacion
    ''' <summary>
    ''' Holds the table most recently loaded by Actualizar. It is handed to each edit form and
    ''' replaced on every refresh.
    ''' </summary>
    Dim TB As New DataTable
    Private _idmodulo As Integer
    Public Property Idmodulo As Integer

        Get
            Return Me._idmodulo
        End Get
        Set(ByVal value As Integer)
            Me._idmodulo = value
        End Set

    End Property
    Public Sub Valida_Usuario()

        Try
            ' Only modules 22 and 28 are handled, each checked against its own access code. Any
            ' other Idmodulo leaves the three buttons as the designer set them.
            Select Case Me.Idmodulo
                Case 22
                    btnNuevo.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(5021, BusinessEntities.Definiciones.eTipoAcceso.Nuevo), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(5021, BusinessEntities.Definiciones.eTipoAcceso.Editar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(5021, BusinessEntities.Definiciones.eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
                Case 28
                    btnNuevo.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(5069, BusinessEntities.Definiciones.eTipoAcceso.Nuevo), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(5069, BusinessEntities.Definiciones.eTipoAcceso.Editar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(BusinessLogic.UsuarioBL.EsAccesible(5069, BusinessEntities.Definiciones.eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub
    Public Sub Inicio()
        Try
            ' Visibility is set before loading, so the buttons reflect permissions even if the
            ' data load fails.
            Valida_Usuario()
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Actualizar()
        Try
            TB = BusinessLogic.Localizacion_BL.Listar_Localizacion
            GridControl1.DataSource = TB
            Localizacion.BestFitColumns()
            ' The grid itself is never editable, so every change goes through
            ' Man_Localizacion_Edit.
            Localizacion.OptionsBehavior.Editable = False
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Nuevo()
        Dim frm As New Man_Localizacion_Edit()
        ' Passes 0 as the record id, whereas Editar passes the focused row's IDLOCALIZACION.
        frm.Id_Registro = 0
        frm.TBLocalizacion = TB
        frm.ShowDialog()
        ' Reloads after the dialog closes, however it was closed, so TB and the grid pick up any
        ' saved change.
        Actualizar()
    End Sub
    Public Sub Editar()
        ' Grid double-click also calls Editar, so this check keeps editing blocked when the Editar
        ' button is hidden or disabled.
        If btnEditar.Visibility = BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' Only a focused row with a positive IDLOCALIZACION opens the editor. Otherwise the
            ' user gets an alert.
            If Localizacion.GetFocusedRowCellValue("IDLOCALIZACION") > 0 Then
                Dim frm As New Man_Localizacion_Edit()
                frm.Id_Registro = Localizacion.GetFocusedRowCellValue("IDLOCALIZACION")
                frm.TBLocalizacion = TB
                frm.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Public Sub Exportar()
        ' Appends a suffix to a fresh temp file name, for example "tmp5.tmp" becomes
        ' "tmp5.tmp_Localizacion.xls". Each export therefore writes a new file.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName + "_Localizacion.xls"
        Localizacion.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program the system associates with .xls files.
        System.Diagnostics.Process.Start(archivo)
    End Sub
    Private Sub Man_Localizacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    ''' <summary>
    ''' Double-clicking a row goes through Editar, so it applies the same permission and selection
    ''' checks as the button.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub
End Class
