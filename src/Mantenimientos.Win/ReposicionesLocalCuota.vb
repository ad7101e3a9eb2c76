' Lists local reposition quotas in a DevExpress grid and sends toolbar and grid actions to the
' edit, import, export and audit forms. Inicio runs on load: it applies the button settings,
' colours the grid's first two format conditions from the state table, then calls Actualizar.
' Actualizar is also called after each modal action closes, so the grid reloads. The TB field
' keeps the table most recently returned by the import form.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class ReposicionesLocalCuota
    ''' <summary>
    ''' Holds the last table handed over by the import form. Importar replaces it on each confirmed
    ''' import.
    ''' </summary>
    Dim TB As DataTable = New DataTable

#Region "Procedimientos de Control"
    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles xxxxx.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridControl1.DoubleClick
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

    Public Sub Valida_Usuario()
        Try
            btnEditar.Enabled = True
            btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnAuditoria.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Inicio()
        Try
            Dim row As DataRow()
            Valida_Usuario()

            ' Select filters the shared state table and row(0) takes the first match. If no state
            ' has this code, the index fails, the catch shows an alert and Actualizar is skipped.
            ' Format conditions 0 and 1 must already exist on GridView2. The id_color value is
            ' read as an ARGB integer.
            row = TelviZo.BusinessEntities.General.TB_Estados.Select("codigo_estado='01'")
            GridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(row(0)("id_color")))

            row = TelviZo.BusinessEntities.General.TB_Estados.Select("codigo_estado='02'")
            GridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(row(0)("id_color")))

            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Actualizar()
        Try
            ' The business layer gets a filter expression that keeps only rows whose date year is
            ' at least the fixed bound. The result replaces the grid's data source.
            GridControl1.DataSource = ReposicionesLocal_BL.Listar_Todos_Cuotas("year(a.fecha) >= 2023")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Nuevo()
        Dim frm As New ReposicionesLocalCuotaEdit
        ' flag_nuevo tells the edit form to create a record, while Editar passes an idcuota
        ' instead. Either way the grid reloads when the dialog closes, whether or not anything was
        ' saved.
        frm.flag_nuevo = True
        frm.ShowDialog()
        Actualizar()
    End Sub

    Public Sub Editar()
        ' Edits happen only while the edit button is visible and enabled, so double-clicks and the
        ' Modificar button obey the state that Valida_Usuario sets.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' A zero idlocal in the focused row is treated as no selection.
            If GridView2.GetFocusedRowCellValue("idlocal") <> CInt(0) Then
                Dim frm As New ReposicionesLocalCuotaEdit
                frm.idcuota = CInt(GridView2.GetFocusedRowCellValue("idcuota"))
                frm.ShowDialog()
                Actualizar()

            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Public Sub Exportar()
        'Se define un objeto de tipo string, donde se almacenará la ruta temporal generada por el
        'sistema operativo. Se concatena el nombre del archivo. Es muy importante dar la extensión
        'de archivo, ".xlsx"
        Dim sFile As String
        ' GetTempFileName creates an empty temporary file and returns its path. Adding the suffix
        ' gives a new path, so the export writes a separate file and the empty one stays in the
        ' temp folder.
        sFile = My.Computer.FileSystem.GetTempFileName() & "_Reposiciones_Local.xlsx"
        'Se manda llamar al método ExportToXlsx pasándole como parámetro el nombre del archivo
        'temporal que creará
        GridView2.ExportToXlsx(sFile)
        ' Llamada a Mensaje
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Llamada al archivo creado
        Process.Start(sFile)
    End Sub

    Public Sub Auditoria()
        If GridView2.GetFocusedRowCellValue("cuenta_banco") <> "" Then
            Dim frm As New Ver_Auditoria
            ' The audit form is keyed by the row's idauditoria, not its idcuota.
            frm.Id_Registro = CInt(GridView2.GetFocusedRowCellValue("idauditoria"))
            frm.ShowDialog()
            Actualizar()

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
#End Region


    Private Sub btnModificar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnModificar.ItemClick
        Editar()
    End Sub

    Private Sub btnImport_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImport.ItemClick
        Importar()
    End Sub

    Private Sub Importar()
        Dim Frmh As New ImportarReposicionesLocalCuota
        Frmh.ShowDialog()

        ' The import form signals confirmation through its Tag. Only then is its Tabla processed
        ' by the business layer and the grid reloaded; otherwise nothing changes.
        If Frmh.Tag = "1" Then
            TB = Nothing
            TB = Frmh.Tabla
            ReposicionesLocalCuota_BL.ProcesoImportacion(TB)
            Actualizar()
        End If
    End Sub
End Class
