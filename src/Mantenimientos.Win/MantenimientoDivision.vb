' Lists every division in a grid and connects the toolbar buttons and a grid double-click to
' actions that reload, create, edit, export and audit records. Loading the form calls Inicio,
' which fills TB through Division_BL.Listar_Todos with an empty filter and binds it to
' GridControl1. TB is passed to each edit dialog as TBDivision. Each dialog action calls
' Actualizar after its modal form closes, so the grid shows the new data.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Public Class MantenimientoDivision
    Private _idmodulo As Integer
    ''' <summary>
    ''' Holds the last loaded list. Actualizar replaces it, and the edit dialogs receive it.
    ''' </summary>
    Private TB As New DataTable
    Public Property Idmodulo() As Integer
        Get
            Return _idmodulo
        End Get
        Set(ByVal value As Integer)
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

    ''' <summary>
    ''' An exception from the user check or the load is shown in AlertControl1, so it does not stop
    ''' the form from opening.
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
            TB = Division_BL.Listar_Todos("")
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' An Id_Registro of 0 opens the edit dialog for a new record. ShowDialog is modal, so Dispose
    ''' and the reload run only after the user closes it.
    ''' </summary>
    Public Sub Nuevo()
        Dim frm As New MantenimientoDivisionEdit
        frm.Id_Registro = 0
        frm.TBDivision = TB
        frm.ShowDialog()
        frm.Dispose()
        Actualizar()
    End Sub
    Public Sub Editar()
        ' The grid double-click also calls Editar. Because of this check, a hidden or disabled
        ' Edit button blocks editing by double-click as well.
        If (btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always And btnEditar.Enabled = True) Then
            ' The focused row counts as a selection only when its IDDIVISION is above zero.
            ' Otherwise an alert is shown.
            If GridView2.GetFocusedRowCellValue("IDDIVISION") > 0 Then
                Dim frm As New MantenimientoDivisionEdit
                frm.Id_Registro = GridView2.GetFocusedRowCellValue("IDDIVISION")
                frm.TBDivision = TB
                frm.ShowDialog()
                frm.Dispose()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
    Public Sub Exportar()
        ' GetTempFileName creates an empty file. The export goes to that name plus "_Division.xls"
        ' and is opened with the default program. Only the empty base file is deleted, so the
        ' exported xls file stays in the temp folder.
        Dim ArchivoBase As String = My.Computer.FileSystem.GetTempFileName
        Dim ArchivoTemp As String = ArchivoBase & "_Division.xls"
        GridView2.ExportToXls(ArchivoTemp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(ArchivoTemp)
        My.Computer.FileSystem.DeleteFile(ArchivoBase)
    End Sub


    Public Sub Auditoria()
        ' The selection is checked by IDDIVISION, but the dialog opens with the row's idauditoria
        ' value.
        If GridView2.GetFocusedRowCellValue("IDDIVISION") > 0 Then
            Dim frm As New Ver_Auditoria
            frm.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
            frm.Dispose()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Public Sub Imprimir()
    End Sub


    Private Sub MantenimientoDivision_Load(sender As Object, e As EventArgs) Handles Me.Load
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
