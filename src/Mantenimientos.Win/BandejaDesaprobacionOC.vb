' Shows a tray of purchase orders for the user named in the usuario_id setting within a date
' range, and lets that user approve, disapprove, annul, open, export or view the approval route of
' the focused order. Header rows load on BackgroundWorker1: actualizar copies the date editors
' into fechaIni and fechaFin and disables the action buttons, DoWork fills TB, and
' RunWorkerCompleted binds TB and re-enables the buttons. Clicking a header row starts a second
' chain on BackgroundWorker2 (verDetalle, verDetalleInicio, VerDetalleFin) that loads that order's
' lines into TBDet. Each action handler reads keys such as idorden, idbandeja and idauditoria from
' the focused header row and, on success, calls actualizar to reload the tray.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities
Imports Reportes.Win
Imports System.ComponentModel
Imports TelviZo.BusinessLogic
Public Class BandejaDesaprobacionOC

    ''' <summary>
    ''' Header table, written by BackgroundWorker1's DoWork on the worker thread and bound only in
    ''' RunWorkerCompleted, so the grid never sees a half-filled table.
    ''' </summary>
    Dim TB As DataTable
    ''' <summary>
    ''' Detail table, filled by verDetalleInicio on BackgroundWorker2's thread; when the detail
    ''' setting is not "S" it is not reassigned, so VerDetalleFin binds whatever it held before
    ''' (Nothing at first).
    ''' </summary>
    Dim TBDet As DataTable
    ''' <summary>
    ''' Error text from the detail load; VerDetalleFin resets it after alerting, and an unset string
    ''' compares equal to "" in VB, so no alert appears before a first failure.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' Error text from the header load; DoWork resets it at the start of every run so a past
    ''' failure is not reported again.
    ''' </summary>
    Dim msje_error As String
    ''' <summary>
    ''' Snapshots of the date editors, taken on the UI thread before RunWorkerAsync so that DoWork
    ''' reads these fields rather than the controls.
    ''' </summary>
    Dim fechaIni, fechaFin As Object

    Public Sub actualizar()
        ' RunWorkerAsync throws when the worker is already busy, so a second request is refused
        ' with an alert instead.
        If (BackgroundWorker1.IsBusy) Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            btnProgreso.Visibility = BarItemVisibility.Always
            ' Approve, Disapprove and Search stay disabled until RunWorkerCompleted re-enables
            ' them, which prevents acting on rows that are about to be replaced.
            btnAprobar.Enabled = False
            btnDesaprobar.Enabled = False
            btnBuscar.Enabled = False
            ' The detail grid belongs to the previously focused header row, so it is emptied
            ' before the header rows are reloaded.
            gcDetalle.DataSource = Nothing
            gvDetalle.RefreshData()
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Private Sub bandejaAprobacionOC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Public Sub inicio()
        Try
            visor()
            personaliza()
            cbUM.DataSource = TelviZo.BusinessLogic.Unidad_Medida_BL.ListaCB()
            ' The default range starts on the first day of the current month and ends now; opened
            ' mid-month, it covers the 1st through the current moment.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now()
            ' Runs after both date editors are set, because actualizar copies their values for the
            ' worker.
            actualizar()
            ' The project column is shown only when flag_proyectoOC is "S"; otherwise it keeps its
            ' designed visibility.
            If System.Configuration.ConfigurationManager.AppSettings("flag_proyectoOC") = "S" Then
                colProyecto.Visible = True
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub visor()
        ' With the detail setting "S", the header and detail panels split the height evenly (a
        ' 600-pixel container gives 300 each); otherwise the detail panel is hidden and the header
        ' fills the space.
        If (System.Configuration.ConfigurationManager.AppSettings("flag_verDetalleAP") = "S") Then
            SplitContainerControl1.Panel1.Height = CInt(SplitContainerControl1.Height / 2)
            SplitContainerControl1.Panel2.Height = CInt(SplitContainerControl1.Height / 2)
        Else
            SplitContainerControl1.Panel1.Dock = DockStyle.Fill
            SplitContainerControl1.Panel2.Height = 0
            SplitContainerControl1.Panel2.Visible = False
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        msje_error = ""
        Try
            ' Any failure here, including a date that CDate cannot convert, is caught below and
            ' reported by RunWorkerCompleted rather than thrown on the worker thread.
            TB = Compra_Orden_BL.desaprobacionesMultiplesPorUsuario(System.Configuration.ConfigurationManager.AppSettings("usuario_id"), "013", CDate(fechaIni), CDate(fechaFin))
            If (General.CredencialSistema = General.eCredencial.SyreNia) Then
                For Each registro As DataRow In TB.Rows
                    ' Under the SyreNia credential, amounts are shown without tax. For example,
                    ' importe_soles 118.00 with impuesto_soles 18.00 shows as 100.00.
                    registro("importe_soles") = registro("importe_soles") - registro("impuesto_soles")
                    registro("importe_dolares") = registro("importe_dolares") - registro("impuesto_dolares")
                Next
                ' Commits the adjusted amounts so that the rows are not left in a modified state.
                TB.AcceptChanges()
            End If
        Catch ex As Exception
            msje_error = ex.Message
        End Try
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Binds TB even after a failure, in which case it still holds the last successful result
        ' (Nothing if none has succeeded yet).
        gcCabecera.DataSource = TB
        gvCabecera.BestFitColumns()
        If (msje_error <> "") Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msje_error, My.Resources.problema)
        End If
        btnProgreso.Visibility = BarItemVisibility.Never
        btnAprobar.Enabled = True
        btnDesaprobar.Enabled = True
        btnBuscar.Enabled = True
    End Sub

    Private Sub btnAprobar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick
        Try
            ' With no focused row the value is Nothing, which compares as not greater than 0, so
            ' the "no record selected" alert is shown instead.
            If gvCabecera.GetFocusedRowCellValue("idorden") > 0 Then
                Dim Consulta As New Mensaje_Confirmacion
                Dim nro_doc As String = gvCabecera.GetFocusedRowCellValue("documento")
                Consulta.Mensaje = "Seguro que desea Aprobar el Doc. " & nro_doc
                Consulta.Text = "Aprobación"
                Consulta.ShowDialog()
                If Consulta.Respuesta = True Then
                    ' For rows with nivel above 0 a higher-level approver is looked up; if one is
                    ' returned, that approver is emailed and "N" is passed as requerido, otherwise
                    ' the row's own requerido value is passed.
                    If gvCabecera.GetFocusedRowCellValue("nivel") > 0 Then
                        Dim aprobadorSuperior As New Hashtable
                        aprobadorSuperior = TelviZo.BusinessLogic.Compra_Orden_BL.buscaAprobadorSuperior(gvCabecera.GetFocusedRowCellValue("idbandeja"), gvCabecera.GetFocusedRowCellValue("nivel"), False)
                        Dim requerido As String
                        If Not IsNothing(aprobadorSuperior) Then
                            requerido = "N"
                            Dim email As String = ""
                            Dim mensaje As String = ""
                            Dim asunto As String = ""
                            ' The subject combines the document number and titulo_uso, and the
                            ' body is HTML, which is why lines are separated with <br>.
                            asunto = "OC " & gvCabecera.GetFocusedRowCellValue("documento") & " | " & gvCabecera.GetFocusedRowCellValue("titulo_uso") & " Por Aprobar"
                            email = aprobadorSuperior("email")
                            mensaje += "Usted tiene una nueva OC por aprobar en la bandeja de su sistema de compras<br><br>"
                            mensaje = mensaje & " " & aprobadorSuperior("nombre") & "<BR>"
                            mensaje = mensaje & "<br><br><br><br>Torberio: Sistema de Compras"
                            TelviZo.BusinessLogic.Varios_BL.envioEmail("", email.Substring(0, email.Length), asunto, mensaje, "N", "", System.Configuration.ConfigurationManager.AppSettings("idgestor"))
                        Else
                            requerido = CStr(gvCabecera.GetFocusedRowCellValue("requerido"))
                        End If
                        ' The approval is recorded only after any notification email has been
                        ' sent, so an exception from envioEmail leaves the order unapproved and is
                        ' reported by the Catch below.
                        TelviZo.BusinessLogic.Compra_Orden_BL.aprobacionPorUsuarioOC(gvCabecera.GetFocusedRowCellValue("idbandeja"), gvCabecera.GetFocusedRowCellValue("idorden"), gvCabecera.GetFocusedRowCellValue("idauditoria"), requerido)
                    Else
                        TelviZo.BusinessLogic.Compra_Orden_BL.aprobacionPorUsuarioOC(gvCabecera.GetFocusedRowCellValue("idbandeja"), gvCabecera.GetFocusedRowCellValue("idorden"), gvCabecera.GetFocusedRowCellValue("idauditoria"), gvCabecera.GetFocusedRowCellValue("requerido"))
                    End If
                    ' Reloads the tray so that the approved order's new state is shown.
                    actualizar()
                    AlertControl1.Show(Me, "Éxito", "Se Aprobo el documento " & gvCabecera.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVer.ItemClick
        editar()
    End Sub

    Private Sub btnDesaprobar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDesaprobar.ItemClick
        If gvCabecera.GetFocusedRowCellValue("idorden") > 0 Then
            Dim ConsultaDes As New Mensaje_Confirmacion
            Dim numero_doc As String = gvCabecera.GetFocusedRowCellValue("documento")
            ConsultaDes.Mensaje = "Seguro que desea Desaprobar el Doc. " & numero_doc
            ConsultaDes.Text = "Desaprobación"
            ConsultaDes.ShowDialog()
            If (ConsultaDes.Respuesta) = True Then
                Dim motivo As New Motivo_Referencia
                motivo.Titulo = "Mensaje"
                motivo.ShowDialog()
                ' Proceeds only when the reason dialog leaves Tag equal to 1; any other value ends
                ' the operation without a message.
                If motivo.Tag = 1 Then
                    Dim referenciaOC As String = motivo.Referencia
                    Dim resultadoDO As Boolean = TelviZo.BusinessLogic.Compra_Orden_BL.desaprobarOC(gvCabecera.GetFocusedRowCellValue("idorden"), gvCabecera.GetFocusedRowCellValue("idauditoria"), referenciaOC)
                    ' When desaprobarOC returns False, the tray is not reloaded and no message is
                    ' shown.
                    If resultadoDO Then
                        actualizar()
                        AlertControl1.Show(Me, "Exito", "Se Desaprobo el documento " & gvCabecera.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                    End If
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    Private Sub BarLargeButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Public Sub editar()
        If (gvCabecera.GetFocusedRowCellValue("idorden") > 0) Then
            ' Focuses an already open edit window for the same order instead of opening a second
            ' one; windows are matched by tag, so order 57 is tagged "ORDEN-COMPRA-57". This
            ' relies on the tray being an MDI child.
            For Each frm As Form In Me.MdiParent.MdiChildren
                If frm.Tag = "ORDEN-COMPRA-" & gvCabecera.GetFocusedRowCellValue("idorden") Then
                    frm.Focus()
                    Return
                End If
            Next
            Dim Tran_Orden_Mantenimiento As New Tran_Orden_Compra_Edit
            Tran_Orden_Mantenimiento.Id_Registro = gvCabecera.GetFocusedRowCellValue("idorden")
            ' Sets the same tag format that the search loop above matches on.
            Tran_Orden_Mantenimiento.Tag = "ORDEN-COMPRA-" & gvCabecera.GetFocusedRowCellValue("idorden")
            Tran_Orden_Mantenimiento.Aprobador = True
            Tran_Orden_Mantenimiento.MdiParent = Me.MdiParent
            Tran_Orden_Mantenimiento.Show()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAnular.ItemClick
        If gvCabecera.GetFocusedRowCellValue("idorden") > 0 Then
            Dim Consulta As New Mensaje_Confirmacion
            Dim numero_doc As String = gvCabecera.GetFocusedRowCellValue("documento")
            Consulta.Mensaje = "Seguro que desea Anular el Doc. " & numero_doc
            Consulta.Text = "Aprobación"
            Consulta.ShowDialog()
            If Consulta.Respuesta = True Then
                ' As with disapproval, a False result leaves the tray unchanged and shows no
                ' message.
                Dim resultado As Boolean = TelviZo.BusinessLogic.Compra_Orden_BL.anularOC(gvCabecera.GetFocusedRowCellValue("idorden"), gvCabecera.GetFocusedRowCellValue("idauditoria"))
                If resultado Then
                    actualizar()
                    AlertControl1.Show(Me, "Exito", "Se Anulo el documento " & gvCabecera.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick_1(sender As Object, e As ItemClickEventArgs) Handles btnExcel.ItemClick
        Exportar()
    End Sub
    Public Sub Exportar()
        ' GetTempFileName creates an empty temporary file and returns its path; appending the
        ' suffix gives a different name, such as tmpAB12.tmp_Productos.xls, next to it.
        Dim Archivo As String = My.Computer.FileSystem.GetTempFileName & "_Productos.xls"
        gvCabecera.ExportToXls(Archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with the application that Windows associates with .xls.
        Process.Start(Archivo)
    End Sub
    Private Sub btnRutaAprobacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRutaAprobacion.ItemClick
        ' A route can only be shown for rows that have an idbandeja above 0.
        If gvCabecera.GetFocusedRowCellValue("idbandeja") > 0 Then
            Dim aprobacionOC As New RutaAprobacion
            aprobacionOC.Idbandeja = gvCabecera.GetFocusedRowCellValue("idbandeja")
            aprobacionOC.Idorden = gvCabecera.GetFocusedRowCellValue("idorden")
            ' A DBNull approver is turned into "", so Flag_ppto is "S" only when the row names a
            ' budget approver.
            Dim usuarioP As String = IIf(IsDBNull(gvCabecera.GetFocusedRowCellValue("usuario_aprobador_ppto")), "", gvCabecera.GetFocusedRowCellValue("usuario_aprobador_ppto"))
            aprobacionOC.Flag_ppto = IIf(usuarioP = "", "N", "S")
            aprobacionOC.ShowDialog()
        Else
            AlertControl1.Show(Me, "Proceso denegado", "la O.C. no tiene ruta de aprobación", "", My.Resources.problema)
        End If
    End Sub
    Public Sub personaliza()
        Select Case General.CredencialSistema
            Case General.eCredencial.SyreNia
                ' For SyreNia, Mes Gasto and Mon. are moved into GridBand5 at positions 0 and 2.
                ColMEsGasto.OwnerBand = GridBand5
                ColMEsGasto.ColVIndex = 0
                colMoneda.OwnerBand = GridBand5
                colMoneda.ColVIndex = 2
        End Select
    End Sub
#Region "Ver Detalles"
    Public Sub verDetalle()
        If (gvCabecera.GetFocusedRowCellValue("idorden") = Nothing) Then
            'No deberia entrar aqui nunca, pero por si acaso paso algo
        Else
            btnProgreso.Visibility = BarItemVisibility.Always
            ' Disabling the header grid blocks further clicks while BackgroundWorker2 runs, since
            ' another RunWorkerAsync on a busy worker would throw.
            gcCabecera.Enabled = False
            gcCabecera.BackColor = Color.Red
            BackgroundWorker2.RunWorkerAsync()
        End If
    End Sub
    Public Sub verDetalleInicio()
        Try
            If (System.Configuration.ConfigurationManager.AppSettings("flag_verdetalleAP") = "S") Then
                ' Skips the query when the detail setting is off, which leaves TBDet as it was.
                TBDet = TelviZo.BusinessLogic.Compra_Orden_BL.Listar_Todos_Detalles(gvCabecera.GetFocusedRowCellValue("idorden"))
            End If
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub VerDetalleFin()
        btnProgreso.Visibility = BarItemVisibility.Never
        gcCabecera.Enabled = True
        gcCabecera.BackColor = Color.Transparent
        ' On error the detail grid is not rebound, and msg_error is cleared so that the next load
        ' starts clean.
        If (msg_error <> "") Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "", My.Resources.problema)
            msg_error = ""
        Else
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()
        End If
    End Sub

#End Region
    ''' <summary>
    ''' A single click on the header grid loads the focused order's details in the background.
    ''' </summary>
    Private Sub gcCabecera_Click(sender As Object, e As EventArgs) Handles gcCabecera.Click
        verDetalle()
    End Sub

    Private Sub BackgroundWorker2_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        verDetalleInicio()
    End Sub
    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        VerDetalleFin()
    End Sub

    ''' <summary>
    ''' A double click opens the focused order for editing through the same path as the view button.
    ''' </summary>
    Private Sub gcCabecera_DoubleClick(sender As Object, e As EventArgs) Handles gcCabecera.DoubleClick
        editar()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
End Class
