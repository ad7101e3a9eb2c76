' Lists consignment parameter records in a DevExpress grid for a date range and lets the user
' create, edit, void, delete, export and audit them. Loading runs on a BackgroundWorker:
' actualizar locks the UI and starts it, actualizar_inicio fetches on the worker thread, and
' actualizar_fin unlocks the UI and binds the result. The fields TB and msg_error carry data and
' errors from the worker thread to the UI thread. Every action that changes data ends by calling
' actualizar, so the grid is always reloaded from the business layer.
Imports TelviZo.BusinessLogic

Public Class ConsignacionParametros
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Replaced on each load by actualizar_inicio; it is read only in actualizar_fin after the
    ''' worker completes.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Set on the worker thread when the fetch fails and cleared after it is shown; a non-empty
    ''' value makes actualizar_fin skip rebinding the grid.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New ConsignacionParametros_BL

    Public Sub inicio()
        actualizar()
    End Sub
    Public Sub nuevo()
        Dim f As New ConsignacionParametrosEdit
        f.ShowDialog()
        ' The edit dialog sets its Tag to "1" when it changed data, so the grid reloads only in
        ' that case.
        If f.Tag = "1" Then actualizar()
    End Sub
    Public Sub editar()
        ' Editing, including by double-click, proceeds only when the Edit bar button's Visibility
        ' is 0, so hiding that button also blocks editing.
        If btnEditar.Visibility = 0 Then
            If gvPrincipal.GetFocusedRowCellValue("idconsignacion_parametro") <> Nothing Then
                Dim f As New ConsignacionParametrosEdit
                f.Id = gvPrincipal.GetFocusedRowCellValue("idconsignacion_parametro")
                f.ShowDialog()
                If f.Tag = "1" Then actualizar()
            End If
        End If
    End Sub
    Public Sub anular()
        ' Voiding needs a focused row with an id, and is refused for rows whose codigo_estado is
        ' "05".
        If gvPrincipal.GetFocusedRowCellValue("idconsignacion_parametro") <> Nothing AndAlso gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim f As New Mensaje_Confirmacion
            f.Titulo = "Pregunta"
            f.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("idconsignacion_parametro") & "?"
            f.ShowDialog()
            If f.Respuesta Then
                ' The audit id from the same row is passed with the record id; the Boolean result
                ' picks the success or denial alert.
                If BL.anula(gvPrincipal.GetFocusedRowCellValue("idconsignacion_parametro"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("idconsignacion_parametro") <> Nothing Then
            Dim f As New Mensaje_Confirmacion
            f.Titulo = "Pregunta"
            f.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("idconsignacion_parametro") & "?"
            f.ShowDialog()
            If f.Respuesta Then
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idconsignacion_parametro")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Public Sub exportar()
        ' GetTempFileName creates a temp file and returns its path; appending "_datos.xls" gives a
        ' separate path such as X.tmp_datos.xls for the export.
        Dim nombreArchivo As String = My.Computer.FileSystem.GetTempFileName + "_datos.xls"
        gvPrincipal.ExportToXls(nombreArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, " & _
                           "elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application Windows associates with .xls.
        System.Diagnostics.Process.Start(nombreArchivo)
    End Sub
    Public Sub auditoria()
        ' The audit viewer needs the focused row's idauditoria; with no value, only an alert is
        ' shown.
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub actualizar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' Inputs and bar buttons are disabled until actualizar_fin runs, because RunWorkerAsync
        ' throws if the worker is already busy.
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()
    End Sub
    Public Sub bloqueaBotones(ByVal sw As Boolean)
        ' Only editor and button types, plus the search user control, inside GroupControl1 are
        ' toggled; other controls keep their state.
        For Each bt In GroupControl1.Controls
            If TypeOf bt Is DevExpress.XtraEditors.LookUpEdit _
            Or TypeOf bt Is DevExpress.XtraEditors.SimpleButton _
            Or TypeOf bt Is DevExpress.XtraEditors.DateEdit _
            Or TypeOf bt Is DevExpress.XtraEditors.SpinEdit _
            Or TypeOf bt Is DevExpress.XtraEditors.TextEdit Then
                bt.enabled = sw
            End If
            If TypeOf bt Is UC_Buscador_Nuevo Then
                bt.enabled = sw
            End If
        Next
        For Each item In BarManager1.Items
            If TypeOf item Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Bar buttons with a non-empty Tag are skipped, so their enabled state is
                ' controlled elsewhere.
                If item.tag = "" Then item.enabled = sw
            End If
        Next
    End Sub
    Public Sub actualizar_inicio()
        ' Runs on the worker thread, so it touches no controls; any exception is kept as text for
        ' the UI thread to report.
        Try
            ' The date editors' EditValue objects are passed unchanged as the range bounds.
            TB = BL.traerTodos(deFechaInicio.EditValue, deFechaFin.EditValue)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        ' On error the previous data stays bound and msg_error is reset so the next load starts
        ' clean.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            ' Column widths are refitted after each rebind because the new data may be wider or
            ' narrower.
            Me.gvPrincipal.BestFitColumns()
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
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub
    ''' <summary>
    ''' Raised on the UI thread, so actualizar_fin can safely update controls.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs)
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The first load uses whatever dates the editors hold when the form opens.
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub

    Private Sub btnBuscar_Click_1(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
End Class
