' Shows a master list of balance crossings for a date range and, for the focused row, a detail
' list whose stock_fecha column is increased by the central warehouse's stock at a chosen date.
' Two background workers split the work: hiloDatos runs actualizar_inicio and then actualizar_fin
' for the master grid, and BackgroundWorker1 runs detalle_inicio and then detalle_fin for the
' detail grid. Each worker fills a form-level DataTable and error string on its own thread. The
' completion handler, on the UI thread, then either shows an alert and clears the error or binds
' the table. While a load runs, the affected controls are disabled and the progress item is shown.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports System.ComponentModel

Public Class CruceSaldosTorbetor

    ''' <summary>
    ''' Filled by actualizar_inicio on the worker thread and bound to gcPrincipal only in
    ''' actualizar_fin; each refresh replaces it.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Replaced on every detail load, so stock_fecha sums never carry over from an earlier load.
    ''' </summary>
    Dim TBDet As New DataTable
    Dim TBStockFecha As New DataTable
    ''' <summary>
    ''' The run list worker uses this field, and an empty value means success.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' Detail-worker counterpart of msg_error; detalle_fin resets it after alerting, so the next
    ''' load starts with an empty value.
    ''' </summary>
    Dim msg_error_det As String
    Dim BL As New TelviZo.BusinessLogic.ConsultasStock_BL

    Sub inicio()

        ' Opening on 15 March gives a range of 1–15 March and a stock date of 14 March; AddDays
        ' keeps the current time of day.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        deFechaStock.EditValue = Now.AddDays(-1) ' stock del día anterior
        actualizar()

    End Sub

    Sub nuevo()

    End Sub

    Sub editar()

        ' The detail load starts only when the focused master row has an idcruce.
        If gvPrincipal.GetFocusedRowCellValue("idcruce") <> Nothing Then

            ' A call while the detail worker runs is ignored, so repeated grid clicks do not start
            ' overlapping loads.
            If BackgroundWorker1.IsBusy = True Then Exit Sub
            ' Start the asynchronous operation.
            gcPrincipal.Enabled = False
            ' The master grid stays disabled until detalle_fin, so the focused row that
            ' detalle_inicio reads cannot change during the load.
            BackgroundWorker1.RunWorkerAsync()

            ' Clears the previous detail so it is not shown against the newly focused master row
            ' while loading.
            gcDetalle.DataSource = Nothing
            gcDetalle.Refresh()

            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        End If

    End Sub

    Sub anular()


        ' Rows whose codigo_estado is "05" get no dialog and no message.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then

            Dim m As New Mensaje_Confirmacion
            m.Titulo = "Pregunta"
            m.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            m.ShowDialog()

            If m.Respuesta = True Then
                ' The list is reloaded only when Anula returns True; otherwise the grid keeps its
                ' current rows.
                If BL.Anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If

        End If

    End Sub

    Sub eliminar()

        ' Deletion is keyed on idpartida, so a row without one is skipped silently.
        If gvPrincipal.GetFocusedRowCellValue("idpartida") <> Nothing Then

            Dim m As New Mensaje_Confirmacion
            m.Titulo = "Pregunta"
            m.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            m.ShowDialog()

            If m.Respuesta = True Then
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idpartida")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If

    End Sub

    Sub exportar()
        ' GetTempFileName creates an empty temp file; appending the suffix produces a different
        ' path, which ExportToXls then writes.
        Dim path As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(path)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever application Windows associates with .xls.
        System.Diagnostics.Process.Start(path)

    End Sub

    Sub auditoria()

        ' Without an idauditoria an alert is shown instead of the audit view.
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then

            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)

        End If

    End Sub

    Sub salir()

        Me.Close()

    End Sub

    Sub actualizar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Toggles every editor and button inside GroupControl1, plus toolbar large buttons whose Tag
    ''' is empty; buttons with any Tag keep their state.
    ''' </summary>
    Sub bloqueaBotones(ByVal sw As Boolean)
        'Controles del groupControl
        For Each obj In GroupControl1.Controls
            If TypeOf obj Is DevExpress.XtraEditors.LookUpEdit Or TypeOf obj Is DevExpress.XtraEditors.SimpleButton Or TypeOf obj Is DevExpress.XtraEditors.DateEdit Or TypeOf obj Is DevExpress.XtraEditors.SpinEdit Or TypeOf obj Is DevExpress.XtraEditors.TextEdit Then
                obj.enabled = sw
            End If
            If TypeOf obj Is UC_Buscador_Nuevo Then
                obj.enabled = sw
            End If
        Next
        'controles del toolbar
        For Each obj In BarManager1.Items
            If TypeOf obj Is DevExpress.XtraBars.BarLargeButtonItem Then
                If obj.tag = "" Then
                    obj.enabled = sw
                End If
            End If
        Next

    End Sub

    Sub actualizar_inicio()
        Try
            ' The date editors are disabled before hiloDatos starts, so the dates read here match
            ' the ones on screen when the query began.
            TB = ConsultasStock_BL.CruceSaldosTorbetor(deFechaInicio.EditValue, deFechaFin.EditValue)

        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub

    Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' Re-enables the controls before checking the result, so the form is usable again whether
        ' or not the load failed.
        bloqueaBotones(True)
        ' probar si ha fallado la conexion
        If msg_error <> "" Then
            ' For any exception this alert is shown with ex.Message as its detail, and msg_error
            ' is reset so the next refresh reports only its own outcome.
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns() 'ajusta las columnas al ancho de la grilla
        End If
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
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
    ''' Despite its name, this handles hiloDatos, the master-list worker; go by the Handles clause.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs)
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Clicking the master grid reloads the detail for the focused row.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.Click
        editar()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Same temp-file export as exportar, but for the detail grid.
        Dim path As String = My.Computer.FileSystem.GetTempFileName & "_CruceDeSaldos.xls"
        gvDetalle.ExportToXls(path)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(path)
    End Sub

    Sub detalle_inicio()
        Try

            ' Runs on BackgroundWorker1's thread and reads the focused row that editar locked by
            ' disabling gcPrincipal.
            TBDet = ConsultasStock_BL.CruceSaldosdetalleTorbetor(gvPrincipal.GetFocusedRowCellValue("idcruce"))

            ' sacamos el codigo del almacen matriz ( Centro de distribucion )
            Dim almmatriz = Varios_BL.sysParametroNet("ALMACEN CENTRO DE DISTRIBUCION")
            ' sacamos el stock al dia de la matriz a una fecha determinada para afinar el cruce
            TBStockFecha = ConsultasStock_BL.stockAlafechaSP(0, almmatriz, deFechaStock.EditValue, "*")

            ' sumamos el stock alafecha al sistema con el registro de torbetor
            For Each row1 As DataRow In TBDet.Rows
                ' A detail row with idalmacen 1 is matched against almmatriz, and any other
                ' idalmacen is matched as is. If two stock rows for its product match, with stock
                ' 5 and 3, its stock_fecha rises by 8.
                Dim rows = TBStockFecha.Select("codigo_producto='" & row1("codigo_producto") & "' and idalmacen='" & IIf(row1("idalmacen") = 1, almmatriz, row1("idalmacen")) & "'")
                For Each row2 As DataRow In rows
                    ' Adds to the value already in stock_fecha rather than overwriting it, so
                    ' several matching stock rows accumulate.
                    row1("stock_fecha") += row2("stock")
                Next
            Next

        Catch ex As Exception
            ' This works the same way as actualizar_inicio: a non-empty msg_error_det tells
            ' detalle_fin that the load failed.
            msg_error_det = ex.Message
        End Try

    End Sub

    Sub detalle_fin()
        ' Re-enables the master grid that editar disabled, on both the success and the failure
        ' path.
        gcPrincipal.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' probar si ha fallado la conexion
        If msg_error_det <> "" Then
            AlertControl1.Show(Me, "Sin Conexion", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error_det, My.Resources.problema)
            msg_error_det = ""
        Else
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns() 'ajusta las columnas al ancho de la grilla
        End If
    End Sub

    ''' <summary>
    ''' Detail worker; detalle_fin, run on completion, is the only place the detail grid is bound.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork1(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        detalle_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        detalle_fin()
    End Sub

    Private Sub btnBuscar_Click_1(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    ''' <summary>
    ''' Reloads the detail for the current focused row through the same busy check that editar
    ''' applies.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles btnActualizaDetalle.Click
        editar()
    End Sub
End Class
