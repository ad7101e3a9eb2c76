' Lists the purchase requests awaiting approval by the user configured in `usuario_id`, and lets
' that user approve, disapprove, annul, resend, open or export them. Loading the form calls
' inicio. That calls actualizar, which fetches the header rows on BackgroundWorker1 into TB and
' binds them to gcCabecera when the worker completes. Clicking the header grid loads the focused
' request's detail lines on BackgroundWorker2 into TBDet. Each action acts on the focused row's
' `idsolicitud` and `idauditoria`, then calls actualizar to reload the list.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class bandejaAprobacionSC
    ''' <summary>
    ''' TB and TBDet are filled on worker threads and bound to the grids only in the completion
    ''' handlers, which run on the UI thread.
    ''' </summary>
    Dim TB, TBDet As DataTable
    ''' <summary>
    ''' msje_error carries an exception message from BackgroundWorker1 to its completion handler,
    ''' and msg_error does the same for BackgroundWorker2. An empty string means no error.
    ''' </summary>
    Dim msje_error, msg_error As String

    ''' <summary>
    ''' Calling RunWorkerAsync on a busy worker throws InvalidOperationException, so a second
    ''' refresh is refused with an alert. Approve and disapprove stay disabled until the completion
    ''' handler re-enables them.
    ''' </summary>
    Sub actualizar()
        If (BackgroundWorker1.IsBusy) Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Return
        End If

        btnProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnAprobar.Enabled = False
        btnDesaprobar.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub bandejaAprobacionOC_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

    Sub inicio()
        Try
            cbUM.DataSource = Unidad_Medida_BL.ListaCB
            ' actualizar only starts the query, so visor and personaliza run while it is still in
            ' flight. The grid is bound later.
            actualizar()
            visor()
            ' The project column is shown only when the setting is exactly "S". Any other value
            ' leaves it as designed.
            If System.Configuration.ConfigurationManager.AppSettings("flag_proyectoSC") = "S" Then
                colProyecto.Visible = True
            End If

            personaliza()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' With the flag "S", both panels get half the container height: 600 gives 300 each. Otherwise
    ''' the header panel fills the container and the detail panel is hidden.
    ''' </summary>
    Sub visor()
        If System.Configuration.ConfigurationManager.AppSettings("flag_verDetalleAP") = "S" Then
            SplitContainerControl1.Panel1.Height = SplitContainerControl1.Height / 2
            SplitContainerControl1.Panel2.Height = SplitContainerControl1.Height / 2
        Else
            SplitContainerControl1.Panel1.Dock = DockStyle.Fill
            SplitContainerControl1.Panel2.Height = 0
            SplitContainerControl1.Panel2.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Runs on a worker thread, so it touches no controls. The message is cleared first so an old
    ''' error cannot resurface. Exceptions are caught here, so the completion handler checks
    ''' msje_error rather than e.Error.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        msje_error = ""
        Try
            TB = Compra_Solicitud_BL.aprobacionesPedientesPorUsuario(System.Configuration.ConfigurationManager.AppSettings("usuario_id"))
        Catch ex As Exception
            msje_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' The buttons are re-enabled even on failure. On an error TB is not rebound, so the grid keeps
    ''' showing the previous list.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        btnProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnAprobar.Enabled = True
        btnDesaprobar.Enabled = True
        If msje_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msje_error, My.Resources.problema)
            msje_error = ""
            Return
        End If

        gcCabecera.DataSource = TB
        gvCabecera.BestFitColumns()
    End Sub

    Private Sub btnAprobar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick
        ' The cell value is late-bound. With no focused row it is Nothing, which compares as 0, so
        ' the else branch shows the selection alert.
        If gvCabecera.GetFocusedRowCellValue("idsolicitud") > 0 Then
            Dim f As New Mensaje_Confirmacion
            Dim doc As String
            doc = gvCabecera.GetFocusedRowCellValue("documento")
            f.Mensaje = "Seguro que desea Aprobar el Doc. " & doc
            f.Text = "Aprobación"
            f.ShowDialog()
            If f.Respuesta = True Then
                ' Only a True result from the business layer clears the detail grid and reloads
                ' the list.
                If Compra_Solicitud_BL.aprobarSC(gvCabecera.GetFocusedRowCellValue("idsolicitud"), gvCabecera.GetFocusedRowCellValue("idauditoria")) Then
                    gcDetalle.DataSource = Nothing
                    gvDetalle.RefreshData()
                    ' The reload runs asynchronously, so the success message below still reads the
                    ' row focused before the new data is bound.
                    actualizar()
                    AlertControl1.Show(Me, "Exito", "Se Aprobo el documento " & gvCabecera.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            Return
        End If
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVer.ItemClick
        editar()
    End Sub

    Private Sub btnDesaprobar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDesaprobar.ItemClick
        If gvCabecera.GetFocusedRowCellValue("idsolicitud") > 0 Then
            Dim f As New Mensaje_Confirmacion
            Dim doc As String
            doc = gvCabecera.GetFocusedRowCellValue("documento")
            f.Mensaje = "Seguro que desea Desaprobar el Doc. " & doc
            f.Text = "Desaprobación"
            f.ShowDialog()
            If f.Respuesta = True Then
                ' A second dialog collects the observation. Only Tag "1" counts as confirmed; any
                ' other value abandons the disapproval without calling the business layer.
                Dim motivo As New Motivo_Referencia
                motivo.Titulo = "Observación"
                motivo.ShowDialog()
                If motivo.Tag = "1" Then
                    Dim observacion As String = motivo.Referencia
                    If Compra_Solicitud_BL.desaprobarSC(gvCabecera.GetFocusedRowCellValue("idsolicitud"), gvCabecera.GetFocusedRowCellValue("idauditoria"), observacion) Then
                        actualizar()
                        AlertControl1.Show(Me, "Exito", "Se Desaprobo el documento " & gvCabecera.GetFocusedRowCellValue("documento"), "", My.Resources.problema)
                    End If
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            Return
        End If
    End Sub

    Private Sub BarLargeButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    ''' <summary>
    ''' Opens the request editor non-modally as an MDI child in approver mode, tagged as
    ''' "Solicitud-" plus the id, for example "Solicitud-42".
    ''' </summary>
    Sub editar()
        If gvCabecera.GetFocusedRowCellValue("idsolicitud") > 0 Then
            Dim f As New Solicitud_Edit
            f.Id_Registro = gvCabecera.GetFocusedRowCellValue("idsolicitud")
            f.Tag = "Solicitud" & "-" & gvCabecera.GetFocusedRowCellValue("idsolicitud")
            f.Aprobador = True
            f.MdiParent = Me.MdiParent
            f.Show()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            Return
        End If
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        If gvCabecera.GetFocusedRowCellValue("idsolicitud") > 0 Then
            Dim f As New Mensaje_Confirmacion
            Dim doc As String
            doc = gvCabecera.GetFocusedRowCellValue("documento")
            f.Mensaje = "Seguro que desea Anular el Doc. " & doc
            f.Text = "Aprobación"
            f.ShowDialog()
            If f.Respuesta = True Then
                ' Unlike approval, this shows the success alert before starting the reload and
                ' leaves the detail grid as it is.
                If Compra_Solicitud_BL.Anula(gvCabecera.GetFocusedRowCellValue("idsolicitud"), gvCabecera.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Exito", "Se Anulo el documento " & gvCabecera.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                    actualizar()
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            Return
        End If
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExcel.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' GetTempFileName creates an empty temp file and returns its path. Appending the suffix names
    ''' a different file, such as "tmpA1.tmp_Productos.xls". Only the header grid is exported, and
    ''' Process.Start opens the result with the program associated with .xls.
    ''' </summary>
    Sub Exportar()
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName() + "_Productos.xls"
        gvCabecera.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(archivo)
    End Sub

    Private Sub btnReenvioAprobacion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReenvioAprobacion.ItemClick
        If gvCabecera.GetFocusedRowCellValue("idsolicitud") > 0 Then
            ' The checks run in order: a row is focused, its codigo_estado is not "05" (reported
            ' as annulled), and flag_aprobado is not "S" (reported as already approved).
            If gvCabecera.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                If gvCabecera.GetFocusedRowCellValue("flag_aprobado") <> "S" Then
                    Dim f As New EnvioAprobacion
                    f.ShowDialog()
                    ' Tag 1 means the dialog was confirmed, and codigo_usuario holds the recipient
                    ' chosen in it. The document name is read before the call so the alert names
                    ' it.
                    If f.Tag = 1 Then

                        Dim doc As String = gvCabecera.GetFocusedRowCellValue("documento")
                        Compra_Solicitud_BL.envioAprobacion(gvCabecera.GetFocusedRowCellValue("idsolicitud"), f.codigo_usuario)
                        AlertControl1.Show(Me, "Exito", "Se envió el documento : " & doc & " para su aprobación", "", My.Resources.accept)
                        actualizar()

                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "El documento ya fue aprobado", "", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "El documento esta anulado", "", My.Resources.problema)
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un documento", "", My.Resources.problema)
        End If


    End Sub

    ''' <summary>
    ''' For the CALVOTOR credential, colMoneda moves into GridBand5 as its first visible column.
    ''' Every other credential keeps the designed layout.
    ''' </summary>
    Sub personaliza()
        Select Case General.CredencialSistema
            Case General.eCredencial.CALVOTOR
                colMoneda.OwnerBand = GridBand5
                colMoneda.ColVIndex = 0
        End Select
    End Sub


    ''' <summary>
    ''' The header grid is disabled and painted red while the detail loads. This keeps the focused
    ''' row from changing before the worker reads `idsolicitud`.
    ''' </summary>
    Sub verDetalle()
        ' Under VB's comparison rules an id of 0 also equals Nothing, so it is skipped along with
        ' an empty focus.
        If gvCabecera.GetFocusedRowCellValue("idsolicitud") = Nothing Then
            Return
        End If

        btnProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        gcCabecera.Enabled = False
        gcCabecera.BackColor = Color.Red
        BackgroundWorker2.RunWorkerAsync()
    End Sub

    Sub verDetalleInicio()
        Try
            ' When the flag is not "S", TBDet keeps whatever it held before. The detail panel is
            ' hidden by visor in that case.
            If System.Configuration.ConfigurationManager.AppSettings("flag_verdetalleAP") = "S" Then
                TBDet = Compra_Solicitud_BL.Listar_Todos_Detalles(gvCabecera.GetFocusedRowCellValue("idsolicitud"))
            End If
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Sub VerDetalleFin()
        btnProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        gcCabecera.Enabled = True
        gcCabecera.BackColor = Color.Transparent

        ' The header grid is re-enabled before the error check, so a failed load still unlocks it.
        ' The detail grid keeps its previous rows.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "", My.Resources.problema)
            msg_error = ""
            Return
        End If

        gcDetalle.DataSource = TBDet
        gvDetalle.BestFitColumns()

    End Sub

    ''' <summary>
    ''' A single click loads the focused request's details, and a double click opens it in the
    ''' editor.
    ''' </summary>
    Private Sub gcCabecera_Click(sender As Object, e As EventArgs) Handles gcCabecera.Click
        verDetalle()
    End Sub

    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        verDetalleInicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        VerDetalleFin()
    End Sub

    Private Sub gcCabecera_DoubleClick(sender As Object, e As EventArgs) Handles gcCabecera.DoubleClick
        editar()
    End Sub

End Class
