' Shows port records in a grid and manages them through dialogs, loading the data on a
' BackgroundWorker so the form stays responsive. actualizar disables the toolbar and starts
' hiloDatos. DoWork runs actualizar_inicio, which fills TB or stores the exception text in
' msg_error. RunWorkerCompleted runs actualizar_fin, which re-enables the toolbar and then either
' binds TB or reports the error. PuertoEdit dialogs set Tag to "1" after a change, and that
' triggers a reload.
Imports System.ComponentModel
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class Puerto
    ''' <summary>
    ''' Written on the worker thread and read on the UI thread only after the worker completes.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' An empty value means the last load succeeded; in VB, Nothing compares equal to "", so a
    ''' fresh form passes the check in actualizar_fin.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New Puerto_BL

    Public Sub inicio()
        actualizar()
    End Sub

    Public Sub nuevo()
        Dim Frm As New PuertoEdit
        Frm.ShowDialog()
        ' The dialog sets Tag to "1" when it changed data, so closing it without a change skips
        ' the reload.
        If Frm.Tag = "1" Then
            actualizar()
        End If
    End Sub
    Public Sub editar()
        ' Double-clicking the grid also routes here, so this check also blocks double-click edits
        ' while a reload has the button disabled.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always AndAlso btnEditar.Enabled Then
            ' Stops the edit when no row is focused or the focused row has no id.
            If gvPrincipal.GetFocusedRowCellValue("idpuerto") <> Nothing Then
                Dim frm As New PuertoEdit
                frm.Id = gvPrincipal.GetFocusedRowCellValue("idpuerto")
                frm.ShowDialog()
                If frm.Tag = "1" Then
                    actualizar()
                End If
            End If
        End If

    End Sub
    Public Sub anular()
        ' Rows whose codigo_estado is "02" skip the confirmation and the BL call entirely.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "02" Then
            Dim Frm As New Mensaje_Confirmacion
            Frm.Titulo = "Pregunta"
            Frm.Mensaje = "¿Esta seguro de anular el registro " & gvPrincipal.GetFocusedRowCellValue("concepto") & "?"
            Frm.ShowDialog()
            If Frm.Respuesta Then
                ' The BL receives both the record id and its audit id, and a True result means the
                ' annulment went through.
                If BL.anular(gvPrincipal.GetFocusedRowCellValue("idpuerto"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Public Sub eliminar()

    End Sub
    Public Sub exportar()
        ' GetTempFileName creates an empty temp file, and adding the suffix gives a separate path,
        ' so the export writes a new .xls beside it.
        Dim pathTempExcel As String = My.Computer.FileSystem.GetTempFileName() + "_datos.xls"
        gvPrincipal.ExportToXls(pathTempExcel)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file in whatever application the shell associates with .xls.
        Process.Start(pathTempExcel)
    End Sub
    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Dim Frm As New Ver_Auditoria
            Frm.Id_Registro = gvPrincipal.GetFocusedRowCellValue("idauditoria")
            Frm.ShowDialog()
        End If
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()
        ' Disabling these buttons prevents a second RunWorkerAsync while the worker is busy, which
        ' would throw; Export and Exit stay enabled.
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnEliminar.Enabled = False
        btnAuditoria.Enabled = False
        btnActualizar.Enabled = False
        lblProgreso.Visible = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub actualizar_inicio()
        ' Runs on the worker thread, so it touches no controls and turns any exception into
        ' msg_error.
        Try
            TB = BL.traerTodos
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
        btnActualizar.Enabled = True
        lblProgreso.Visible = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' On failure the grid keeps its previous data source, and msg_error is reset so the next
        ' load starts clean.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()

        End If

    End Sub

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
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub
    ''' <summary>
    ''' Raised back on the UI thread, so actualizar_fin can update the controls directly.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs)
        actualizar()
    End Sub

    ''' <summary>
    ''' The first load starts as soon as the form opens.
    ''' </summary>
    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
End Class
