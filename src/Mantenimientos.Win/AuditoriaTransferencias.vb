''' <summary>
''' Lists stock transfers between warehouses for a date range in a grid and runs toolbar actions on
''' the focused row. A refresh runs in three steps: actualizar disables the inputs and starts the
''' hiloDatos worker, actualizar_inicio fills TB or records msg_error on the worker, and
''' actualizar_fin re-enables the inputs and either binds TB or reports the error. Anular, eliminar,
''' nuevo and editar each end by calling actualizar after a successful change or a dialog that sets
''' Tag to "1". Both the grid and the error message are shared between the worker and the completion
''' handler.
''' </summary>
Public Class AuditoriaTransferencias
    ''' <summary>
    ''' Written by actualizar_inicio on the worker and bound to the grid only in actualizar_fin, so
    ''' it holds the last query result.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Holds the error from the worker until actualizar_fin reports it and clears it.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New TelviZo.BusinessLogic.Varios_BL

    Public Sub inicio()
        ' The default range runs from the first day of the current month to today. For example, on
        ' day 17 it covers days 1 through 17.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
    End Sub

    Public Sub nuevo()

        Dim Objeto As New Liquidaciones
        Objeto.ShowDialog()

        ' A dialog sets Tag to "1" to signal that data changed, and only then is the grid
        ' reloaded.
        If Objeto.Tag = "1" Then
            actualizar()
        End If

    End Sub

    Public Sub editar()
        ' Double-clicking the grid also goes through here, so a hidden edit button blocks editing
        ' by either route.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
                Dim objeto As New CriteriosExteriorEdit
                objeto.Id = gvPrincipal.GetFocusedRowCellValue("")
                objeto.ShowDialog()
                If objeto.Tag = "1" Then
                    actualizar()
                End If
            End If
        End If
    End Sub

    Public Sub anular()
        ' Rows whose codigo_estado is "05" are skipped without any prompt or message.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim objeto As New Mensaje_Confirmacion
            objeto.Titulo = "Pregunta"
            objeto.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"

            objeto.ShowDialog()

            If objeto.Respuesta = True Then
                ' Both the row's idpartida and idauditoria are passed, and a False result leaves
                ' the grid unchanged.
                If BL.Anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If

        End If


    End Sub

    Public Sub eliminar()
        ' A row without idpartida is ignored, so nothing is asked when nothing is focused.
        If gvPrincipal.GetFocusedRowCellValue("idpartida") <> Nothing Then
            Dim objeto As New Mensaje_Confirmacion
            objeto.Titulo = "Pregunta"
            objeto.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"

            objeto.ShowDialog()

            If objeto.Respuesta = True Then
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idpartida")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()

                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Public Sub exportar()
        ' GetTempFileName creates a unique empty file. Appending the suffix gives a separate name
        ' beside it, so the export never overwrites that file.
        Dim root As String = My.Computer.FileSystem.GetTempFileName()
        Dim path = root & "_datos.xls"

        gvPrincipal.ExportToXls(path)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever program Windows associates with .xls.
        Process.Start(path)

    End Sub

    Public Sub auditoria()
        ' The audit view needs idauditoria. The grid row's other columns are not consulted.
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
        bloqueaBotones(False)
        ' The worker raises DoWork and then RunWorkerCompleted, which together complete the
        ' refresh.
        hiloDatos.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Passing False locks the filter panel and the bar buttons during a load, and passing True
    ''' unlocks them.
    ''' </summary>
    Public Sub bloqueaBotones(sw As Boolean)
        For Each CT In GroupControl1.Controls
            If TypeOf CT Is DevExpress.XtraEditors.LookUpEdit Or TypeOf CT Is DevExpress.XtraEditors.SimpleButton Or TypeOf CT Is DevExpress.XtraEditors.DateEdit Or TypeOf CT Is DevExpress.XtraEditors.SpinEdit Or TypeOf CT Is DevExpress.XtraEditors.TextEdit Then
                CT.enabled = sw
            End If
            If TypeOf CT Is UC_Buscador_Nuevo Then
                CT.enabled = sw
            End If
        Next


        For Each btn In BarManager1.Items
            If TypeOf btn Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Bar buttons carrying a tag are left as they are, so their state is managed
                ' elsewhere.
                If btn.tag = "" Then
                    btn.enabled = sw
                End If
            End If
        Next
    End Sub

    Public Sub actualizar_inicio()
        Try
            ' Runs on the worker thread. The 0 argument and the two dates go straight to the
            ' business layer.
            TB = TelviZo.BusinessLogic.Varios_BL.TransferenciaEntreAlmacenes(0, deFechaInicio.EditValue, deFechaFin.EditValue)


        Catch ex As Exception
            ' Exceptions are not rethrown. They are kept here so the UI thread can report them
            ' after the worker finishes.
            msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the worker finishes, so the grid and bar items can be updated
    ''' here.
    ''' </summary>
    Public Sub actualizar_fin()

        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)

        ' An uninitialised msg_error compares equal to "" in Visual Basic, so the first load binds
        ' normally.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' Clearing the message lets the next refresh bind its data. On an error, the grid
            ' keeps the earlier result.
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If

    End Sub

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

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Despite the name, this handles DoubleClick, which opens the edit dialog for the focused row.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As System.EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
    Private Sub gcPrincipal_Click_1(sender As System.Object, e As System.EventArgs) Handles gcPrincipal.Click

    End Sub

End Class
