' Shows the warehouse item-location zones in a grid and opens a modal edit form to add or change a
' zone. On load the audit button is hidden and the grid is filled from
' Archivo_Ubicacion_Zona_BL.Listar_Todos with an empty filter. The resulting table is kept in TB
' and handed to the edit form. After each modal form closes, the grid is reloaded so it reflects
' any changes. Export writes the grid to a temporary .xls file and opens it.
Imports TelviZo.BusinessLogic
Imports Reportes.Win
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base

Public Class Man_Zona_Doc

    ' FUNCION : MANTENEDOR DE ZONAS DE UBICACIÓN DE LOS ARTICULOS EN EL DEPOSITO

    Public Property Idmodulo As Integer

    ''' <summary>
    ''' Holds the zone table from the most recent Actualizar. Each reload replaces it with a new
    ''' table, so an edit form receives the rows as they were when it opened.
    ''' </summary>
    Private TB As New DataTable

#Region "Load"
    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
#End Region

    ''' <summary>
    ''' Hides the audit button whatever the user is, so Auditoria can then run only when something
    ''' calls it directly.
    ''' </summary>
    Public Sub Valida_Usuario()
        Try
            btnAuditoria.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Salir()
        Me.Close()
    End Sub
    Public Sub Inicio()
        Try
            Valida_Usuario()
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Failures here are reported through AlertControl1 and swallowed, so Inicio's own handler
    ''' never sees them.
    ''' </summary>
    Public Sub Actualizar()
        Try
            TB = Archivo_Ubicacion_Zona_BL.Listar_Todos("")
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Nuevo()
        Dim f As New Man_Zona_Doc_Edit
        ' Passes 0 where Editar passes the focused row's idubicacion_zona.
        f.Id_Registro = 0
        f.TBZonas = TB
        f.ShowDialog()
        Actualizar()
    End Sub
    Public Sub Editar()
        ' Because of this check, double-clicking the grid does nothing unless the edit button is
        ' both shown (Always) and enabled.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' The cell value is an Object compared late-bound, so a row counts as selected only
            ' when its id is greater than zero.
            If GridView2.GetFocusedRowCellValue("idubicacion_zona") > 0 Then
                Dim f As New Man_Zona_Doc_Edit
                f.Id_Registro = GridView2.GetFocusedRowCellValue("idubicacion_zona")
                f.TBZonas = TB
                f.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Public Sub Exportar()
        Dim path As String
        ' The random name goes before the suffix, for example "k3j2x1qa.p0z_Ubicacion_Zona.xls".
        ' Each export therefore gets a new file instead of overwriting the last one.
        path = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) & "_Ubicacion_Zona.xls"
        GridView2.ExportToXls(path)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever program Windows associates with .xls.
        System.Diagnostics.Process.Start(path)
    End Sub
    Public Sub Auditoria()
        ' The focused row is checked by idubicacion_zona, but the viewer receives that row's
        ' idauditoria value.
        If GridView2.GetFocusedRowCellValue("idubicacion_zona") > 0 Then
            Dim verAuditoria As New Ver_Auditoria
            verAuditoria.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            verAuditoria.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimir.ItemClick

    End Sub
End Class
