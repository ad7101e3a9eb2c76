' Shows every record returned by Cargo_BL.Listar_Todos("") in a DevExpress grid and drives the
' actions on it from toolbar buttons and grid double-clicks. On form load, Inicio calls
' Valida_Usuario and then Actualizar. Actualizar refills the shared TB table and rebinds the grid.
' The new-record, edit and audit actions each open a modal dialog, then call Actualizar so the
' grid shows whatever the dialog saved. Exportar writes the grid to an Excel file in the temp
' folder and opens it.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Public Class MantenimientoCargo
    Public Property Idmodulo As Integer
    ''' <summary>
    ''' Holds the latest list from Actualizar. Nuevo and Editar pass this same table to the edit
    ''' dialog as TBCargo.
    ''' </summary>
    Dim TB As New DataTable

#Region "...Metodos Basicos..."

#Region "..Funciones/Sub.."

    Sub New()
        InitializeComponent()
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
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region

#Region "...Mantenimiento..."
    Public Sub Actualizar()
        Try
            ' Replaces TB on every refresh, so dialogs opened afterwards receive the newest table.
            TB = Cargo_BL.Listar_Todos("")
            GridControl1.DataSource = TB
            ' Sizes the columns to the freshly bound data.
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Nuevo()
        Dim Edit As New MantenimientoCargoEdit
        ' Passes 0 as the record id, whereas Editar passes the focused row's IDCARGO.
        Edit.Id_Registro = 0
        Edit.TBCargo = TB
        Edit.ShowDialog()
        ' ShowDialog blocks until the dialog closes, so this refresh runs only after the user
        ' finishes with it.
        Actualizar()
    End Sub
    Public Sub Editar()
        ' The double-click handler also ends up here, so editing stays unavailable whenever the
        ' toolbar button is hidden or disabled.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True Then
            ' The focused row must have an IDCARGO greater than zero before any dialog opens.
            If GridView2.GetFocusedRowCellValue("IDCARGO") > 0 Then 'valida q no este en la fila cabezera
                Dim Edit As New MantenimientoCargoEdit
                Edit.Id_Registro = GridView2.GetFocusedRowCellValue("IDCARGO")
                Edit.TBCargo = TB
                Edit.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Public Sub Exportar()
        Dim archivo As String
        Dim FILE_NAME As String
        archivo = My.Computer.FileSystem.GetTempFileName
        ' GetTempFileName creates an empty .tmp file. Appending a suffix gives a new path beside
        ' it, such as "tmp1A2.tmp_Cargo.xls".
        FILE_NAME = archivo + "_Cargo.xls"
        GridView2.ExportToXls(FILE_NAME)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with the program that Windows associates with .xls.
        System.Diagnostics.Process.Start(FILE_NAME)
    End Sub
    Public Sub Auditoria()
        If GridView2.GetFocusedRowCellValue("IDCARGO") > 0 Then 'valida q no este en la fila cabezera
            Dim Edit As New Ver_Auditoria
            ' The check above reads IDCARGO, but the dialog receives the row's idauditoria value.
            Edit.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            Edit.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    Public Sub Imprimir()

    End Sub
#End Region

#End Region

#Region "...Controles..."
    Private Sub MantenimientoCargo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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

#End Region

End Class
