' Shows the purchase orders waiting for approval by the configured user and lets them approve,
' disapprove with a comment, annul, open or export them. BackgroundWorker1 loads the header list:
' actualizar starts it, DoWork fills TB and, for Dorderia, takes the tax out of the amounts, and
' RunWorkerCompleted binds TB to gcCabecera or shows msje_error. Clicking a header row starts
' BackgroundWorker2 through verDetalle, verDetalleInicio and VerDetalleFin, which fill TBDet into
' gcDetalle and share msg_error. Each action uses the focused row's idorden and idauditoria and
' then calls actualizar to reload the list.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration
Public Class bandejaAprobacionOC
    ''' <summary>
    ''' Header rows. DoWork writes them on the worker thread and RunWorkerCompleted binds them on
    ''' the UI thread, so the grid keeps showing the previous table until a reload finishes.
    ''' </summary>
    Private TB As DataTable
    ''' <summary>
    ''' Detail rows of the focused order, filled by verDetalleInicio and bound by VerDetalleFin.
    ''' </summary>
    Private TBDet As DataTable
    ''' <summary>
    ''' Header-load error text. Each DoWork resets it to "", so a non-empty value at completion
    ''' means that run failed.
    ''' </summary>
    Private msje_error As String
    ''' <summary>
    ''' Detail-load error text. It is cleared after it is shown in VerDetalleFin, not at the start
    ''' of a load.
    ''' </summary>
    Private msg_error As String
    ''' <summary>
    ''' Checks IsBusy first because RunWorkerAsync raises an exception if the worker is already
    ''' running.
    ''' </summary>
    Sub actualizar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            btnProgreso.Visibility = BarItemVisibility.Always
            ' Approve and disapprove stay disabled during a reload. RunWorkerCompleted enables
            ' them again on both success and failure.
            btnAprobar.Enabled = False
            btnDesaprobar.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    Private Sub bandejaAprobacionOC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    ''' <summary>
    ''' actualizar only starts the worker, so visor and the project-column flag run before the data
    ''' arrives. An exception from these steps shows an alert instead of ending the load. Errors
    ''' inside the worker are handled by msje_error.
    ''' </summary>
    Sub inicio()
        Try
            cbUM.DataSource = Unidad_Medida_BL.ListaCB
            personaliza()
            actualizar()
            visor()
            If ConfigurationManager.AppSettings("flag_proyectoOC") = "S" Then
                colProyecto.Visible = True
            End If
        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' When flag_verDetalleAP is "S", the height is split evenly between the header and detail
    ''' panels. Otherwise the detail panel is hidden and the header panel fills the control.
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
    ''' Dorderia moves Mes Gasto and Moneda into GridBand5, at positions 0 and 2.
    ''' </summary>
    Sub personaliza()
        ' For Campesino and Talmenix the area and title columns are hidden. Any other credential
        ' keeps the designer layout.
        Select Case General.CredencialSistema
            Case General.eCredencial.Campesino
                colAreaTrabajo.Visible = False
                colTitulo.Visible = False
            Case General.eCredencial.Talmenix
                colAreaTrabajo.Visible = False
                colTitulo.Visible = False
            Case General.eCredencial.Dorderia
                ColMesGasto.OwnerBand = GridBand5
                ColMesGasto.ColVIndex = 0
                colMoneda.OwnerBand = GridBand5
                colMoneda.ColVIndex = 2
        End Select
    End Sub
    ''' <summary>
    ''' Runs on a background thread. It writes only fields and calls the business layer, and it
    ''' records errors in msje_error instead of letting them reach e.Error.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        msje_error = ""
        Try
            TB = Compra_Orden_BL.aprobacionesPedientesPorUsuario(ConfigurationManager.AppSettings("usuario_id"))
            If General.CredencialSistema = General.eCredencial.Dorderia Then
                For Each dr As DataRow In TB.Rows
                    ' Dorderia shows amounts without tax, with a null treated as 0. For example,
                    ' importe_soles 118.00 and impuesto_soles 18.00 show as 100.00.
                    dr("importe_soles") = IIf(IsDBNull(dr("importe_soles")), 0, dr("importe_soles")) - IIf(IsDBNull(dr("impuesto_soles")), 0, dr("impuesto_soles"))
                    ' The same null-as-zero subtraction is applied to the dollar columns.
                    dr("importe_dolares") = IIf(IsDBNull(dr("importe_dolares")), 0, dr("importe_dolares")) - IIf(IsDBNull(dr("impuesto_dolares")), 0, dr("impuesto_dolares"))
                Next
                ' Marks the adjusted rows as unchanged, so the net amounts look like loaded values
                ' and not pending edits.
                TB.AcceptChanges()
            End If
        Catch ex As Exception
            msje_error = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread. On failure it returns before binding, so the grid keeps the previous
    ''' TB.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        btnProgreso.Visibility = BarItemVisibility.Never
        btnAprobar.Enabled = True
        btnDesaprobar.Enabled = True
        If msje_error <> "" Then
            AlertControl1.Show(Me, "Proceso denegando", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msje_error, My.Resources.problema)
            Exit Sub
        End If
        gcCabecera.DataSource = TB
        gvCabecera.BestFitColumns()
    End Sub
    Private Sub btnAprobar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick
        ' Only a focused row whose idorden is above 0 continues. Otherwise the "no record
        ' selected" alert is shown.
        If gvCabecera.GetFocusedRowCellValue("idorden") > 0 Then
            Dim msg As New Mensaje_Confirmacion
            Dim documento As String = gvCabecera.GetFocusedRowCellValue("documento")
            msg.Mensaje = "Seguro que desea Aprobar el Doc. " & documento
            msg.Text = "Aprobación"
            msg.ShowDialog()
            If msg.Respuesta Then
                ' If aprobarOC returns False, no message is shown and the list is not reloaded.
                If Compra_Orden_BL.aprobarOC(gvCabecera.GetFocusedRowCellValue("idorden"), gvCabecera.GetFocusedRowCellValue("idauditoria")) Then
                    actualizar()
                    ' Clears the detail grid so the lines of the order just approved are not left
                    ' on screen.
                    gcDetalle.DataSource = Nothing
                    gvDetalle.RefreshData()
                    ' actualizar has only started the reload. The grid still shows the old TB
                    ' here, so the focused row is still the approved document.
                    AlertControl1.Show(Me, "Exito", "Se Aprobo el documento " & gvCabecera.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVer.ItemClick
        editar()
    End Sub

    ''' <summary>
    ''' Needs two confirmations: the yes/no dialog, then the comment dialog. The comment dialog
    ''' counts as accepted only when it sets Tag to 1. Any other Tag ends the action without calling
    ''' desaprobarOC. The comment is passed as Referencia.
    ''' </summary>
    Private Sub btnDesaprobar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDesaprobar.ItemClick
        If gvCabecera.GetFocusedRowCellValue("idorden") > 0 Then
            Dim msg As New Mensaje_Confirmacion
            Dim documento As String = gvCabecera.GetFocusedRowCellValue("documento")
            msg.Mensaje = "Seguro que desea Desaprobar el Doc. " & documento
            msg.Text = "Desaprobación"
            msg.ShowDialog()
            If msg.Respuesta Then
                Dim Motivo As New Motivo_Referencia
                Motivo.Titulo = "Comentario"
                Motivo.ShowDialog()
                If Motivo.Tag = 1 Then
                    Dim Referencia As String
                    Referencia = Motivo.Referencia
                    If Compra_Orden_BL.desaprobarOC(gvCabecera.GetFocusedRowCellValue("idorden"), gvCabecera.GetFocusedRowCellValue("idauditoria"), Referencia) Then
                        actualizar()
                        ' As in approval, the reload is still running, so this reads the document
                        ' of the row just disapproved.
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

    Private Sub GridControl2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        editar()
    End Sub
    ''' <summary>
    ''' Campesino and Talmenix open the small edit form. Every other credential opens the full edit
    ''' form with Aprobador set, after first looking for an open window of the same order.
    ''' </summary>
    Sub editar()
        If gvCabecera.GetFocusedRowCellValue("idorden") > 0 Then
            Select Case General.CredencialSistema
                Case General.eCredencial.Campesino

                    Dim nuevo As New Tran_Orden_Compra_Mini_Edit
                    nuevo.Id_Registro = gvCabecera.GetFocusedRowCellValue("idorden")
                    nuevo.Tag = "ORDEN-COMPRA-" & gvCabecera.GetFocusedRowCellValue("idorden")
                    nuevo.MdiParent = MdiParent
                    nuevo.Show()
                Case General.eCredencial.Talmenix

                    Dim nuevo As New Tran_Orden_Compra_Mini_Edit
                    nuevo.Id_Registro = gvCabecera.GetFocusedRowCellValue("idorden")
                    nuevo.Tag = "ORDEN-COMPRA-" & gvCabecera.GetFocusedRowCellValue("idorden")
                    nuevo.MdiParent = MdiParent
                    nuevo.Show()
                Case Else
                    ' An edit form for this order is found by its Tag "ORDEN-COMPRA-<idorden>".
                    ' The Tag set below must keep that exact format or a second copy opens. The
                    ' Campesino and Talmenix forms are opened new every time.
                    For Each f As Form In MdiParent.MdiChildren
                        If f.Tag = "ORDEN-COMPRA-" & gvCabecera.GetFocusedRowCellValue("idorden") Then
                            f.Focus()
                            Exit Sub
                        End If
                    Next

                    ' Reached only when no MDI child has this order's Tag.
                    Dim nuevo As New Tran_Orden_Compra_Edit
                    nuevo.Id_Registro = gvCabecera.GetFocusedRowCellValue("idorden")
                    nuevo.Tag = "ORDEN-COMPRA-" & gvCabecera.GetFocusedRowCellValue("idorden")
                    nuevo.Aprobador = True
                    nuevo.MdiParent = MdiParent
                    nuevo.Show()
            End Select
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    Private Sub GridControl2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Follows the same confirm, call and reload steps as approval, but calls anularOC and does not
    ''' clear the detail grid.
    ''' </summary>
    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        If gvCabecera.GetFocusedRowCellValue("idorden") > 0 Then
            Dim msg As New Mensaje_Confirmacion
            Dim documento As String = gvCabecera.GetFocusedRowCellValue("documento")
            msg.Mensaje = "Seguro que desea Anular el Doc. " & documento
            msg.Text = "Aprobación"
            msg.ShowDialog()
            If msg.Respuesta Then
                If Compra_Orden_BL.anularOC(gvCabecera.GetFocusedRowCellValue("idorden"), gvCabecera.GetFocusedRowCellValue("idauditoria")) Then
                    actualizar()
                    AlertControl1.Show(Me, "Exito", "Se Anulo el documento " & gvCabecera.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExcel.ItemClick
        Exportar()
    End Sub
    ''' <summary>
    ''' GetTempFileName creates a temporary file and returns its path. Appending "_Orden_Compra.xls"
    ''' gives a new path, for example "...\tmp5.tmp_Orden_Compra.xls". Because that path ends in
    ''' .xls, Process.Start opens it with the program registered for that extension.
    ''' </summary>
    Sub Exportar()
        Dim ls_file As String = My.Computer.FileSystem.GetTempFileName() & "_Orden_Compra.xls"
        gvCabecera.ExportToXls(ls_file)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(ls_file)
    End Sub
    ''' <summary>
    ''' Loads nothing when there is no focused idorden.
    ''' </summary>
    Sub verDetalle()
        If gvCabecera.GetFocusedRowCellValue("idorden") = Nothing Then
            Exit Sub
        End If

        btnProgreso.Visibility = BarItemVisibility.Always
        ' Disabling the header grid and turning it red during the load keeps the focused row from
        ' changing and blocks further clicks, so verDetalleInicio reads the same idorden. It also
        ' means the worker is not started again while it is busy.
        gcCabecera.Enabled = False
        gcCabecera.BackColor = Color.Red
        BackgroundWorker2.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs on BackgroundWorker2's thread. If the flag is not "S", TBDet keeps its previous value,
    ''' which is Nothing before the first load, and VerDetalleFin binds that.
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
    ''' Restores the header grid before checking for an error, so the grid is usable again even
    ''' after a failed load.
    ''' </summary>
    Sub VerDetalleFin()
        btnProgreso.Visibility = BarItemVisibility.Never
        gcCabecera.Enabled = True
        gcCabecera.BackColor = Color.Transparent
        If msg_error <> "" Then
            ' Unlike the header alert, this one does not show the exception text.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "", My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If
        gcDetalle.DataSource = TBDet
        gvDetalle.BestFitColumns()


    End Sub

    Private Sub gcCabecera_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        verDetalle()
    End Sub

    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        verDetalleInicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        VerDetalleFin()
    End Sub

    Private Sub gvCabecera_Click(sender As Object, e As EventArgs) Handles gvCabecera.Click
        verDetalle()
    End Sub

    ''' <summary>
    ''' Double-clicking a header row opens the order in the same way as btnVer.
    ''' </summary>
    Private Sub gvCabecera_DoubleClick(sender As Object, e As EventArgs) Handles gvCabecera.DoubleClick
        editar()
    End Sub
End Class
