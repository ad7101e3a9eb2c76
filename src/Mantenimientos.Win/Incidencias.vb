' Lists incidents recorded between two dates in a grid and shows the focused incident's screenshot
' and exception details in side fields. Loading runs on a background worker: the date range is
' copied from the editors into fields first, the worker fetches into TB or stores an error, and
' the completion handler re-enables the toolbar and binds or reports. Export writes the grid to an
' .xls file in the temp folder and opens it.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel

''' <summary>
''' Incident browser. Data loads on hiloDatos: actualizar starts it, actualizar_inicio does the
''' fetch and actualizar_fin applies the result. fecha_inicio and fecha_fin carry the date range to
''' the worker, and TB and msg_error carry the result back.
''' </summary>
Public Class Incidencias

#Region "Declraciones"
    ''' <summary>
    ''' Replaced on each successful fetch. If a fetch fails it keeps the previous table.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Set by the worker when the fetch throws. Cleared after it is shown so the next load starts
    ''' without it.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' fecha_inicio and fecha_fin are copied from the editors on the UI thread, so the worker never
    ''' reads controls.
    ''' </summary>
    Dim fecha_inicio As Object
    Dim fecha_fin As Object
#End Region

#Region "Programador"

    Sub inicio()
        ' The default range runs from the first of the current month to today, so a form opened on
        ' the 17th covers days 1 through 17.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub

    Sub nuevo()
    End Sub

    Sub editar()
        ' Editing only reloads the list when a row with a ticket is focused.
        If gvPrincipal.GetFocusedRowCellValue("ticket") <> Nothing Then
            actualizar()
        End If
    End Sub

    Sub anular()
        ' The confirmation is skipped for rows whose state code is "05".
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim msg = New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta = True Then

            End If
        End If

    End Sub

    Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("ticket") <> Nothing Then
            Dim msg = New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta = True Then

            End If
        End If
    End Sub

    Sub exportar()
        ' GetTempFileName creates a temp file. Appending the suffix yields a new path, and that
        ' path is the file that gets exported.
        Dim p As String = My.Computer.FileSystem.GetTempFileName() + "_datos.xls"
        gvPrincipal.ExportToXls(p)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application the system associates with .xls.
        Process.Start(p)
    End Sub

    Sub auditoria()
        ' Opens the audit viewer modally for the focused row's audit id.
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Dim frm = New Ver_Auditoria
            frm.Id_Registro = gvPrincipal.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
        End If
    End Sub

    Sub salir()
        Me.Close()
    End Sub

    Sub actualizar()
        ' Disabling every button that can call actualizar keeps RunWorkerAsync from being called
        ' while the worker is still busy, which BackgroundWorker rejects with an exception.
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnEliminar.Enabled = False
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' These values are captured before the worker starts. Edits made during a load do not
        ' affect it.
        fecha_inicio = deFechaInicio.EditValue
        fecha_fin = deFechaFin.EditValue
        hiloDatos.RunWorkerAsync()
    End Sub

    Sub actualizar_inicio()
        Try
            ' Runs on the worker thread, so it must only touch fields, never controls.
            TB = Incidencia_BL.traerIncidencias(fecha_inicio, fecha_fin)

        Catch ex As Exception
            ' The exception is stored instead of rethrown, so RunWorkerCompleted always reaches
            ' actualizar_fin.
            msg_error = ex.Message
        End Try
    End Sub

    Sub actualizar_fin()
        ' Runs on the UI thread after the worker finishes, whether the fetch succeeded or failed.
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnEliminar.Enabled = True
        btnAuditoria.Enabled = True
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' On error the grid keeps showing the previously bound table.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            ' Column widths are refitted after each rebind to suit the new data.
            gvPrincipal.BestFitColumns()
        End If
    End Sub

#End Region

#Region "Eventos"

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    ''' <summary>
    ''' DoWork runs on a thread-pool thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    ''' <summary>
    ''' RunWorkerCompleted is raised on the form's thread.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As System.Object, e As System.EventArgs) Handles gcPrincipal.Click
        ' Clicking the grid fills the detail panel from the focused row. The image column goes to
        ' the picture editor. Rows without an incident id leave the previous details in place.
        If gvPrincipal.GetFocusedRowCellValue("idincidencia") <> Nothing Then
            'Cargamos la imagen y los datos'
            pePantalla.EditValue = gvPrincipal.GetFocusedRowCellValue("imagen")
            txtIP.EditValue = gvPrincipal.GetFocusedRowCellValue("ip")
            txtUsuario.EditValue = gvPrincipal.GetFocusedRowCellValue("codigo_usuario")
            txtPC.EditValue = gvPrincipal.GetFocusedRowCellValue("maquina")
            txtException.EditValue = gvPrincipal.GetFocusedRowCellValue("stack_trace")
            txtTargetSite.EditValue = gvPrincipal.GetFocusedRowCellValue("target_site")
            txtMessage.EditValue = gvPrincipal.GetFocusedRowCellValue("message")
        End If
    End Sub
#End Region


End Class
