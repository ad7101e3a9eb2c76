' A list screen that loads records through Almacen_BL on a BackgroundWorker into a DevExpress
' grid, and acts on the focused grid row to edit, annul, delete, export or show audit data.
' actualizar disables the toolbar, shows progress and starts hiloDatos. Its DoWork handler calls
' actualizar_inicio off the UI thread, which fills TB or stores an exception message in msg_error.
' RunWorkerCompleted then calls actualizar_fin, which re-enables the toolbar and either binds TB
' or shows the error. Dialogs opened here report a change by setting their Tag to "1", and every
' successful change ends by calling actualizar again.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class BloqueoAlmacenes

    ''' <summary>
    ''' Written on the worker thread by actualizar_inicio and read on the UI thread by
    ''' actualizar_fin, which binds it to the grid only when no error was recorded.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Nothing and "" both compare equal to "" in VB, so a field that was never assigned counts as
    ''' no error; actualizar_fin resets it after reporting.
    ''' </summary>
    Dim msg_error As String

    Dim BL As New TelviZo.BusinessLogic.Almacen_BL

#Region "Codigo IU"

    Public Sub inicio()
        ' Defaults the range to the first of the current month through today, e.g. on 15 March the
        ' editors show 1 March and 15 March.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)

        Me.actualizar()
    End Sub

    Public Sub nuevo()
        Dim plantilla As New Liquidaciones
        plantilla.ShowDialog()
        ' Reloads only when the dialog marked a change; closing it without one leaves the grid as
        ' it is.
        If plantilla.Tag = "1" Then
            Me.actualizar()
        End If
    End Sub
    Public Sub editar()
        ' editar is also reached by double-clicking the grid, so this visibility check applies to
        ' that path too.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            ' With no focused row the cell value is Nothing, and the comparison is False, so
            ' nothing opens.
            If gvPrincipal.GetFocusedRowCellValue("idpartida") <> Nothing Then
                Dim sistema As New CriteriosExteriorEdit
                sistema.Id = gvPrincipal.GetFocusedRowCellValue("idpartida")
                sistema.ShowDialog()
                If sistema.Tag = "1" Then
                    Me.actualizar()
                End If
            End If
        End If
    End Sub

    Public Sub anular()
        ' Rows whose state code is "02" are skipped without any message.
        If gvPrincipal.GetFocusedRowCellValue("CODIGO_ESTADO") <> "02" Then
            Dim objMen As New Mensaje_Confirmacion
            objMen.Titulo = "Pregunta"
            objMen.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            objMen.ShowDialog()
            If objMen.Respuesta = True Then
                ' Anula gets both the row id and its audit id; on True the grid reloads, on False
                ' it keeps its current data.
                If BL.Anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    Me.actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("idpartida") <> Nothing Then
            Dim objMen As New Mensaje_Confirmacion
            objMen.Titulo = "Pregunta"
            objMen.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            objMen.ShowDialog()
            If objMen.Respuesta = True Then
                ' Same confirm, call and reload pattern as anular, but only the row id is passed.
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idpartida")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    Me.actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Public Sub exportar()
        Dim directoritotemp As String
        ' GetTempFileName creates an empty temp file; the suffix makes a separate path ending in
        ' .xls, which the export writes and Process.Start opens in the associated program.
        directoritotemp = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(directoritotemp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(directoritotemp)
    End Sub

    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The buttons stay disabled until actualizar_fin, which keeps btnActualizar and btnBuscar from
    ''' calling RunWorkerAsync again while the worker is busy; a busy BackgroundWorker throws on a
    ''' second start.
    ''' </summary>
    Public Sub actualizar()

        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnEliminar.Enabled = False
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False

        lblProgreso.Visible = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so it touches only TB and msg_error, never controls; any
    ''' exception is caught and becomes the message shown later.
    ''' </summary>
    Public Sub actualizar_inicio()
        Try
            TB = BL.traerTodos(Nothing, Nothing)

        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the worker ends. The toolbar is restored before the error check,
    ''' so the screen is usable after a failure, and the grid keeps its previous data source in that
    ''' case.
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
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub

#End Region

#Region "Codigo Menu"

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

#End Region

#Region "Codigo Background"

    ''' <summary>
    ''' DoWork runs on a thread-pool thread and only delegates to actualizar_inicio.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    ''' <summary>
    ''' RunWorkerCompleted is raised on the thread that started the worker, here the UI thread,
    ''' which makes control updates in actualizar_fin valid.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

#End Region

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Me.actualizar()
    End Sub

    ''' <summary>
    ''' The first load starts here, so the grid fills in the background after the form opens.
    ''' </summary>
    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.inicio()
    End Sub

    ''' <summary>
    ''' Wired to DoubleClick despite its name.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        Me.editar()
    End Sub
End Class
