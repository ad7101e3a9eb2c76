' Loads a cost table for one product code on a background worker and shows it in a grid, with
' export of the grid to Excel and an audit viewer for the focused row. Loading the form calls
' inicio, which calls actualizar; that disables the refresh button, shows the progress item and
' starts hiloDatos. On the worker thread, actualizar_inicio fills TB or records msg_error. When
' the worker completes, actualizar_fin runs, restores the controls and binds TB to the grid unless
' an error was recorded.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports System.ComponentModel

Public Class CostoPorProducto

    ''' <summary>
    ''' Written on the worker thread and read in actualizar_fin, so it holds the latest query result
    ''' between those two steps.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Set when the query fails; a non-empty value makes actualizar_fin show an alert and skip
    ''' binding, after which it is cleared.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' Must be assigned before the form loads, because Load starts the first query with this code.
    ''' </summary>
    Private _codigo_producto As String
    Public Property Codigo_producto() As String
        Get
            Return _codigo_producto
        End Get
        Set(ByVal value As String)
            _codigo_producto = value
        End Set
    End Property

    Public Sub inicio()
        actualizar()
    End Sub

    Public Sub nuevo()
        If (gvPrincipal.GetFocusedRowCellValue("") <> Nothing) Then

        End If
    End Sub

    Public Sub editar()
        If (gvPrincipal.GetFocusedRowCellValue("") <> Nothing) Then

        End If

    End Sub

    Public Sub anular()
        If (gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05") Then
            Dim frm As New Mensaje_Confirmacion
        End If

    End Sub

    Public Sub eliminar()
        If (gvPrincipal.GetFocusedRowCellValue("") <> Nothing) Then
            Dim frm As New Mensaje_Confirmacion
        End If

    End Sub

    ''' <summary>
    ''' GetTempFileName creates an empty unique file; deleting it and appending a suffix gives a
    ''' free path such as tmp1A.tmp_datos.xls, which is then opened with its associated program.
    ''' </summary>
    Public Sub exportar()
        Dim stempFolder As String = My.Computer.FileSystem.GetTempFileName
        My.Computer.FileSystem.DeleteFile(stempFolder)
        stempFolder = stempFolder + "_datos.xls"

        gvPrincipal.ExportToXls(stempFolder)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(stempFolder)
    End Sub

    Public Sub auditoria()
        ' Opens the audit viewer only when the focused row has an idauditoria value, which is
        ' passed on as an Integer.
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Dim frm As New Ver_Auditoria
            frm.Id_Registro = CInt(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
            frm.ShowDialog()
        End If
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()
        Try
            ' Keeping the button disabled while the worker runs prevents a second RunWorkerAsync
            ' call, which BackgroundWorker rejects while busy.
            btnActualizar.Enabled = False
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

            hiloDatos.RunWorkerAsync()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so it touches no controls and reports failure only through
    ''' msg_error.
    ''' </summary>
    Public Sub actualizar_inicio()
        Try
            TB = ConsultasStock_BL.costoPorProducto(Codigo_producto)

        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the worker finishes and re-enables the button before checking for errors, so a
    ''' failed query still leaves refresh usable.
    ''' </summary>
    Public Sub actualizar_fin()
        btnActualizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            ' On error the grid keeps its previous data source.
            Exit Sub
        End If

        gcPrincipal.DataSource = TB
        ' Resizes the columns to fit the newly bound rows.
        gvPrincipal.BestFitColumns()

    End Sub

    'EVENTO DE BOTONES
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub hiloDatos_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles hiloDatos.ProgressChanged
        Dim t As String = e.ProgressPercentage
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        actualizar()
    End Sub

    ''' <summary>
    ''' Each opening of the form runs the query once for the current Codigo_producto.
    ''' </summary>
    Private Sub CostoPorProducto_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

End Class
