' A form that lists local cubing replenishment records in a grid and routes every toolbar, button
' and grid event to a few shared methods. On load it colors the grid's first two format conditions
' from the status table entries with codes '01' and '02', then fills the grid from the business
' layer. New and Edit open the edit dialog modally and reload the grid once it closes. Exceptions
' in the load, refresh and user-check steps are shown in the alert control instead of being
' raised.
Imports System.Windows.Forms
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Windows.Forms.ToolBar


Public Class ReposicionesCubicajeLocal

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
 
    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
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
            ' ASig estado 
            Valida_Usuario()
            Dim dr() As DataRow
            dr = TelviZo.BusinessEntities.General.TB_Estados.Select("codigo_estado='01'")
            ' Indexing dr(0) needs the status row to exist; if it doesn't, the exception goes to
            ' the Catch below and Actualizar is skipped, leaving the grid empty.
            GridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(dr(0).Item("id_color"))

            Dim dr2() As DataRow
            dr2 = TelviZo.BusinessEntities.General.TB_Estados.Select("codigo_estado='02'")
            GridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(dr2(0).Item("id_color"))

            ' The grid is loaded only after both format conditions have their colors.
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Actualizar()

        Try
            ' Setting DataSource replaces the whole list, and BestFitColumns then resizes the
            ' columns to the new content.
            GridControl1.DataSource = ReposicionesCubicajeLocal_BL.Listar_Todos("")
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Nuevo()
        Dim f As New ReposicionesCubicajeLocalEdit
        f.flag_nuevo = True
        f.ShowDialog()
        ' The list is reloaded after the dialog closes, whatever the user did in it, so new rows
        ' show up.
        Actualizar()
    End Sub

    Sub Editar()

        ' Double-click also comes through here, so it follows the same visibility and enabled
        ' state as the Edit button.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled Then
            ' A focused id of 0 counts as no selection.
            If Me.GridView2.GetFocusedRowCellValue("idlocal_cubicaje") <> 0 Then
                Dim f As New ReposicionesCubicajeLocalEdit
                ' The edit dialog receives the focused row's id and loads the record in edit mode.
                f.idCubicaje_Local = GridView2.GetFocusedRowCellValue("idlocal_cubicaje")
                f.flag_nuevo = False
                f.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Sub Exportar()
        ' GetTempFileName creates a unique temporary file, and the suffix gives a new path beside
        ' it for the export.
        Dim nameExcel As String = My.Computer.FileSystem.GetTempFileName & "_Cajas_Chicas.xls"
        GridView2.ExportToXls(nameExcel)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with the program associated with its extension.
        Process.Start(nameExcel)
    End Sub

    Sub Auditoria()
        ' A non-empty cuenta_banco counts as a selected row, but the id passed on is taken from
        ' idauditoria.
        If Me.GridView2.GetFocusedRowCellValue("cuenta_banco") <> "" Then
            Dim f As New Ver_Auditoria
            f.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            f.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)

        End If

    End Sub


End Class
