' Lists promotion-engine records for a date range in a grid and offers new, edit, annul, delete,
' audit and Excel export actions on the focused row. Loading runs in three steps: actualizar
' disables the toolbar and copies the dates on the UI thread, actualizar_inicio queries through BL
' on the hiloDatos worker, and actualizar_fin re-enables the toolbar and binds or reports on the
' UI thread. The fields TB, msg_error and the two dates are the only channel between those steps.
' Each action that changes data calls actualizar afterwards so the grid reflects it.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Promociones

    ''' <summary>
    ''' Holds the last query result; if a query fails it is left unchanged and is not rebound.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' Set by the worker on failure and cleared by actualizar_fin; while unset it compares equal to
    ''' "" in VB, so the first load binds the table.
    ''' </summary>
    Private msg_error As String
    ''' <summary>
    ''' Date range read on the UI thread in actualizar and used by the worker.
    ''' </summary>
    Private fecha_inicio As Object
    Private fecha_fin As Object
    ''' <summary>
    ''' One instance serves both the worker-thread query and the UI-thread annul and delete calls.
    ''' </summary>
    Private BL As New TelviZo.BusinessLogic.MotorPromociones_BL
#Region "Procedimientos"

    Public Sub inicio()
        ' The default range runs from the first of the current month to today, so on day 17 it
        ' covers days 1 to 17.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub

    Public Sub nuevo()
        Dim fdoc As New Liquidaciones
        fdoc.ShowDialog()
        ' The dialogs report a change by setting Tag to "1"; any other value means cancel, and the
        ' grid is not reloaded.
        If fdoc.Tag = "1" Then
            actualizar()
        End If
    End Sub

    Public Sub editar()

        ' Double-clicking the grid also comes through here, so hiding btnEditar disables both ways
        ' of editing.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If gvPrincipal.GetFocusedRowCellValue("IDMOTOR") <> Nothing Then
                Dim fdoc As New MotorPromocionesEdit
                fdoc.Id = CInt(gvPrincipal.GetFocusedRowCellValue("IDMOTOR"))
                fdoc.ShowDialog()
                If fdoc.Tag = "1" Then
                    actualizar()
                End If
            End If
        End If
    End Sub

    Public Sub anular()

        ' Rows whose CODIGO_ESTADO is "02" are skipped silently, with no prompt.
        If gvPrincipal.GetFocusedRowCellValue("CODIGO_ESTADO") <> "02" Then

            Dim f As New Mensaje_Confirmacion
            f.Titulo = "Pregunta"
            f.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            f.ShowDialog()
            If f.Respuesta = True Then
                ' Annulment is keyed by idpartida and IDAUDITORIA, not by IDMOTOR as edit and
                ' delete are.
                If BL.Anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.Resources.problema)
                End If
            End If
        End If

    End Sub

    Public Sub eliminar()

        If gvPrincipal.GetFocusedRowCellValue("IDMOTOR") <> Nothing Then
            Dim f As New Mensaje_Confirmacion
            f.Titulo = "Pregunta"
            f.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            f.ShowDialog()
            If f.Respuesta = True Then
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("IDMOTOR")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.Resources.problema)
                End If
            End If
        End If

    End Sub

    Public Sub exportar()
        Dim _temp_archivo As String
        Dim myFiles As String
        ' A random name in the temp folder gives a unique path, and the suffix ends it in .xls,
        ' so the shell opens it with the spreadsheet program.
        _temp_archivo = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) & "_datos.xls"
        myFiles = _temp_archivo
        ' The grid view exports the rows as currently filtered and sorted.
        gvPrincipal.ExportToXls(myFiles)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
        ' Opening the path hands the file to whatever program the shell associates with .xls; the
        ' temp file is not removed afterwards.
        System.Diagnostics.Process.Start(myFiles)
    End Sub


    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA") <> Nothing Then
            Dim f As New Ver_Auditoria
            f.Id_Registro = CInt(gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA"))
            f.ShowDialog()
        End If
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()
        ' Disabling every refresh trigger keeps RunWorkerAsync from being called while the worker
        ' is busy, which BackgroundWorker rejects with an exception.
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnEliminar.Enabled = False
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False

        lblProgreso.Visible = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        fecha_inicio = deFechaInicio.EditValue
        fecha_fin = deFechaFin.EditValue
        hiloDatos.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so it reads only the copied dates and must not touch controls; an
    ''' exception is caught into msg_error so actualizar_fin can report it on the UI thread.
    ''' </summary>
    Public Sub actualizar_inicio()
        Try
            Me.TB = BL.traerTodos(fecha_inicio, fecha_fin)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs through RunWorkerCompleted on the UI thread, so touching controls and binding TB here
    ''' is allowed.
    ''' </summary>
    Public Sub actualizar_fin()
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnEliminar.Enabled = True
        btnAuditoria.Enabled = True
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True

        lblProgreso.Visible = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.Resources.problema)
            ' Clearing the message keeps the next successful refresh from being reported as an
            ' error.
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub


#End Region

#Region "Controles"

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    ''' <summary>
    ''' The handler names differ from the control names; the Handles clauses decide which events
    ''' they receive.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Despite its name this handles DoubleClick and routes it to the same edit path as the toolbar
    ''' button.
    ''' </summary>
    Private Sub gcPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub

#End Region

End Class
