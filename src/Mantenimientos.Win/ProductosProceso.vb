' Shows a form listing production orders between two dates and, when the main grid is clicked, the
' products of the focused order. actualizar copies the date editors into fechaIni and fechaFin,
' disables the toolbar and starts hiloDatos. Its DoWork fills TB through Produccion_BL, and its
' completion re-enables the toolbar and then either binds TB or shows msg_error. traerDetalle
' follows the same pattern with hiloDetalle, TBDet and msg_error_detalle, and disables the main
' grid while it runs. The other buttons open forms for the focused row, keyed by its IDOT or
' idauditoria column.
Imports Mantenimientos.Win.Util
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid
Imports System.Math
Imports System.IO.Compression
''' <summary>
''' Lists production orders in a date range. The list is loaded by hiloDatos and the selected
''' order's products by hiloDetalle. hiloDatos reports failures through msg_error and hiloDetalle
''' through msg_error_detalle.
''' </summary>
Public Class ProductosProceso

    ''' <summary>
    ''' Written on the worker thread by actualizar_inicio and bound on the UI thread in
    ''' actualizar_fin, which runs only after DoWork has returned.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBDet As New DataTable
    Dim BLProduccion As New Produccion_BL
    ''' <summary>
    ''' Snapshot of the date editors taken on the UI thread, so the worker reads plain fields rather
    ''' than controls.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' Empty means the last load succeeded. VB string comparison treats Nothing as equal to "", so
    ''' the initial Nothing also counts as no error.
    ''' </summary>
    Dim msg_error As String
    Dim msg_error_detalle As String

    Public Sub inicio()
        ' The default range runs from the first of the current month to today, so on the 17th the
        ' range is the 1st through the 17th.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub
    Public Sub nuevo()
        Dim OrdenProduccionEdit As New OrdenProduccionEdit
        launchRibbon(Me.MdiParent, OrdenProduccionEdit)
    End Sub

    Public Sub editar()
        If gvPrincipal.GetFocusedRowCellValue("IDOT") <> Nothing Then
            Dim GastosFabricacion As New GastosFabricacion
            GastosFabricacion.Id = gvPrincipal.GetFocusedRowCellValue("IDOT")
            launchRibbon(Me.MdiParent, GastosFabricacion)
        End If
    End Sub

    Public Sub anular()
        ' A row whose codigo_estado is "05" skips the confirmation entirely.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta = True Then
            End If
        End If

    End Sub

    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("IDOT") <> Nothing Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta = True Then
            End If
        End If
    End Sub

    Public Sub exportar()
        ' GetTempFileName creates an empty temp file and returns its path. Appending "_datos.xls"
        ' gives a different path, which is the file the export writes.
        Dim sArchivo As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(sArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application the system associates with .xls.
        Process.Start(sArchivo)
    End Sub

    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Dim mostrar As New Ver_Auditoria
            mostrar.Id_Registro = gvPrincipal.GetFocusedRowCellValue("idauditoria")
            mostrar.ShowDialog()
        End If
    End Sub

    Public Sub Fase()
        If gvPrincipal.GetFocusedRowCellValue("IDOT") <> Nothing Then
            Dim VerOrdenProduccionFase As New OrdenProduccionFase_Edit
            VerOrdenProduccionFase.IdAuditoria = gvPrincipal.GetFocusedRowCellValue("idauditoria")
            VerOrdenProduccionFase.IdOT = gvPrincipal.GetFocusedRowCellValue("IDOT")
            VerOrdenProduccionFase.IdFase = gvPrincipal.GetFocusedRowCellValue("idfase")
            ' ShowDialog blocks, so the list is reloaded only after the phase dialog closes,
            ' picking up any changes made there.
            VerOrdenProduccionFase.ShowDialog()
            actualizar()
        End If
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()
        ' A BackgroundWorker throws InvalidOperationException if RunWorkerAsync is called while it
        ' is busy, so a second refresh is refused here instead.
        If hiloDatos.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        ' These buttons stay disabled until actualizar_fin runs. btnExportar, btnFase and
        ' btnordenservicios are not disabled here.
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnEliminar.Enabled = False
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()
        ' Because the worker is asynchronous, this fits the columns to the data already bound.
        ' actualizar_fin fits them again for the new table.
        gvPrincipal.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Every exception is caught into msg_error, so RunWorkerCompleted
    ''' never receives e.Error. On failure TB keeps the table from the previous successful load.
    ''' </summary>
    Public Sub actualizar_inicio()
        Try
            TB = BLProduccion.traerTodos(fechaIni, fechaFin)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread through RunWorkerCompleted, so touching controls is allowed here.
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

        ' When an error is shown, the grid keeps its previous data source. msg_error is then
        ' cleared so the next refresh starts out as a success.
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

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub


    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.Click
        traerDetalle()
    End Sub

    ''' <summary>
    ''' gcPrincipal is disabled until traerDetalleFin, so further clicks cannot call RunWorkerAsync
    ''' on the still-busy hiloDetalle.
    ''' </summary>
    Public Sub traerDetalle()
        If gvPrincipal.GetFocusedRowCellValue("IDOT") <> Nothing Then
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            gcPrincipal.Enabled = False
            hiloDetalle.RunWorkerAsync()
        End If
    End Sub

    Public Sub traerDetalleInicio()
        Try
            ' The IDOT is taken from the focused row while the worker runs. The main grid is
            ' disabled in the meantime, so focus stays on the row that was clicked.
            TBDet = BLProduccion.traerDetallePorID(gvPrincipal.GetFocusedRowCellValue("IDOT"))
        Catch ex As Exception
            ' Failures leave TBDet holding the previous order's detail, and the message is
            ' reported by traerDetalleFin.
            msg_error_detalle = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after hiloDetalle finishes. It re-enables the main grid before binding
    ''' or reporting.
    ''' </summary>
    Public Sub traerDetalleFin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        gcPrincipal.Enabled = True
        If msg_error_detalle <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error_detalle, My.Resources.problema)
            msg_error_detalle = ""
        Else
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()
        End If
        ' Focus goes back to the main grid once it is enabled again, so keyboard navigation
        ' continues from the chosen order.
        gvPrincipal.Focus()
    End Sub


    Private Sub hiloDetalle_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDetalle.DoWork
        traerDetalleInicio()
    End Sub

    Private Sub hiloDetalle_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDetalle.RunWorkerCompleted
        traerDetalleFin()
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFase.ItemClick
        Fase()
    End Sub

    Private Sub btnordenservicios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnordenservicios.ItemClick
        ' IDOT only gates whether the form opens. The Tran_Orden_Compra_Edit form receives no
        ' value from the focused row.
        If gvPrincipal.GetFocusedRowCellValue("IDOT") <> Nothing Then
            Dim OrdenServicio As New Tran_Orden_Compra_Edit
            launchRibbon(Me.MdiParent, OrdenServicio)

        End If
    End Sub
End Class
