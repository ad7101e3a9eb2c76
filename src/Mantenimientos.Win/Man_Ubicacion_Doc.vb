' A list form for document locations. On load it hides the audit button and then fills the grid
' from Archivo_Ubicacion_BL. New and Edit open Man_Ubicacion_Doc_Edit as a modal dialog and pass
' it the record id and the currently loaded table. After the dialog closes, the form reloads the
' grid. Export writes the visible grid to an .xls file in the temp folder and opens it. Errors are
' reported through AlertControl1 instead of being rethrown.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios

Public Class Man_Ubicacion_Doc
    Private _idmodulo As Integer
    ''' <summary>
    ''' Holds the table from the last Actualizar call. The edit dialog receives this table as
    ''' TBUbicacion, so it sees the data as it was when the dialog opened, because each refresh
    ''' replaces TB with a new table.
    ''' </summary>
    Dim TB As New DataTable
    Property Idmodulo() As Integer
        Get
            Return Me._idmodulo
        End Get
        Set(ByVal Value As Integer)
            Me._idmodulo = Value
        End Set
    End Property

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
    ''' A double-click goes through Editar, so the same button visibility and enabled check applies
    ''' to it.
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
    ''' <summary>
    ''' Hides the audit button on every run, so the toolbar never offers Auditoria once Inicio has
    ''' run. Failures show an alert and do not stop the form from loading.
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
    ''' <summary>
    ''' The button visibility is set before loading the data. Actualizar catches its own errors, so
    ''' a failed load ends in an alert with an empty grid and the form still opens.
    ''' </summary>
    Public Sub Inicio()
        Try
            Valida_Usuario()
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Calls Listar_Todos with an empty argument and binds the result. BestFitColumns runs after
    ''' binding so the column widths match the loaded rows.
    ''' </summary>
    Public Sub Actualizar()
        Try
            TB = Archivo_Ubicacion_BL.Listar_Todos("")
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
  
    ''' <summary>
    ''' An Id_Registro of 0 marks a new record, which is the opposite of the greater-than-zero check
    ''' in Editar. ShowDialog blocks, so the reload runs only after the dialog closes, whether or
    ''' not anything was saved.
    ''' </summary>
    Public Sub Nuevo()
        Dim MantenimientoEdit As New Man_Ubicacion_Doc_Edit
        MantenimientoEdit.Id_Registro = 0
        MantenimientoEdit.TBUbicacion = TB
        MantenimientoEdit.ShowDialog()
        Actualizar()
    End Sub

    Public Sub Editar()
        ' Both conditions must hold. If the edit button is hidden or disabled, an edit request,
        ' including a grid double-click, does nothing.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' A focused row with idubicacion 5 opens the editor for record 5. A value of 0 shows
            ' the selection alert instead.
            If GridView2.GetFocusedRowCellValue("idubicacion") > 0 Then
                Dim MantenimientoEdit As New Man_Ubicacion_Doc_Edit
                MantenimientoEdit.Id_Registro = GridView2.GetFocusedRowCellValue("idubicacion")
                MantenimientoEdit.TBUbicacion = TB
                MantenimientoEdit.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Public Sub Exportar()
        ' GetTempFileName creates an empty file to reserve a unique name. That file is deleted and
        ' its name is used as a prefix, for example X.tmp becomes X.tmp_Archivo_Ubicacion.xls.
        Dim tempBase As String = My.Computer.FileSystem.GetTempFileName
        My.Computer.FileSystem.DeleteFile(tempBase)
        Dim archivo As String = tempBase & "_Archivo_Ubicacion.xls"
        GridView2.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program Windows has registered for .xls.
        System.Diagnostics.Process.Start(archivo)
    End Sub
    Public Sub Auditoria()
        ' The row check uses idubicacion, but the viewer receives the row's idauditoria value.
        If GridView2.GetFocusedRowCellValue("idubicacion") > 0 Then
            Dim Ver_Auditoria As New Ver_Auditoria
            Ver_Auditoria.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            Ver_Auditoria.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub


    Private Sub btImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimir.ItemClick
     
    End Sub
End Class
