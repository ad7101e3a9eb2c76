' Lists warehouse location records in GridControl1, loaded into the shared table TB from
' Archivo_Ubicacion_Almacen_BL.Listar_Todos on load and again after each modal dialog closes.
' Toolbar items and a grid double-click lead to new, edit, audit, export and print actions, each
' working on the focused grid row. The edit dialog receives TB along with a record id, where 0
' means a new record. Failures in loading and refreshing are shown through AlertControl1 instead
' of being raised.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class Man_Almacen_Doc
    Dim _idmodulo As Integer
    ''' <summary>
    ''' Holds the latest list from Actualizar; each refresh assigns a new table, and the edit dialog
    ''' is handed this same object.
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
    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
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
    Public Sub Valida_Usuario()
        Try
            ' The audit toolbar button is always hidden here, so Auditoria can only run when
            ' called directly.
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
            ' Runs before Actualizar so the toolbar state is set before the grid is filled.
            Call Valida_Usuario()
            Call Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Actualizar()
        Try
            ' The empty argument is passed as the filter, unlike the print action, which passes a
            ' condition string.
            TB = Archivo_Ubicacion_Almacen_BL.Listar_Todos("")
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Nuevo()
        Dim Modulo As New Man_Almacen_Doc_Edit
        ' Id 0 marks a new record; Editar opens the same dialog with the focused row's id instead.
        Modulo.Id_Registro = 0
        Modulo.TBUbicacion_Almacen = TB
        Modulo.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' before the grid is reloaded to show any changes.
        Modulo.Dispose()
        Call Actualizar()
    End Sub
    Public Sub Editar()
        ' Requiring the button to be visible and enabled makes a grid double-click obey the same
        ' state as the toolbar item.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' The focused cell comes back as Object, so this comparison is late-bound on the row's
            ' id.
            If GridView2.GetFocusedRowCellValue("idubicacion_almacen") > 0 Then
                Dim Modulo As New Man_Almacen_Doc_Edit
                Modulo.Id_Registro = GridView2.GetFocusedRowCellValue("idubicacion_almacen")
                Modulo.TBUbicacion_Almacen = TB
                Modulo.ShowDialog()
                Modulo.Dispose()
                Call Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Public Sub Exportar()
        Dim archivo As String
        ' GetTempFileName creates an empty placeholder file; a suffix is appended to its name and
        ' the placeholder is deleted, so a name like tmp1A.tmp becomes
        ' tmp1A.tmp_Ubicacion_Almacen.xls.
        Dim temporal As String = My.Computer.FileSystem.GetTempFileName
        archivo = temporal & "_Ubicacion_Almacen.xls"
        My.Computer.FileSystem.DeleteFile(temporal)
        GridView2.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with the program Windows associates with .xls.
        System.Diagnostics.Process.Start(archivo)
    End Sub
    Public Sub Auditoria()
        If GridView2.GetFocusedRowCellValue("idubicacion_almacen") > 0 Then
            Dim Modulo As New Ver_Auditoria
            ' The row check uses idubicacion_almacen, but the audit dialog receives the row's
            ' idauditoria value.
            Modulo.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            Modulo.ShowDialog()
            Modulo.Dispose()
            Call Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    Private Sub btImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimir.ItemClick
        If GridView2.GetFocusedRowCellValue("idubicacion_almacen") > 0 Then
            Dim DSR As New DataSet
            ' The filter is built as text from the converted id, so a focused id of 7 gives
            ' "idubicacion_almacen=7".
            Dim DTR As DataTable = Zonas_BL.Listar_Todos("idubicacion_almacen=" & CInt(GridView2.GetFocusedRowCellValue("idubicacion_almacen")))
            Dim R As New Reportes.Win.RPTZona

            ' The report's connection string comes from General.Conexion, and the filtered zones
            ' table is then set as its data source.
            R.SqlConnection1.ConnectionString = General.Conexion
            R.DataSource = DTR
            R.ShowPreview()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
