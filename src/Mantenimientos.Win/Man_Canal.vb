' A maintenance form that loads every row from Reposiciones_Canal_BL.Listar_Todos into
' GridControl1 and shows toolbar buttons according to the user's rights for the module held in
' Idmodulo. On load it runs Valida_Usuario and then Actualizar. New and edit open Man_Canal_Edit,
' and audit opens Ver_Auditoria, as modal dialogs; the grid reloads after each dialog closes. TB
' holds the latest list and is handed to the editor. Export writes the visible grid to a temporary
' .xls file and opens it.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones

Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraCharts

Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Base
Imports DevExpress.Utils.Editors
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Controls

Imports DevExpress.XtraGrid.GridControl
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Utilitarios
Public Class Man_Canal
    ''' <summary>
    ''' Must be set before the form loads. Only 22 and 28 change button visibility; any other value
    ''' leaves the buttons as designed.
    ''' </summary>
    Public Property Idmodulo As Integer
    ''' <summary>
    ''' Replaced by every Actualizar call, so the editor always receives the table from the most
    ''' recent reload.
    ''' </summary>
    Dim TB As New DataTable

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
    ''' Each button is shown only when EsAccesible returns True for that access type. IIf returns
    ''' Object, which is converted to BarItemVisibility on assignment. Failures raise an alert
    ''' instead of propagating.
    ''' </summary>
    Sub Valida_Usuario()
        Try
            Select Case Idmodulo
                Case 22

                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Canal, eTipoAcceso.Nuevo), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Canal, eTipoAcceso.Editar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Canal, eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)

                    btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Man_Canal, eTipoAcceso.Auditoria), BarItemVisibility.Always, BarItemVisibility.Never)

                ' In module 28 rights come from the Reportes program, and create access shows
                ' the new button.
                Case 28
                    btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Reportes, eTipoAcceso.Nuevo), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Reportes, eTipoAcceso.Editar), BarItemVisibility.Always, BarItemVisibility.Never)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Reportes, eTipoAcceso.Exportar), BarItemVisibility.Always, BarItemVisibility.Never)
                    ' Audit stays hidden in module 28 whatever the user's rights are.
                    btnAuditoria.Visibility = BarItemVisibility.Never
            End Select
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Salir()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Permissions are applied before the first load, so the grid never appears with the designer's
    ''' default buttons.
    ''' </summary>
    Sub Inicio()
        Try
            Valida_Usuario()
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()
        Try

            ' Listar_Todos takes a condition text; the print handler passes an idCanal condition,
            ' while the full list passes a blank one.
            TB = Reposiciones_Canal_BL.Listar_Todos("")
            GridControl1.DataSource = TB

            ' Columns are resized to fit the new content after each reload.
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Nuevo()
        Dim Man_Canal As New Man_Canal_Edit
        ' Zero marks a new record, because Editar only ever passes ids greater than zero.
        Man_Canal.Id_Registro = 0
        Man_Canal.TBCanal = TB

        Man_Canal.ShowDialog()
        ' The list reloads once the dialog closes, whether or not anything was saved.
        Actualizar()
    End Sub

    Sub Editar()
        ' A visibility of 0 is BarItemVisibility.Always, so a grid double-click edits only when
        ' the edit button is shown and enabled, and it follows the same rights as the button.
        If btnEditar.Visibility = 0 And btnEditar.Enabled = True Then
            ' The focused row must hold an idcanal above zero; otherwise an alert is shown and no
            ' dialog opens.
            If GridView2.GetFocusedRowCellValue("idcanal") > 0 Then
                Dim Man_Canal As New Man_Canal_Edit
                Man_Canal.Id_Registro = GridView2.GetFocusedRowCellValue("idcanal")
                Man_Canal.TBCanal = TB
                Man_Canal.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccianaldo ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Sub Exportar()
        Dim file As String
        ' GetTempFileName returns a new path in the temp folder. Appending the suffix gives a name
        ' such as ...\tmpA1.tmp_Reposiciones_Canal.xls.
        file = My.Computer.FileSystem.GetTempFileName & "_Reposiciones_Canal.xls"
        GridView2.ExportToXls(file)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever program handles .xls files.
        Process.Start(file)
    End Sub
    Sub Auditoria()
        ' The selection is checked through idcanal, but the viewer receives that row's
        ' idauditoria.
        If GridView2.GetFocusedRowCellValue("idcanal") > 0 Then
            Dim A As New Ver_Auditoria
            A.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            A.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btImprimir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btImprimir.ItemClick
        If GridView2.GetFocusedRowCellValue("idcanal") > 0 Then
            Dim ds As New DataSet
            Dim dt As DataTable
            ' The condition is built from the focused row; an id of 7 gives "idCanal=7".
            dt = Reposiciones_Canal_BL.Listar_Todos("idCanal=" & GridView2.GetFocusedRowCellValue("idCanal"))
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccianaldo ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
