' Lists commercial areas in a DevExpress grid and lets the user add, edit, export or audit them
' through toolbar buttons and a grid double-click. On load, Inicio runs Valida_Usuario and then
' Actualizar, which fills the shared table TB from Area_Comercial_BL.Listar_Todos and binds it to
' the grid. Nuevo and Editar pass TB to the Man_Area_Comercial_Edit dialog, show it modally, and
' reload the grid once it closes. Errors in these steps are shown through AlertControl1 rather
' than rethrown.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Public Class Man_Area_Comercial

    ''' <summary>
    ''' Backing field for Idmodulo; in this class it is only stored and returned by that property.
    ''' </summary>
    Private _idmodulo As Integer

    Property Idmodulo As Integer
        Get
            Return _idmodulo
        End Get
        Set(value As Integer)
            _idmodulo = value
        End Set
    End Property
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
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Holds the table last loaded by Actualizar; Nuevo and Editar hand this reference to the edit
    ''' dialog as TBArea.
    ''' </summary>
    Dim TB As New DataTable
    Public Sub Actualizar()
        Try
            ' The empty-string argument is passed unchanged to Listar_Todos, and TB is reassigned
            ' to whatever table it returns.
            TB = Area_Comercial_BL.Listar_Todos("")
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Nuevo()
        Dim ODT As New Man_Area_Comercial_Edit

        ' Id_Registro 0 marks a new record, the same value Editar rejects with its
        ' greater-than-zero test.
        ODT.Id_Registro = 0
        ODT.TBArea = TB
        ODT.ShowDialog()
        ' ShowDialog blocks until the dialog closes, so this reload runs after any save made in
        ' it.
        Actualizar()
    End Sub
    Public Sub Editar()
        ' Both the button and a grid double-click reach here, so this check makes a double-click
        ' obey the button's visibility and enabled state.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            If GridView2.GetFocusedRowCellValue("IDAREA") > 0 Then
                Dim ODT As New Man_Area_Comercial_Edit

                ODT.Id_Registro = GridView2.GetFocusedRowCellValue("IDAREA")
                ODT.Id_Zona = GridView2.GetFocusedRowCellValue("IDZONA")
                ODT.TBArea = TB
                ODT.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If

        End If
    End Sub
    Public Sub Exportar()
        ' GetTempFileName creates a temp file and returns its path; appending the suffix gives a
        ' different name ending in .tmp_AreaComercial.xls.
        Dim Archivo As String = My.Computer.FileSystem.GetTempFileName & "_AreaComercial.xls"
        GridView2.ExportToXls(Archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application the system associates with .xls.
        Process.Start(Archivo)
    End Sub
    Public Sub Auditoria()
        ' The focused row must have an IDAREA above 0, but the viewer is given that row's
        ' idauditoria value.
        If GridView2.GetFocusedRowCellValue("IDAREA") > 0 Then
            Dim Auditoria As New Ver_Auditoria
            Auditoria.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            Auditoria.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    Public Sub Imprimir()
    End Sub
    ''' <summary>
    ''' Loading the form runs Inicio, so the grid is filled before the user sees it.
    ''' </summary>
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
