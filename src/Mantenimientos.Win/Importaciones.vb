' A WinForms list screen for import records that loads them into a grid for a date range and lets
' the user create, edit, export and reactivate them. actualizar disables the toolbar and starts
' the hiloDatos background worker. Its DoWork runs actualizar_inicio, which stores either the
' result table in TB or an exception message in msg_error. RunWorkerCompleted then runs
' actualizar_fin, which re-enables the controls and either shows the error or binds TB to the
' grid. Actions that may change data call actualizar again afterwards.
Imports System.IO.Path
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.ComponentModel
Imports Reportes.Win
Public Class Importaciones

    ''' <summary>
    ''' TB and msg_error are written on the worker thread in actualizar_inicio and read on the UI
    ''' thread in actualizar_fin, once the worker has completed.
    ''' </summary>
    Private TB As New DataTable
    Dim msg_error As String
    Dim BLImportaciones As New Importaciones_BL

    Public Sub inicio()
        ' The default range runs from a fixed start date through today, so the first load covers
        ' all records in that span.
        deFechaInicio.EditValue = New Date(2010, 1, 1)
        ' Today is rebuilt from year, month and day, so the time of day is dropped.
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub
    Public Sub nuevo()
        ' ShowDialog blocks until the editor closes, and the grid is refreshed whether or not
        ' anything was saved.
        Dim x As New ImportacionesEdit
        x.ShowDialog()
        actualizar()
    End Sub
    Public Sub editar()
        ' With no focused row the cell value is Nothing, so nothing opens.
        If gvPrincipal.GetFocusedRowCellValue("idimportacion") <> Nothing Then
            Dim x As New ImportacionesEdit
            x.Id = gvPrincipal.GetFocusedRowCellValue("idimportacion")
            x.ShowDialog()
            actualizar()
        End If
    End Sub
    Public Sub anular()

        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim ds As New Mensaje_Confirmacion
        End If
    End Sub


    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
            Dim ds As New Mensaje_Confirmacion

        End If
    End Sub

    Public Sub exportar()
        ' GetTempFileName creates a temp file and returns its path. The suffix makes this a
        ' different path ending in .xls, so Process.Start opens it with the program registered for
        ' that extension.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName() + "_datos.xls"
        gvPrincipal.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        Process.Start(archivo)
    End Sub

    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Dim x As New Ver_Auditoria
            x.ShowDialog()
        End If
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Every control that could start another query is disabled first, because RunWorkerAsync
    ''' throws while the worker is still busy.
    ''' </summary>
    Public Sub actualizar()
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnEliminar.Enabled = False
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        btnActivar.Enabled = False
        gcPrincipal.Enabled = False
        lblProgreso.Visible = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()
        ' Reports 0 so the progress label shows "0" while the query runs. The ProgressChanged
        ' handler writes the number into lblProgreso.
        hiloDatos.ReportProgress(0)
    End Sub

    Public Sub actualizar_inicio()
        ' Catching here keeps exceptions off the worker, so completion always reaches
        ' actualizar_fin with either a fresh TB or a message.
        Try
            TB = BLImportaciones.traerImportaciones(deFechaInicio.EditValue, deFechaFin.EditValue)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub actualizar_fin()
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnEliminar.Enabled = True
        btnAuditoria.Enabled = True
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        btnActivar.Enabled = True
        gcPrincipal.Enabled = True
        lblProgreso.Visible = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' A non-empty msg_error means the query failed. On failure the grid keeps its previous
        ' data, and the message is cleared so the next refresh is not treated as failed.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub

#Region "EVENTOS CONTROLES"


    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub
    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub
    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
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

    ''' <summary>
    ''' Runs on a thread-pool thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub hiloDatos_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles hiloDatos.ProgressChanged
        lblProgreso.Text = e.ProgressPercentage
    End Sub


    ''' <summary>
    ''' Raised back on the UI thread, so actualizar_fin can touch controls safely.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub


#End Region


    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    ''' <summary>
    ''' inicio sets the date edits before the first query, because actualizar_inicio reads them.
    ''' </summary>
    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnActivar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActivar.ItemClick
        ' Only state code "15" can be reactivated. After confirmation the state is set to "01"
        ' using the row's import and audit ids. The grid is refreshed only when cambiarEstado
        ' returns True, and a False result shows nothing.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") = "15" Then 'INACTIVO
            Dim ms = New Mensaje_Confirmacion()
            ms.Titulo = "Pregunta"
            ms.Mensaje = "Esta seguro de Activar la Importación N° " & gvPrincipal.GetFocusedRowCellValue("numero_importacion")
            ms.ShowDialog()
            If ms.Respuesta Then
                If BLImportaciones.cambiarEstado(gvPrincipal.GetFocusedRowCellValue("idimportacion"), gvPrincipal.GetFocusedRowCellValue("idauditoria"), "01", "CAMBIO AL ESTADO ACTIVO") Then
                    AlertControl1.Show(Me, "Éxito", "Se activó la importación.", "", My.Resources.ok)
                    actualizar()
                End If

            End If
        Else
            AlertControl1.Show(Me, "Denegado", "No puede activar una Importación en el estado " & gvPrincipal.GetFocusedRowCellValue("estado") & ".", "", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking the grid edits the focused row, the same as the Editar button.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
End Class
