' Shows the purchase orders waiting for approval by the user whose id is in the app settings, and
' lets that user approve, disapprove, void or open the focused order. Header rows are loaded into
' TB on BackgroundWorker1 and bound to gcCabecera only in its completion handler. The detail rows
' of a clicked order are loaded into TBDet on BackgroundWorker2 in the same way. Errors on the
' worker threads are passed back to the UI thread through msje_error and msg_error. Each action
' that changes an order calls actualizar afterwards, which reloads the list asynchronously.
Imports System.Configuration
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class bandejaAprobacionMultipleOCCorporativa
    ''' <summary>
    ''' Filled on the worker thread and bound to the grid only after the worker completes. Rows
    ''' deleted during the load are hidden by the default view, so they never appear.
    ''' </summary>
    Dim TB As DataTable
    Dim TBDet As DataTable
    ''' <summary>
    ''' Error text from the detail load. An empty string means success, and VerDetalleFin clears it
    ''' once shown.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' Error text from the header load. It is reset at the start of each DoWork and checked in
    ''' RunWorkerCompleted.
    ''' </summary>
    Dim msje_error As String

    ''' <summary>
    ''' The IsBusy check is needed because RunWorkerAsync throws when the worker is still running.
    ''' Approve and disapprove stay disabled until RunWorkerCompleted enables them again.
    ''' </summary>
    Sub actualizar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        btnProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnAprobar.Enabled = False
        btnDesaprobar.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub bandejaAprobacionOC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' The load is started first and runs while the layout and the unit-of-measure list are set up.
    ''' Any setup failure is reported through the same alert used elsewhere.
    ''' </summary>
    Sub inicio()
        Try
            actualizar()
            Me.visor()
            personaliza()

            cbUM.DataSource = Unidad_Medida_BL.ListaCB

            ' The project column stays hidden unless flag_proyectoOC is exactly "S".
            If ConfigurationManager.AppSettings("flag_proyectoOC") = "S" Then
                colProyecto.Visible = True
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' With flag_verDetalleAP set to "S", the header and detail panels split the height evenly.
    ''' Otherwise the detail panel is hidden and the header fills the container.
    ''' </summary>
    Sub visor()
        If ConfigurationManager.AppSettings("flag_verDetalleAP") = "S" Then
            SplitContainerControl1.Panel1.Height = SplitContainerControl1.Height / 2
            SplitContainerControl1.Panel2.Height = SplitContainerControl1.Height / 2
        Else
            SplitContainerControl1.Panel1.Dock = DockStyle.Fill
            SplitContainerControl1.Panel2.Height = 0
            SplitContainerControl1.Panel2.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Runs off the UI thread, so it touches only TB and msje_error. Any exception ends filtering
    ''' early and leaves its message for the completion handler.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        msje_error = ""
        Try
            Dim be As Aprobaciones_BE
            Dim TB_RUTA As DataTable
            Dim nivel_maximo As Integer

            TB = Compra_Orden_BL.aprobacionesMultiplesPorUsuario(ConfigurationManager.AppSettings("usuario_id"), "013", True)
            ' Under Credencial38 the amounts become net of tax. For example, importe_soles 118
            ' with impuesto_soles 18 becomes 100. AcceptChanges then commits these edits as the
            ' rows' current values.
            If TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.Credencial38 Then
                For Each row As DataRow In TB.Rows
                    row("importe_soles") = row("importe_soles") - row("impuesto_soles")
                    row("importe_dolares") = row("importe_dolares") - row("impuesto_dolares")
                Next
                TB.AcceptChanges()
            End If

            Dim row_ As DataRow
            TB_RUTA = New DataTable
            For Each row As DataRow In TB.Rows
                be = New Aprobaciones_BE
                be = Aprobaciones_BL.traeAprobacionPoriD(row("idaprobacion"))
                ' Only approvals marked sequential are filtered. Other orders stay visible at any
                ' level.
                If be.Flag_secuencia = "S" Then
                    TB_RUTA = Compra_Orden_BL.rutaAprobacion(row("idbandeja"))
                    ' Compute returns DBNull when no route row has flag_aprobado 'N'. Such an
                    ' order is left as it is.
                    Dim minimo As Object = TB_RUTA.Compute("min(nivel)", "flag_aprobado='N'")
                    If IsDBNull(minimo) Then Continue For
                    ' The lowest level still pending is the step the route is on. For example,
                    ' with levels 1 approved and 2 and 3 pending, nivel_maximo is 2.
                    nivel_maximo = minimo
                    ' This loop only checks whether the current user has any route row. The
                    ' comparison uses the order row's own nivel, not the route row's. If the user
                    ' has no route row, the order stays in the list.
                    For Each row_ In TB_RUTA.Select("codigo_usuario='" & ConfigurationManager.AppSettings("usuario_id") & "'")
                        ' An order at level 3 while the route is at step 2 is removed, because it
                        ' is not yet this user's turn.
                        If row("nivel") <> nivel_maximo Then
                            row.Delete()
                            Exit For
                        End If
                    Next
                End If

            Next
        Catch ex As Exception
            msje_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. The buttons are enabled again even on error, and the grid then keeps
    ''' its previous data source.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        btnProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnAprobar.Enabled = True
        btnDesaprobar.Enabled = True
        If msje_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msje_error, My.Resources.problema)
            Exit Sub
        End If
        gcCabecera.DataSource = TB
        gvCabecera.BestFitColumns()
    End Sub

    Private Sub btnAprobar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick
        Try
            If gvCabecera.GetFocusedRowCellValue("idorden") > 0 Then
                Dim msg As New Mensaje_Confirmacion

                Dim doc As String = gvCabecera.GetFocusedRowCellValue("documento")
                msg.Mensaje = "Seguro que desea Aprobar el Doc. " & doc
                msg.Text = "Aprobación"
                msg.ShowDialog()
                If msg.Respuesta Then
                    ' An order with a positive level may have a next approver. For one at level 0
                    ' or below, the order's requerido value is passed straight to the approval.
                    If gvCabecera.GetFocusedRowCellValue("nivel") > 0 Then
                        Dim ht_superior As New Hashtable
                        Dim documento As String
                        ht_superior = Compra_Orden_BL.buscaAprobadorSuperior(gvCabecera.GetFocusedRowCellValue("idbandeja"), gvCabecera.GetFocusedRowCellValue("nivel"), True)
                        ' When a superior exists, that person is emailed and "N" is passed as the
                        ' last argument. When none is found, the requerido value is passed
                        ' instead.
                        If Not IsNothing(ht_superior) Then
                            Dim mensaje, mail, subject As String
                            documento = "N"
                            mail = ""
                            mensaje = ""
                            subject = ""

                            subject = "OC " & gvCabecera.GetFocusedRowCellValue("documento") & " | " & gvCabecera.GetFocusedRowCellValue("titulo_uso") & " Por Aprobar"
                            mail = ht_superior("email")
                            mensaje &= "Usted tiene una nueva OC por aprobar en la bandeja de su sistema de compras<br><br>"
                            mensaje = mensaje & " " & ht_superior("nombre") & "<BR>"
                            mensaje &= "<br><br><br><br>Torberio: Sistema de Compras"
                            ' Substring(0, mail.Length) yields the whole address. The email is
                            ' sent before the approval is recorded, so if the approval call fails,
                            ' the email has already gone out.
                            Varios_BL.envioEmail("", mail.Substring(0, mail.Length), subject, mensaje, "N", "", ConfigurationManager.AppSettings("idgestor"))
                        Else
                            documento = gvCabecera.GetFocusedRowCellValue("requerido")
                        End If
                        Compra_Orden_BL.aprobacionPorUsuarioOC(gvCabecera.GetFocusedRowCellValue("idbandeja"), gvCabecera.GetFocusedRowCellValue("idorden"), gvCabecera.GetFocusedRowCellValue("idauditoria"), documento)
                    Else
                        Compra_Orden_BL.aprobacionPorUsuarioOC(gvCabecera.GetFocusedRowCellValue("idbandeja"), gvCabecera.GetFocusedRowCellValue("idorden"), gvCabecera.GetFocusedRowCellValue("idauditoria"), gvCabecera.GetFocusedRowCellValue("requerido"))
                    End If

                    ' actualizar only starts the worker and returns, so the grid is still bound to
                    ' the old table when the message reads the focused document.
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

    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVer.ItemClick
        editar()
    End Sub

    Private Sub btnDesaprobar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDesaprobar.ItemClick
        If gvCabecera.GetFocusedRowCellValue("idorden") > 0 Then
            Dim msg As New Mensaje_Confirmacion

            Dim doc As String = gvCabecera.GetFocusedRowCellValue("documento")
            msg.Mensaje = "Seguro que desea Desaprobar el Doc. " & doc
            msg.Text = "Desaprobación"
            msg.ShowDialog()
            If msg.Respuesta Then
                Dim frm As New Motivo_Referencia
                frm.Titulo = "Mensaje"
                frm.ShowDialog()
                ' The reason form sets Tag to 1 to show that a reason was accepted. Any other
                ' value drops the disapproval silently.
                If frm.Tag = 1 Then
                    Dim referencia As String
                    referencia = frm.Referencia
                    ' The list is reloaded only when desaprobarOC returns True. A False result
                    ' shows no message.
                    If Compra_Orden_BL.desaprobarOC(gvCabecera.GetFocusedRowCellValue("idorden"), gvCabecera.GetFocusedRowCellValue("idauditoria"), referencia) Then
                        actualizar()
                        AlertControl1.Show(Me, "Exito", "Se Desaprobo el documento " & gvCabecera.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                    End If
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub BarLargeButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Sub editar()
        If gvCabecera.GetFocusedRowCellValue("idorden") > 0 Then
            Dim img As Tran_Orden_Compra_Edit

            ' Looks for an MDI sibling tagged with this order's id and focuses it, so the same
            ' order is never opened twice. This requires the form to have an MdiParent.
            For Each frm As Form In Me.MdiParent.MdiChildren
                If frm.Tag = "ORDEN-COMPRA-" & gvCabecera.GetFocusedRowCellValue("idorden") Then
                    frm.Focus()
                    Exit Sub
                End If
            Next

            img = New Tran_Orden_Compra_Edit()
            img.Id_Registro = gvCabecera.GetFocusedRowCellValue("idorden")
            img.Tag = "ORDEN-COMPRA-" & gvCabecera.GetFocusedRowCellValue("idorden")
            ' Opens the editor in approver mode, using the same tag format that the search above
            ' matches.
            img.Aprobador = True
            img.MdiParent = Me.MdiParent
            img.Show()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        If gvCabecera.GetFocusedRowCellValue("idorden") > 0 Then
            Dim msg As New Mensaje_Confirmacion

            Dim doc As String = gvCabecera.GetFocusedRowCellValue("documento")
            msg.Mensaje = "Seguro que desea Anular el Doc. " & doc
            msg.Text = "Aprobación"
            msg.ShowDialog()
            If msg.Respuesta Then
                ' As with disapproval, the list is refreshed and success is shown only when
                ' anularOC returns True.
                If Compra_Orden_BL.anularOC(gvCabecera.GetFocusedRowCellValue("idorden"), gvCabecera.GetFocusedRowCellValue("idauditoria")) Then
                    actualizar()
                    AlertControl1.Show(Me, "Exito", "Se Anulo el documento " & gvCabecera.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExcel.ItemClick
        Exportar()
    End Sub

    Sub Exportar()
        ' GetTempFileName returns a unique temporary path, and appending "_Productos.xls" makes a
        ' new file path beside it. Process.Start then opens the export with whatever program is
        ' associated with .xls.
        Dim file As String = My.Computer.FileSystem.GetTempFileName & "_Productos.xls"
        gvCabecera.ExportToXls(file)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(file)
    End Sub

    Private Sub btnRutaAprobacion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRutaAprobacion.ItemClick
        ' Orders without a positive idbandeja have no route to show.
        If gvCabecera.GetFocusedRowCellValue("idbandeja") > 0 Then
            Dim frm As New RutaAprobacion
            frm.Idbandeja = gvCabecera.GetFocusedRowCellValue("idbandeja")
            frm.Idorden = gvCabecera.GetFocusedRowCellValue("idorden")

            ' A DBNull approver is treated as empty. Flag_ppto is "S" only when a budget approver
            ' user is present.
            Dim aprobador_ppto As String = IIf(IsDBNull(gvCabecera.GetFocusedRowCellValue("usuario_aprobador_ppto")), "", gvCabecera.GetFocusedRowCellValue("usuario_aprobador_ppto"))
            frm.Flag_ppto = IIf(aprobador_ppto = "", "N", "S")
            frm.ShowDialog()
        Else
            AlertControl1.Show(Me, "Proceso denegado", "la O.C. no tiene ruta de aprobación", "", My.Resources.problema)
        End If
    End Sub

    Sub personaliza()
        ' Under Credencial38, the month-of-expense and currency columns move into GridBand5 at
        ' positions 0 and 2. Other credentials keep the designer layout.
        Select Case General.CredencialSistema
            Case General.eCredencial.Credencial38
                ColMEsGasto.OwnerBand = GridBand5
                ColMEsGasto.ColVIndex = 0
                colMoneda.OwnerBand = GridBand5
                colMoneda.ColVIndex = 2
        End Select
    End Sub

    ''' <summary>
    ''' The header grid is disabled while details load. This stops the focused row from changing
    ''' before the worker reads it, and stops another click from calling RunWorkerAsync on a busy
    ''' worker.
    ''' </summary>
    Sub verDetalle()
        If gvCabecera.GetFocusedRowCellValue("idorden") = Nothing Then Exit Sub
        btnProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        gcCabecera.Enabled = False
        gcCabecera.BackColor = Color.Red
        BackgroundWorker2.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Reads "flag_verdetalleAP", which differs from visor's key only in case. AppSettings lookup
    ''' ignores case, so both read the same setting. When the flag is not "S", TBDet keeps its
    ''' previous contents.
    ''' </summary>
    Sub verDetalleInicio()
        Try
            If ConfigurationManager.AppSettings("flag_verdetalleAP") = "S" Then
                TBDet = Compra_Orden_BL.Listar_Todos_Detalles(gvCabecera.GetFocusedRowCellValue("idorden"))
            End If
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' The error text is cleared after the alert is shown, so the next successful load is not
    ''' reported as a failure.
    ''' </summary>
    Sub VerDetalleFin()
        btnProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        gcCabecera.Enabled = True
        gcCabecera.BackColor = Color.Transparent
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "", My.Resources.problema)
            msg_error = ""
        Else
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()
        End If
    End Sub

    Private Sub gcCabecera_Click(sender As Object, e As EventArgs) Handles gcCabecera.Click
        verDetalle()
    End Sub

    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        verDetalleInicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        VerDetalleFin()
    End Sub

    ''' <summary>
    ''' A double-click also raises Click, so the order's details start loading as its editor opens.
    ''' </summary>
    Private Sub gcCabecera_DoubleClick(sender As Object, e As EventArgs) Handles gcCabecera.DoubleClick
        editar()
    End Sub
End Class
