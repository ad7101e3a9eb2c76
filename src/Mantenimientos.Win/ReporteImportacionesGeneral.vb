' Shows a grid of import details that is loaded in the background and offers buttons to refresh
' it, open create and edit dialogs, export it to Excel and show audit data. A refresh shows the
' progress item and disables the buttons, then starts hiloDatos. Its DoWork handler fills the
' shared TB and msg_error fields, and its completion handler restores the buttons and either binds
' TB to the grid or shows the error. Dialogs that set their Tag to "1" trigger a new refresh.
Imports TelviZo.BusinessLogic
Public Class ReporteImportacionesGeneral
    Dim TB As New DataTable
    Dim msg_error As String
    Dim BL As New Importaciones_BL
    
    Public Sub inicio()
        actualizar()
    End Sub

    Public Sub nuevo()
        Dim frm = New Liquidaciones
        frm.ShowDialog()

        ' A Tag of "1" is the dialog's signal that data changed, so the grid is reloaded only
        ' then.
        If frm.Tag = "1" Then
            actualizar()
        End If
    End Sub
    Public Sub editar()

        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
                Dim frm = New CriteriosExteriorEdit
                frm.Id = gvPrincipal.GetFocusedRowCellValue("")
                frm.ShowDialog()
                If frm.Tag = "1" Then
                    actualizar()
                End If
            End If
        End If
    End Sub
    Public Sub exportar()

        ' The suffix is appended to a temp file name that already exists, so a new path ending in
        ' .xlsx is written rather than the empty temp file.
        Dim strArchivo = My.Computer.FileSystem.GetTempFileName + "_ImportacionesGeneral.xlsx"
        gvPrincipal.ExportToXlsx(strArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever program the system associates with .xlsx.
        System.Diagnostics.Process.Start(strArchivo)

    End Sub

    Public Sub auditoria()
        ' The audit id comes from the focused row; with no focused row the value is Nothing and
        ' the warning is shown instead.
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

#Region "Procesos con Hilos"

    Public Sub actualizar()

        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)

        ' RunWorkerAsync throws if the worker is still busy, so the buttons are disabled first to
        ' keep a second run from starting.
        hiloDatos.RunWorkerAsync()


    End Sub

    Public Sub bloqueaBotones(sw As Boolean)

        ' Only large bar buttons whose Tag is empty are switched; a button given any Tag keeps its
        ' own enabled state.
        For Each objeto In BarManager1.Items
            If TypeOf (objeto) Is DevExpress.XtraBars.BarLargeButtonItem Then
                If objeto.tag = "" Then objeto.enabled = sw
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and touches no controls; it hands back its result only through TB
    ''' or msg_error.
    ''' </summary>
    Public Sub actualizar_inicio()
        Try
            TB = BL.traerDetalleImportaciones()
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the worker finishes, on the UI thread, so the controls can be updated here.
    ''' </summary>
    Public Sub actualizar_fin()

        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)

        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' Cleared so that the next refresh does not show the same error again.
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB

            For Each columna As DevExpress.XtraGrid.Columns.GridColumn In gvPrincipal.Columns
                If columna.FieldName = "Cantidad" Then
                    columna.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    ' For example, 1234.5 displays as 1234.50.
                    columna.DisplayFormat.FormatString = "#.00"
                End If
            Next

            gvPrincipal.BestFitColumns()

        End If

    End Sub

#End Region

#Region "Botones implementados"
    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick

    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick

    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

#End Region

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs)
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' A double click on the grid opens the same edit path as the Edit button, including its
    ''' visibility check.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
End Class
