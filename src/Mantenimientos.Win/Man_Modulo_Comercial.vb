' Lists commercial modules in a DevExpress grid and opens edit, export and audit views from
' toolbar buttons. On load, Inicio runs Valida_Usuario and then Actualizar, which fills the shared
' TB table from the business layer and binds it to the grid. Nuevo and Editar give TB and a record
' id to the edit form, show it modally and reload the grid when it closes. Inicio and Actualizar
' catch exceptions and show them through AlertControl1.
Imports DevExpress.XtraEditors

Public Class Man_Modulo_Comercial

    Private _idmodulo As Integer

    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal Value As Integer)
            _idmodulo = Value
        End Set
    End Property


#Region "Validaciones de Acceso"
    ''' <summary>
    ''' Holds the latest listing and is passed to the edit form as TBModulo. Each Actualizar call
    ''' replaces it.
    ''' </summary>
    Dim TB As New DataTable

    Public Sub Valida_Usuario()

        Try

        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

#End Region

#Region "Funciones del Grid"

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Inicio()

        Try
            Valida_Usuario()

            Actualizar()

        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Actualizar()

        Try

            ' Replaces TB with a fresh listing, so the grid and later edit dialogs see current
            ' data.
            TB = TelviZo.BusinessLogic.Modulo_Comercial_BL.Listar_Todos("")
            GridControl1.DataSource = TB
            ' Runs after binding so the column widths fit the new rows.
            GridView2.BestFitColumns()
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Nuevo()

        Dim f As New Man_Modulo_Comercial_Edit
        ' Nuevo passes 0. Editar only passes an IDMODULO greater than zero.
        f.Id_Registro = 0
        f.TBModulo = TB
        f.ShowDialog()
        ' Reloads once the modal dialog closes, whether or not anything was saved.
        Actualizar()

    End Sub

    Public Sub Editar()

        ' Double-clicking the grid also calls Editar, so this check stops a double-click from
        ' editing while the button is hidden or disabled.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled Then
            If GridView2.GetFocusedRowCellValue("IDMODULO") > 0 Then
                Dim f As New Man_Modulo_Comercial_Edit
                f.Id_Registro = CInt(GridView2.GetFocusedRowCellValue("IDMODULO"))
                f.TBModulo = TB
                f.ShowDialog()
                Actualizar()
            Else
                Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If

    End Sub

    Public Sub Exportar()
        Dim file As String
        ' Appends a suffix to a fresh temporary name, so a name ending in ".tmp" becomes one
        ' ending in ".tmp_AreaComercial.xls". Each export gets its own path.
        file = My.Computer.FileSystem.GetTempFileName + "_AreaComercial.xls"
        GridView2.ExportToXls(file)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program is registered for .xls files.
        System.Diagnostics.Process.Start(file)
    End Sub

    Public Sub Auditoria()
        ' The check uses IDMODULO, but the audit view receives the row's idauditoria value.
        If GridView2.GetFocusedRowCellValue("IDMODULO") > 0 Then

            Dim f As New Ver_Auditoria

            f.Id_Registro = CInt(GridView2.GetFocusedRowCellValue("idauditoria"))
            f.ShowDialog()
            Actualizar()
        Else
            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)

        End If
    End Sub


    Public Sub Imprimir()
    End Sub

#End Region

#Region "Eventos"

    Private Sub MantenimientoArea_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

#End Region

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    ''' <summary>
    ''' Uses the same Editar path as the toolbar button, including its guards.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub


    Private Sub btImprimir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimir.ItemClick
        Imprimir()
    End Sub
End Class
