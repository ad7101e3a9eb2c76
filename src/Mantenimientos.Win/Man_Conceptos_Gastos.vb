' Lists expense concepts in a grid and routes the toolbar and grid actions to editing, exporting,
' audit viewing and printing. On load, Inicio calls Valida_Usuario and then Actualizar, which
' fills the shared table TB from Conceptos_Gastos_BL.Listar_Todos and binds it to GridControl1.
' Nuevo and Editar pass TB and a record id to a modal Man_Conceptos_Gastos_Edit dialog and reload
' the grid after it closes. Errors are reported through AlertControl1 instead of being raised to
' the caller.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Imports DevExpress.XtraReports.Parameters

Public Class Man_Conceptos_Gastos

    Private _idmodulo As Integer
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property

    Private Sub Con_ListaVentas_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub


    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As System.EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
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

    ''' <summary>
    ''' Valida_Usuario runs before the first load, so it comes before any data is read.
    ''' </summary>
    Public Sub Inicio()
        Try
            Valida_Usuario()
            Actualizar()
        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)


        End Try
    End Sub

    Public Sub Actualizar()
        Try

            ' An empty filter string is passed here, while the print handler passes an
            ' "idconcepto=" condition to the same method; the returned table replaces TB.
            TB = Conceptos_Gastos_BL.Listar_Todos("")

            GridControl1.DataSource = TB
            ' Column widths are refitted after each rebind because the new data can change the
            ' content width.
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Shared by Actualizar, Nuevo and Editar. Each refresh replaces it, so a dialog always
    ''' receives the table from the most recent load.
    ''' </summary>
    Dim TB As New DataTable

    Public Sub Nuevo()

        Dim MAN As New Man_Conceptos_Gastos_Edit

        ' Zero is used for a new entry. Editar only opens the dialog for focused ids greater than
        ' zero, so the two cases stay apart.
        MAN.Id_Registro = 0
        MAN.TBConceptos_Gastos = TB

        MAN.ShowDialog()
        Actualizar()
    End Sub

    Public Sub Editar()

        ' The grid double-click also comes here, so editing follows the same visibility and
        ' enabled state as the toolbar button.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' A focused id of zero or less shows the "no record selected" alert instead of opening
            ' the dialog.
            If GridView2.GetFocusedRowCellValue("idconcepto") > 0 Then

                Dim MAN As New Man_Conceptos_Gastos_Edit
                MAN.Id_Registro = GridView2.GetFocusedRowCellValue("idconcepto")

                MAN.TBConceptos_Gastos = TB
                MAN.ShowDialog()
                Actualizar()

            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If

    End Sub

    Public Sub Exportar()

        Dim nombreArchivo As String

        ' GetTempFileName creates a temp file and returns its path. The appended suffix gives a
        ' new name next to it, for example "tmp1A.tmp" becomes "tmp1A.tmp_Concepto.xls".
        nombreArchivo = My.Computer.FileSystem.GetTempFileName + "_Concepto.xls"

        GridView2.ExportToXls(nombreArchivo)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program is associated with .xls files.
        System.Diagnostics.Process.Start(nombreArchivo)

    End Sub

    Public Sub Auditoria()

        ' The selection is checked on idconcepto, but the audit viewer receives the idauditoria
        ' value from the same focused row.
        If GridView2.GetFocusedRowCellValue("idconcepto") > 0 Then

            Dim var As New Ver_Auditoria
            var.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            var.ShowDialog()
            Actualizar()

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub

    Private Sub btImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimir.ItemClick
        If GridView2.GetFocusedRowCellValue("idconcepto") > 0 Then

            Dim Data As New DataSet
            ' The filter is built from the focused id as an integer, so an id of 7 gives
            ' "idconcepto=7".
            Dim tb As DataTable = Conceptos_Gastos_BL.Listar_Todos("idconcepto=" & CInt(GridView2.GetFocusedRowCellValue("idconcepto")))

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
