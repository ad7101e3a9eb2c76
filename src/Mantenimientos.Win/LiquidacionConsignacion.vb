' Shows consignment settlements for a date range, the company set in the application settings and
' a selected supplier, and loads the detail lines of whichever settlement row is clicked. Each
' load runs on its own BackgroundWorker. hiloDatos fills TB through actualizar_inicio and then
' hands off to actualizar_fin. BackgroundWorker1 fills TBDet through detalle_inicio and then hands
' off to detalle_fin. Each worker passes its failure text through a string field that the
' completion handler shows and resets, and the create and void paths end by calling actualizar.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports TelviZo.BusinessEntities
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid
Imports System
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base

Public Class LiquidacionConsignacion

    ''' <summary>
    ''' Settlement list; each list load replaces the whole table rather than refilling it.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Detail lines of the focused settlement; each detail load replaces the table, and each list
    ''' reload empties it.
    ''' </summary>
    Dim TBDet As New DataTable
    Dim TBTemp As New DataTable
    ''' <summary>
    ''' Used by the list load (msg_error_det by the detail load); set on the worker thread, shown
    ''' and cleared on the UI thread.
    ''' </summary>
    Dim msg_error As String
    Dim msg_error_det As String
    Dim Liq As New Liquidaciones_BL

#Region "Método Heredado"
    ''' <summary>
    ''' Runs on Load and does nothing, so the grids stay empty until the user searches or refreshes.
    ''' </summary>
    Sub inicio()
    End Sub

    Sub nuevo()
        Try
            ' ShowDialog blocks until the edit form closes, so the refresh below only starts after
            ' the user is done there.
            Dim frm As New LiquidacionConsignacionEdit
            frm.ShowDialog()
            actualizar()
            ' actualizar only starts the background load, so this rebinding uses the table TB
            ' holds at this moment; actualizar_fin binds the reloaded list later.
            Me.gcPrincipal.DataSource = Nothing
            Me.gcDetalle.DataSource = Nothing

            Me.gcPrincipal.DataSource = TB
            Me.gcPrincipal.RefreshDataSource()
            Me.gvPrincipal.BestFitColumns()

            Me.gvPrincipal.RefreshData()
            Me.gvPrincipal.UpdateCurrentRow()
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub anular()

        ' Rows whose codigo_estado is "05" are skipped without any message; every other state asks
        ' for confirmation first.
        If Me.gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim frm As New Mensaje_Confirmacion
            frm.Titulo = "Pregunta"
            frm.Mensaje = "¿Esta seguro de anular la liquidacion de la fecha " & Me.gvPrincipal.GetFocusedRowCellValue("FECHAINICIO") & " hasta " & Me.gvPrincipal.GetFocusedRowCellValue("FECHAFIN") & "?"
            frm.ShowDialog()

            If frm.Respuesta = True Then
                ' The list is reloaded only on success, so a refused void leaves the grid as it
                ' was.
                If Liq.anula(Me.gvPrincipal.GetFocusedRowCellValue("IDLIQUIDACION")) = True Then
                    Me.AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    Me.AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If


    End Sub

    Sub exportar()
        Dim strArchivo As String

        ' Obtenemos el nombre del archivo temporal 
        Dim strTemporal As String = My.Computer.FileSystem.GetTempFileName
        strArchivo = strTemporal & "_datos.xls"
        My.Computer.FileSystem.DeleteFile(strTemporal)

        '' Exportamos los datos del Grid a Excel
        Me.gvDetalle.ExportToXls(strArchivo)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever program Windows associates with .xls; the exported rows
        ' come from the detail grid, not the settlement list.
        System.Diagnostics.Process.Start(strArchivo)
    End Sub

    Sub salir()
        Me.Close()
    End Sub
#End Region


#Region "Método del Programador"

    Sub actualizar()
        ' A call while a list load is still running is ignored.
        If hiloDatos.IsBusy Then Return
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always ' Activar la barra de Progreso
        hiloDatos.RunWorkerAsync()
        ' Se llamara al método actualizar_fin() cuando se complete el hilo
    End Sub

    ''' <summary>
    ''' Runs on the worker thread: passes the two date editors, the idempresa setting and the
    ''' supplier code to the query and replaces TB with the result; an exception only records its
    ''' message.
    ''' </summary>
    Sub actualizar_inicio()

        Try
            TB = Liq.listarLiquidaciones(Me.deFechaInicio.EditValue, deFechaFin.EditValue, ConfigurationManager.AppSettings("idempresa"), Me.cboProveedor.Codigo)
        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub


    ''' <summary>
    ''' Runs on the UI thread after the list load. On error the alert is shown, msg_error is reset
    ''' so the next load starts clean, and the grid keeps its previous data.
    ''' </summary>
    Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never ' Desactivar la barra de Progreso
        If msg_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Return
        End If


        Me.gcPrincipal.DataSource = TB
        Me.gvPrincipal.BestFitColumns()


        'Cargar detalle
        Me.gcDetalle.DataSource = Nothing
        ' The old detail no longer matches a focused row, so it is emptied and rebound, and the
        ' detail grid stays blank until a row is clicked.
        TBDet.Clear()
        Me.gcDetalle.DataSource = TBDet
        Me.gcDetalle.RefreshDataSource()
    End Sub

#End Region

#Region "Eventos de Componentes.."
    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub
    Private Sub btnAnular_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub


#End Region


    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Any click on the list grid starts a detail load for the focused row, even a click that does
    ''' not change the focus.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.Click
        detalle()
    End Sub


#Region "Carga Información Detalle"
    ''' <summary>
    ''' A click while a detail load is running is ignored. Otherwise the list grid is disabled, so
    ''' the focused row cannot change until detalle_fin enables it again.
    ''' </summary>
    Sub detalle()

        If BackgroundWorker1.IsBusy = True Then

        Else
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always ' Activar la barra de Progreso
            BackgroundWorker1.RunWorkerAsync()
            Me.gcPrincipal.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Worker-thread half of the detail load; on failure TBDet keeps its previous table and only
    ''' the message is recorded.
    ''' </summary>
    Sub detalle_inicio()
        Try
            TBDet = Liq.listarLiquidacionesDetalles(Me.gvPrincipal.GetFocusedRowCellValue("IDLIQUIDACION"))
        Catch ex As Exception
            msg_error_det = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' The progress bar is shared with the list load, so whichever worker finishes first hides it.
    ''' </summary>
    Sub detalle_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never ' Desactivar la barra de Progreso
        ' Enabled before the error check so the list stays usable after a failed detail load.
        Me.gcPrincipal.Enabled = True

        If msg_error_det <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error_det, My.Resources.problema)
            msg_error_det = ""
            Return
        End If

        Me.gcDetalle.DataSource = TBDet
        Me.gvDetalle.BestFitColumns()
    End Sub

    Private Sub BackgroundWorker1_DoWork1(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        detalle_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted1(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        detalle_fin()
    End Sub
#End Region

End Class
