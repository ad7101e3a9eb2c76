' Loads cost-adjustment code rows from BL.codigosCostoAjuste for the selected warehouse and date
' range, and shows them in a grid that can be exported or used to open a KardexProducto form. The
' query runs on the hiloDatos background worker. actualizar disables the triggers and shows
' progress. actualizar_inicio fills TB or stores the exception text in msg_error. actualizar_fin,
' raised on completion, restores the controls and then either reports the error or binds TB. TB
' and msg_error are the state handed from the worker to the completion step.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraBars
Imports System.Data.OleDb
Imports TelviZo

Public Class CodigosAjusteCosto
    ''' <summary>
    ''' Written on the worker thread and read in actualizar_fin after completion; if the query
    ''' throws, it keeps the previous result.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Empty means the last query succeeded; actualizar_fin clears it after reporting, so the next
    ''' run starts clean.
    ''' </summary>
    Dim msg_error As String
    Private BL As New AuditoriaInventarios_BL
    Public Sub inicio()
        ' The default range runs from January 1 of the current year through today.
        deFechaInicio.EditValue = New Date(Now.Year, 1, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        cbAlmacen.Properties.DataSource = BusinessLogic.Almacen_BL.Lista_CB_Externo(False, "", 0)
    End Sub

    Public Sub exportar()
        ' GetTempFileName creates a unique temp file; appending the suffix yields a distinct path
        ' that ExportToXls writes and Process.Start opens with the program associated with .xls.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName + "_datos.xls"
        gvPrincipal.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(archivo)
    End Sub
    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(CInt(gvPrincipal.GetFocusedRowCellValue("idauditoria")))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub actualizar()
        ' Without a warehouse the worker is never started, so the buttons stay enabled.
        If cbAlmacen.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar al menos un almacén.", "", My.Resources.problema)
        Else
            ' Disabling both triggers keeps RunWorkerAsync from being called while the worker is
            ' still busy, which BackgroundWorker rejects with an exception.
            btnBuscar.Enabled = False
            btnActualizar.Enabled = False
            lblProgreso.Visible = True
            beProgreso.Visibility = BarItemVisibility.Always
            hiloDatos.RunWorkerAsync()
        End If
    End Sub
    Public Sub actualizar_inicio()
        Try
            ' Exceptions are caught here rather than escaping the worker, so actualizar_fin can
            ' show the message on the UI thread.
            TB = BL.codigosCostoAjuste(deFechaInicio.EditValue, deFechaFin.EditValue, cbAlmacen.EditValue)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub actualizar_fin()
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        lblProgreso.Visible = False
        beProgreso.Visibility = BarItemVisibility.Never
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub


    Private Sub btnExportar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As ItemClickEventArgs)
        auditoria()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Call actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call inicio()
    End Sub

    Private Sub btnVerKardex_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVerKardex.ItemClick
        Call Kardex_Producto()
    End Sub
    Sub Kardex_Producto()
        Dim Kardex As New KardexProducto
        ' The focused row must carry a product code; its warehouse and product code become the
        ' filters of the new form.
        If gvPrincipal.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Kardex.MdiParent = Me.MdiParent

            Kardex.Codigo_Almacen = gvPrincipal.GetFocusedRowCellValue("idalmacen")
            Kardex.Id_Registro = gvPrincipal.GetFocusedRowCellValue("codigo_producto")
            Dim fecha As Date = deFechaFin.EditValue
            ' The kardex starts on January 1 of the end date's year, so an end date late in a year
            ' still covers the whole year to that day.
            Kardex.Fecha_Ini = CDate("01/01/" & fecha.Year)
            Kardex.Fecha_Fin = fecha
            Kardex.Costos = True
            If Kardex.Visible Then
                Kardex.Focus()
                Kardex.Cargar_Datos()
            Else
                Kardex.Show()
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
