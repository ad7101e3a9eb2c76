' Lists location-type records in a grid and routes toolbar and grid events to a few helper
' routines. Loading the form, the refresh button and the return from each dialog all go through
' Actualizar, which reloads the shared table TB and rebinds the grid. New and Edit open
' Man_Tipo_Doc_Edit modally with a record id (0 for new) and the same TB, then reload. Several
' routines catch exceptions and show them in AlertControl1 instead of rethrowing.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class Man_Tipo_Doc
    Dim _idmodulo As Integer
    Public Property Idmodulo As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
            _idmodulo = value
        End Set
    End Property


    ''' <summary>
    ''' Holds the most recently loaded list; Actualizar replaces it, and it is handed to the edit
    ''' dialog, so the dialog sees the same rows as the grid.
    ''' </summary>
    Dim TB As New DataTable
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
            ' Hides the audit button permanently; the catch only reports an unexpected failure
            ' through the alert control.
            Me.btnAuditoria.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Salir()
        Me.Close()
    End Sub
    Sub Inicio()
        Try
            Actualizar()
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Actualizar()
        Try
            ' The empty argument is passed as the filter, and the new table replaces TB before it
            ' is bound.
            TB = Archivo_Ubicacion_Tipo_BL.Listar_Todos("")
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Nuevo()
        Dim frm As New Man_Tipo_Doc_Edit
        frm.Id_Registro = 0
        frm.TBTipoDocumento = TB
        frm.ShowDialog()
        ' Reloads after the modal dialog closes, whatever happened inside it, so any saved change
        ' appears in the grid.
        Actualizar()
    End Sub
    Sub Editar()
        ' Editing runs only while the edit button passes this visibility and enabled check, so the
        ' grid double-click follows the same restriction as the toolbar button.
        If Me.btnEditar.Visibility = 0 And Me.btnEditar.Enabled = True Then
            ' A positive id in the focused row is required; otherwise an alert is shown and no
            ' dialog opens.
            If Me.GridView2.GetFocusedRowCellValue("idubicacion_tipo") > 0 Then
                Dim frm As New Man_Tipo_Doc_Edit
                frm.Id_Registro = Me.GridView2.GetFocusedRowCellValue("idubicacion_tipo")
                frm.TBTipoDocumento = TB
                frm.ShowDialog()
                Actualizar()

            Else
                Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If

    End Sub
    Sub Exportar()
        ' GetTempFileName creates an empty file with a unique name; the suffix is appended to that
        ' name, and the empty file is deleted because only its name is needed.
        Dim archivo_vacio As String = My.Computer.FileSystem.GetTempFileName()
        Dim nombre_temp As String = archivo_vacio + "_Ubicacion_Tipo.xls"
        My.Computer.FileSystem.DeleteFile(archivo_vacio)
        GridView2.ExportToXls(nombre_temp)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program the shell associates with .xls.
        Process.Start(nombre_temp)
    End Sub
    Sub Auditoria()
        ' The row is checked by its location-type id, but the audit dialog receives the same row's
        ' idauditoria value.
        If Me.GridView2.GetFocusedRowCellValue("idubicacion_tipo") > 0 Then
            Dim frm As New Ver_Auditoria
            frm.Id_Registro = Me.GridView2.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
            Actualizar()
        Else
            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    Private Sub btImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btImprimir.ItemClick

    End Sub
End Class
