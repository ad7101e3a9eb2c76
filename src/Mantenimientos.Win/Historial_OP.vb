' Shows production history records between two dates in a main grid and, when a row is clicked,
' loads that row's detail into a second grid. Each query runs on a background worker. actualizar
' captures the dates and disables the toolbar, hiloDatos runs actualizar_inicio off the UI thread,
' and actualizar_fin re-enables the controls and binds TB. The detail path follows the same
' pattern through traerDetalle, hiloDetalle, traerDetalleInicio and traerDetalleFin, passing the
' row key through idDetalle. The worker methods touch no controls; they report failures only
' through msg_error and msg_error_det, which the completion methods read and reset on the UI
' thread.
Imports SPM
Imports DevExpress.XtraGrid
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Public Class Historial_OP
    Dim TB As New DataTable
    Dim TBDet As New DataTable
    ''' <summary>
    ''' fechaIni and fechaFin are copied from the date editors before the worker starts, so
    ''' actualizar_inicio reads plain fields instead of controls.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
    Dim msg_error As String 'validacion de errors en el hilo
    Dim msg_error_det As String 'validacion de errors en el hilo del detalle
    ''' <summary>
    ''' Holds the IDOT value of the focused main row, which is handed to the detail worker.
    ''' </summary>
    Dim idDetalle As Object
    Dim BLProduccion As New Produccion_BL
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub inicio()
        ' The default range runs from the first day of the current month to today, so on the 17th
        ' it covers days 1 through 17; actualizar then loads it at once because inicio runs from
        ' the form's Load handler.
        Me.deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        Me.deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub
    Public Sub exportar()

        Dim nameFile As String
        ' GetTempFileName creates a unique temporary file, and appending the suffix gives a
        ' distinct name ending in .xls, which Process.Start opens through its file association.
        nameFile = My.Computer.FileSystem.GetTempFileName() & "_historial_op.xls"
        gvPrincipal.ExportToXls(nameFile)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
        Process.Start(nameFile)

    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub actualizar()
        If Me.BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.Resources.problema)
            Return
        End If
        ' The dates are read here, before RunWorkerAsync, because the worker must not read the
        ' editors.
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnEliminar.Enabled = False
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' RunWorkerAsync returns immediately, and the grid is bound later in actualizar_fin.
        hiloDatos.RunWorkerAsync()
        gvPrincipal.BestFitColumns()
    End Sub
    Public Sub actualizar_inicio()
        Try
            ' This runs on the worker thread. Exceptions are caught into msg_error instead of
            ' propagating, so actualizar_fin still runs and re-enables the toolbar.
            TB = BLProduccion.traer_historial(fechaIni, fechaFin)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread through RunWorkerCompleted, so it can safely touch the buttons and the
    ''' grid.
    ''' </summary>
    Public Sub actualizar_fin()
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnEliminar.Enabled = True
        btnAuditoria.Enabled = True
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' On error TB is not bound, so the grid keeps the previous result. msg_error is cleared
        ' so the next refresh starts without an error.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.Resources.problema)
            msg_error = ""
            Return
        End If
        gcPrincipal.DataSource = TB
        gvPrincipal.BestFitColumns()
    End Sub
    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As Object, e As System.EventArgs) Handles gcPrincipal.Click
        traerDetalle()
    End Sub
    'esta rutina sera la que cargue el detalle principal
    Public Sub traerDetalle()
        Dim valorFocus As New Object
        ' Reads the IDOT key of the focused row, and the detail load starts only when that key
        ' holds a value.
        valorFocus = gvPrincipal.GetFocusedRowCellValue("IDOT")
        If valorFocus <> Nothing Then
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ' The grid stays disabled while the detail loads, so a second click cannot restart
            ' hiloDetalle while it is busy.
            gcPrincipal.Enabled = False
            idDetalle = valorFocus
            hiloDetalle.RunWorkerAsync()
        End If
    End Sub
    Public Sub traerDetalleInicio()
        Try
            ' Follows the same error pattern as actualizar_inicio: a failure goes to
            ' msg_error_det, so traerDetalleFin still re-enables the main grid.
            TBDet = BLProduccion.traerDetallePorID(idDetalle)
        Catch ex As Exception
            msg_error_det = ex.Message
        End Try
    End Sub
    Public Sub traerDetalleFin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        gcPrincipal.Enabled = True
        If msg_error_det <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error_det, My.Resources.Resources.problema)
            msg_error_det = ""
        Else
            ' When the query fails this binding is skipped, and the detail grid keeps showing the
            ' previously loaded detail.
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()
        End If

        ' Focus returns to the main grid after it has been re-enabled above.
        gvPrincipal.Focus()
    End Sub

    Private Sub hiloDetalle_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDetalle.DoWork
        traerDetalleInicio()
    End Sub

    Private Sub hiloDetalle_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDetalle.RunWorkerCompleted
        traerDetalleFin()
    End Sub

End Class
