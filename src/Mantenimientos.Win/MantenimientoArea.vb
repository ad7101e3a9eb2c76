' Shows every area from Area_BL in a grid and lets the user add or edit an area through
' MantenimientoAreaEdit, export the grid to an Excel file, or open an audit view for the focused
' row. On load, Inicio runs Valida_Usuario and then Actualizar, and each toolbar button or a grid
' double-click calls one routine. The DataTable TB is shared: Actualizar reloads it, and Nuevo and
' Editar hand it to the edit form and reload after the dialog closes. Inicio and Actualizar report
' exceptions through AlertControl1 instead of letting them propagate.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class MantenimientoArea
    Private _idmodulo As Integer

    ''' <summary>
    ''' Holds the last loaded list, and each Actualizar replaces it with a new table rather than
    ''' refilling it.
    ''' </summary>
    Private TB As New DataTable
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property


    Sub Valida_Usuario()
        Try


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Sub Salir()
        Close()

    End Sub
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
            TB = Area_BL.Listar_Todos("")
            ' Rebinding the whole table makes the grid show the fresh list, and the columns are
            ' fitted after binding so their widths follow the new data.
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Nuevo()
        Dim Form As New MantenimientoAreaEdit
        ' Zero is the one value Editar never passes, because it only opens the form for an IDAREA
        ' greater than zero, so zero keeps a new record apart from an edit.
        Form.Id_Registro = 0
        Form.TBArea = TB
        Form.ShowDialog()
        ' ShowDialog blocks, so this reload runs only after the dialog closes and picks up
        ' anything it saved.
        Actualizar()
    End Sub
    Sub Editar()
        ' The same visibility and enabled test applies to the grid double-click, so a hidden or
        ' disabled edit button also blocks editing from the grid.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            If GridView2.GetFocusedRowCellValue("IDAREA") > 0 Then
                Dim Form As New MantenimientoAreaEdit
                Form.Id_Registro = GridView2.GetFocusedRowCellValue("IDAREA")
                Form.TBArea = TB
                Form.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If

    End Sub
    Sub Exportar()
        ' The unique temp file name gets a suffix, so a name like X.tmp becomes X.tmp_Area.xls and
        ' the export goes to a new path beside it.
        Dim SaveFile As String = My.Computer.FileSystem.GetTempFileName & "_Area.xls"
        GridView2.ExportToXls(SaveFile)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows," +
                           " elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        ' Opens the exported file with whatever program the system associates with .xls.
        Process.Start(SaveFile)


    End Sub

    Sub Auditoria()
        If GridView2.GetFocusedRowCellValue("IDAREA") > 0 Then

            Dim Form As New Ver_Auditoria
            ' The selection test uses the row's IDAREA, while the audit form receives the same
            ' row's idauditoria value.
            Form.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            Form.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub

    Sub Imprimir()

    End Sub
    Private Sub MantenimientoArea_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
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

    Private Sub btImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimir.ItemClick
        Imprimir()
    End Sub
End Class
