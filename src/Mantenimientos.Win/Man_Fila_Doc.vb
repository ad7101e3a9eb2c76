' Shows the records returned by Archivo_Ubicacion_Fila_BL.Listar_Todos in a grid and lets the user
' add, edit, export or audit them. On load, Inicio hides the audit button and then fills the grid
' through Actualizar. Each modal dialog opened from the toolbar or the grid is followed by
' Actualizar, so the grid reflects whatever the dialog saved. The last loaded table, TB, is shared
' with the edit dialog.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data
Public Class Man_Fila_Doc
    Private _idmodulo As Integer
    ''' <summary>
    ''' Holds the latest result of Listar_Todos. Actualizar replaces it, and Nuevo and Editar pass
    ''' this same table to Man_Fila_Doc_Edit as TBUbicacion_Fila.
    ''' </summary>
    Dim TB As New DataTable
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property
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
    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Call Auditoria()
    End Sub
    Sub Valida_Usuario()
        Try
            ' The audit button is hidden on every load, so Auditoria cannot be reached through
            ' that button while it stays hidden.
            btnAuditoria.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Salir()
        Me.Close()
    End Sub
    Sub Inicio()
        Try
            ' Valida_Usuario runs before Actualizar so the toolbar state is set before data
            ' appears. Its own Try means a failure there still lets the grid load.
            Valida_Usuario()
            Call Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Actualizar()
        Try
            ' Each refresh reloads the full list and rebinds the grid. BestFitColumns then resizes
            ' the columns to fit the new contents.
            TB = Archivo_Ubicacion_Fila_BL.Listar_Todos("")
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Nuevo()
        Dim newMantenimiento As New Man_Fila_Doc_Edit
        ' A new record is opened with Id_Registro 0. Editar, by contrast, only passes ids above 0.
        newMantenimiento.Id_Registro = 0
        newMantenimiento.TBUbicacion_Fila = TB
        newMantenimiento.ShowDialog()
        ' The grid reloads once the modal dialog closes, whether or not anything was saved.
        Call Actualizar()
    End Sub
    Sub Editar()
        ' A Visibility of 0 is BarItemVisibility.Always. This guard means a double-click on the
        ' grid does nothing when the edit button is hidden or disabled.
        If btnEditar.Visibility = 0 And btnEditar.Enabled = True Then
            ' A focused id of 0 or less shows the alert instead of opening the dialog.
            If GridView2.GetFocusedRowCellValue("idubicacion_fila") > 0 Then
                Dim newMantenimiento As New Man_Fila_Doc_Edit
                newMantenimiento.Id_Registro = Me.GridView2.GetFocusedRowCellValue("idubicacion_fila")
                newMantenimiento.TBUbicacion_Fila = TB
                newMantenimiento.ShowDialog()
                Call Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Sub Exportar()
        Dim strArchivoExcel As String
        ' GetTempFileName creates an empty temp file and returns its path. Appending the suffix
        ' gives a separate name, such as tmp1A.tmp_Ubicacion_Fila.xls, so each export writes to a
        ' new file.
        strArchivoExcel = My.Computer.FileSystem.GetTempFileName & "_Ubicacion_Fila.xls"
        GridView2.ExportToXls(strArchivoExcel)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application Windows associates with .xls.
        Process.Start(strArchivoExcel)
    End Sub
    Sub Auditoria()
        If GridView2.GetFocusedRowCellValue("idubicacion_fila") > 0 Then
            Dim newMantenimiento As New Ver_Auditoria

            ' Eligibility is checked on idubicacion_fila, but the audit dialog receives the
            ' idauditoria value of the same focused row.
            newMantenimiento.Id_Registro = Me.GridView2.GetFocusedRowCellValue("idauditoria")
            newMantenimiento.ShowDialog()
            Call Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
  
    Private Sub btImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimir.ItemClick

    End Sub
End Class
