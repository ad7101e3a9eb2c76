''' <summary>
''' Lists packing records for a date range in a DevExpress grid and runs toolbar actions on the
''' focused row. actualizar disables the action buttons, copies the date editors into fields and
''' starts hiloDatos. On the worker thread, actualizar_inicio fills TB or keeps the exception
''' message in msg_error. When the worker completes, actualizar_fin re-enables the buttons and binds
''' TB or shows the error. Edit, delete, activate and audit read the idpacking, idauditoria and
''' codigo_estado cells of the focused row and pass them to PackingList_BL or to child forms.
''' </summary>
Public Class PackingList
    ''' <summary>
    ''' Written on the worker thread by actualizar_inicio and bound to the grid only in
    ''' actualizar_fin.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Empty after a successful load; actualizar_fin shows it and resets it to empty.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' Copied from the date editor in actualizar, so the worker thread reads these fields instead
    ''' of the controls.
    ''' </summary>
    Dim fechaInicioConsulta As Object
    Dim fechaFinConsulta As Object
    Dim BLPackingList As New TelviZo.BusinessLogic.PackingList_BL
#Region "metodos"

    Sub inicio()
        ' The default range runs from 1 Jan 2010 to today; building the date from year, month and
        ' day drops the time, giving midnight.
        deFechaInicio.EditValue = New Date(2010, 1, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub

    Sub nuevo()

        ' No Id is set, so the editor opens for a new record, non-modal, in the same MDI parent as
        ' this list.
        Dim nuevo_form = New PackingListEdit
        nuevo_form.Padre = Me
        nuevo_form.MdiParent = Me.MdiParent
        nuevo_form.Show()
    End Sub
    Sub editar()
        ' Does nothing unless the focused row has an idpacking. Show returns at once, so the
        ' refresh below runs as soon as the editor opens.
        If gvPrincipal.GetFocusedRowCellValue("idpacking") <> Nothing Then
            Dim nuevo_form = New PackingListEdit
            nuevo_form.Padre = Me
            nuevo_form.Id = gvPrincipal.GetFocusedRowCellValue("idpacking")
            nuevo_form.MdiParent = Me.MdiParent
            nuevo_form.Show()
            actualizar()
        End If
    End Sub
    Sub anular()
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "01" Then
            Dim CuadroMensaje As New Mensaje_Confirmacion
        End If
    End Sub
    Sub eliminar()
        ' A positive idpacking is required; with no usable row focused, the else branch warns
        ' instead.
        If gvPrincipal.GetFocusedRowCellValue("idpacking") > 0 Then
            Dim CuadroMensaje As New Mensaje_Confirmacion
            CuadroMensaje.Titulo = "Pregunta"
            CuadroMensaje.Mensaje = "Esta seguro de eliminar el Packing N° " & gvPrincipal.GetFocusedRowCellValue("idpacking")
            CuadroMensaje.ShowDialog()
            If CuadroMensaje.Respuesta = True Then
                ' The grid is refreshed only when the business layer returns True.
                If BLPackingList.eliminar(gvPrincipal.GetFocusedRowCellValue("idpacking"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    Me.AlertControl1.Show(Me, "Éxito", "Se elimino el Packing.", String.Empty, My.Resources.ok)
                    actualizar()
                End If
            End If
        Else
            Me.AlertControl1.Show(Me, "Denegado", "Seleccione un registro", String.Empty, My.Resources.problema)
        End If


    End Sub
    Sub exportar()
        ' GetTempFileName creates an empty .tmp file; adding "_datos.xls" gives a different path,
        ' for example tmpA1.tmp_datos.xls, so the export writes a new file beside it.
        Dim directorio_temp = My.Computer.FileSystem.GetTempFileName() & "_datos.xls"
        gvPrincipal.ExportToXls(directorio_temp)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program is associated with .xls.
        System.Diagnostics.Process.Start(directorio_temp)
    End Sub
    Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Dim f As New Ver_Auditoria()
            f.Id_Registro = gvPrincipal.GetFocusedRowCellValue("idauditoria")
            f.ShowDialog()
        End If
    End Sub
    Sub salir()
        Me.Close()
    End Sub
    Sub actualizar()
        ' Returns while a load is running, because RunWorkerAsync throws InvalidOperationException
        ' on a busy worker.
        If hiloDatos.IsBusy Then Exit Sub
        ' The buttons stay disabled until actualizar_fin, so no action can run against a grid that
        ' is being reloaded.
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnEliminar.Enabled = False
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        lblProgreso.Visible = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        fechaInicioConsulta = deFechaInicio.EditValue
        fechaFinConsulta = deFechaFin.EditValue
        hiloDatos.RunWorkerAsync()
        ' Raises ProgressChanged once, which sets lblProgreso to "0".
        hiloDatos.ReportProgress(0)

    End Sub

    Sub actualizar_inicio()
        Try
            ' Catching here stops the exception from reaching RunWorkerCompleted as e.Error; only
            ' its message is kept for actualizar_fin.
            TB = BLPackingList.traerPackingList(fechaInicioConsulta, fechaFinConsulta)

        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub
    Sub actualizar_fin()
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnEliminar.Enabled = True
        btnAuditoria.Enabled = True
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        lblProgreso.Visible = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' On error, the alert shows the exception message as its detail text and the grid keeps
        ' its previous rows.
        If msg_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If
        gcPrincipal.DataSource = TB
        ' Resizes the columns to fit the rows that were just bound.
        gvPrincipal.BestFitColumns()

    End Sub

#End Region

#Region "menu superior"

    Private Sub btnNuevo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

#End Region

#Region "segundo plano"

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub hiloDatos_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles hiloDatos.ProgressChanged
        ' The only progress report sent is the 0 from actualizar.
        lblProgreso.Text = e.ProgressPercentage

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        ' Runs after DoWork finishes, including when actualizar_inicio caught an exception.
        actualizar_fin()
    End Sub

#End Region

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        inicio()

    End Sub

    Private Sub btnActivar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActivar.ItemClick
        ' Activation is allowed only from state "02". It sets state "01" with an audit note; any
        ' other state is refused, quoting the row's estado column.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") = "02" Then
            Dim CuadroMensaje As New Mensaje_Confirmacion
            CuadroMensaje.Titulo = "Pregunta"
            CuadroMensaje.Mensaje = "Esta seguro de Activar el Packing N° " & gvPrincipal.GetFocusedRowCellValue("idpacking")
            CuadroMensaje.ShowDialog()
            If CuadroMensaje.Respuesta = True Then
                If BLPackingList.cambiarEstado(gvPrincipal.GetFocusedRowCellValue("idpacking"), gvPrincipal.GetFocusedRowCellValue("idauditoria"), "01", "CAMBIO AL ESTADO ACTIVO") Then
                    Me.AlertControl1.Show(Me, "Éxito", "Se activó el Packing.", String.Empty, My.Resources.ok)
                    actualizar()
                End If
            End If
        Else
            Me.AlertControl1.Show(Me, "Denegado", "No puede activar el Packing en el estado " & gvPrincipal.GetFocusedRowCellValue("estado") & ".", String.Empty, My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Named Click but handles DoubleClick, so double-clicking the grid opens the focused record
    ''' for editing.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
End Class
