' Lists location areas in a grid and lets the user add or edit one through a modal edit dialog,
' export the grid to an Excel file, or open an audit view for the focused row. On load, Inicio
' hides the audit button and then calls Actualizar, which reloads the shared DataTable TB from the
' business layer and binds it to GridControl1. Nuevo, Editar and Auditoria each show a dialog,
' dispose it, and call Actualizar so the grid shows any changes. Inicio and Actualizar catch
' errors and report them in an alert.
Imports DevExpress.XtraBars.Alerter
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Public Class Man_AreaUbicacion_Doc

#Region "Atributos"
    Private _idmodulo As Integer
    ''' <summary>
    ''' Holds the list last loaded by Actualizar; it is replaced on each refresh and handed to the
    ''' edit dialog.
    ''' </summary>
    Private TB As New DataTable
#End Region

#Region "Propiedades"
    Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property
#End Region

#Region "Boton_Click"
    Private Sub Con_ListaVentas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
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
    Private Sub GridControl1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridControl1.DoubleClick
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
#End Region

#Region "Funciones y Procedimientos Privados"
    Public Sub Valida_Usuario()
        Try
            ' The audit button is hidden for every user, so its bar click handler cannot fire.
            btnAuditoria.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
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
    Public Sub Actualizar()
        Try
            ' Reassigning TB means the grid and any later dialog get the freshly loaded table;
            ' BestFitColumns then sizes the columns to that data.
            TB = Archivo_Ubicacion_Area_BL.Listar_Todos("")
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Nuevo()
        Dim F As New Man_AreaUbicacion_Doc_Edit
        ' Id 0 stands for a new record, matching the greater-than-zero test Editar uses for an
        ' existing row.
        F.Id_Registro = 0
        F.TBUbicacion_Area = TB
        F.ShowDialog()
        F.Dispose()
        ' The list reloads after the dialog closes, whether or not anything was saved.
        Actualizar()
    End Sub
    Public Sub Editar()
        ' Visibility 0 is BarItemVisibility.Always, so a grid double-click edits only when the
        ' Edit button is shown and enabled.
        If btnEditar.Visibility = 0 And btnEditar.Enabled = True Then
            If GridView2.GetFocusedRowCellValue("idubicacion_area") > 0 Then
                Dim F As New Man_AreaUbicacion_Doc_Edit
                F.Id_Registro = GridView2.GetFocusedRowCellValue("idubicacion_area")
                F.TBUbicacion_Area = TB
                F.ShowDialog()
                F.Dispose()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Public Sub Exportar()
        ' The suffix is appended to the temp file's full name, so a temp name ending in tmp1A.tmp
        ' yields tmp1A.tmp_Ubicacion_Area.xls beside it.
        Dim strArchivoGuardar As String = My.Computer.FileSystem.GetTempFileName + "_Ubicacion_Area.xls"
        Me.GridView2.ExportToXls(strArchivoGuardar)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with the program associated with its extension.
        System.Diagnostics.Process.Start(strArchivoGuardar)
    End Sub
    Public Sub Auditoria()
        If GridView2.GetFocusedRowCellValue("idubicacion_area") > 0 Then
            Dim F As New Ver_Auditoria
            ' The row is checked by its idubicacion_area value, but the dialog receives the row's
            ' idauditoria value.
            F.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            F.ShowDialog()
            F.Dispose()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
#End Region


    Private Sub btImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimir.ItemClick

    End Sub

End Class
