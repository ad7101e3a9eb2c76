' Lists repositioning curve templates in a grid and routes the toolbar buttons, a second exit
' button and grid double-clicks to shared handlers. On load, Inicio colours the grid's first two
' format conditions from the status table and then fills the grid through Actualizar. Nuevo and
' Editar open the edit form modally with flag_nuevo set, and reload the grid once it closes so
' changes appear. Exportar writes the grid view to an Excel file in the temporary folder and opens
' it. Inicio and Actualizar catch errors and show them through AlertControl1.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class ReposicionesPlantillaCurvas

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


    Sub Valida_Usuario()
        Try


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Sub Salir()
        Me.Close()
    End Sub


    Sub Inicio()
        Try
            Valida_Usuario()
            ' Format condition 0 takes the colour of status '01' and condition 1 takes that of
            ' status '02', with id_color read as an ARGB integer. If either status row is missing,
            ' indexing (0) throws, the catch shows the alert, and the initial Actualizar is
            ' skipped.
            Dim filasDisponible As DataRow() = General.TB_Estados.Select("codigo_estado='01'")
            GridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(filasDisponible(0)("id_color")))
            Dim filasNoDisponible As DataRow() = General.TB_Estados.Select("codigo_estado='02'")
            GridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(filasNoDisponible(0)("id_color")))
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()
        Try
            ' Listar_Todos is called with an empty string, and its result replaces the whole data
            ' source before the columns are resized to fit.
            GridControl1.DataSource = ReposicionesPlantillaCurvas_BL.Listar_Todos("")
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Nuevo()
        Dim objMantenimientos As New ReposicionesPlantillaCurvasEdit
        objMantenimientos.flag_nuevo = True
        objMantenimientos.ShowDialog()
        ' Reloads after the dialog closes whatever its result, so a saved record shows up without
        ' a manual refresh.
        Actualizar()
    End Sub

    Sub Editar()
        ' Double-clicks also pass through this check, so they do nothing while the edit button is
        ' hidden or disabled. A focused idcurva of 0 counts as no selection.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled Then
            If GridView2.GetFocusedRowCellValue("idcurva") <> 0 Then
                Dim objMantenimientos As New ReposicionesPlantillaCurvasEdit
                objMantenimientos.IdCurva = CInt(GridView2.GetFocusedRowCellValue("idcurva"))
                objMantenimientos.flag_nuevo = False
                objMantenimientos.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Sub Exportar()
        ' Appending the suffix to a unique temp path gives the export its own file name, so
        ' repeated exports do not overwrite each other.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName & "_Plantilla_Curvas.xls"
        GridView2.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file in whatever application the system associates with .xls.
        Process.Start(archivo)
    End Sub


    Sub Auditoria()
    End Sub


End Class
