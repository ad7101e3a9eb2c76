' Shows the account rows for bank code '000' in a grid and lets the user add, edit, audit, export
' and refresh them. On load, Inicio colours the grid's first two format conditions from the state
' table and then fills the grid through Actualizar. Nuevo, Editar and Auditoria open modal dialogs
' and call Actualizar after the dialog closes, so the grid always shows the stored data again. The
' errors that Inicio and Actualizar catch are shown through AlertControl1 rather than thrown.
Imports DevExpress.XtraBars.Alerter
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Public Class Cajas

#Region "Inicio"

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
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

    Public Sub Valida_Usuario()
        Try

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


            ' Format condition 0 takes the colour of state '01' and condition 1 takes the colour
            ' of state '02'. If either state row is missing, the index fails, the alert is shown
            ' and Actualizar is skipped, so the grid stays empty.
            Dim DataRowsEstado() As DataRow = General.TB_Estados.Select("codigo_estado='01'")
            GridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(DataRowsEstado(0).Item("id_color"))
            Dim DataRowsEstado2() As DataRow = General.TB_Estados.Select("codigo_estado='02'")
            GridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(DataRowsEstado2(0).Item("id_color"))
            Actualizar()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Public Sub Actualizar()
        Try


            ' The filter is always the fixed bank code '000', so only these account rows are
            ' listed.
            GridControl1.DataSource = Cuenta_Banco_BL.Listar_Todos("a.codigo_banco='" & "000" & "'")
            GridView2.BestFitColumns()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Nuevo()
        Dim form As New CajasEdit
        form.Codigo_Banco = ""
        form.IdRegistro = ""
        form.ShowDialog()
        ' The grid reloads whether the dialog saved anything or was cancelled.
        Actualizar()
    End Sub

    Public Sub Editar()
        ' A double-click on the grid also comes through here, so hiding or disabling the edit
        ' button blocks that path as well. In that case nothing happens, not even an alert.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' An empty account value in the focused row counts as no selection.
            If GridView2.GetFocusedRowCellValue("cuenta_banco") <> "" Then
                Dim form As New CajasEdit
                form.Codigo_Banco = CStr(GridView2.GetFocusedRowCellValue("codigo_banco"))
                form.IdRegistro = CStr(GridView2.GetFocusedRowCellValue("cuenta_banco"))
                form.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Public Sub Exportar()
        ' The suffix is appended to the temporary name the framework generated, so each export
        ' gets a distinct path ending in .xls.
        Dim ArchivoTemporal As String = My.Computer.FileSystem.GetTempFileName & "_" & "Cajas_Chicas" & ".xls"
        GridView2.ExportToXls(ArchivoTemporal)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program the system associates with .xls.
        Process.Start(ArchivoTemporal)
    End Sub

    Public Sub Auditoria()
        ' The selection check uses cuenta_banco, but the id passed to the audit view comes from
        ' the row's idauditoria column.
        If GridView2.GetFocusedRowCellValue("cuenta_banco") <> "" Then
            Dim form As New Ver_Auditoria
            form.Id_Registro = CInt(GridView2.GetFocusedRowCellValue("idauditoria"))
            form.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub

#End Region

End Class
