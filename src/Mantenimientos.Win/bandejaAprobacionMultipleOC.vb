' Lists the purchase orders that the configured user has to approve and lets them approve,
' disapprove, annul, open, export or view the approval route of the focused order. The header list
' loads on BackgroundWorker1: DoWork fills TB and keeps any error in msje_error, and
' RunWorkerCompleted binds TB to the grid and turns the approve and disapprove buttons back on
' after actualizar turned them off. Clicking a header row starts BackgroundWorker2, which fills
' TBDet through verDetalleInicio and binds it in VerDetalleFin, with msg_error carrying any
' failure between them. After an approve, or a disapprove or annul that the business layer reports
' as done, actualizar reloads the list.
Imports DevExpress.XtraGrid.Views.Base
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Public Class bandejaAprobacionMultipleOC

    ''' <summary>
    ''' TB holds the header rows loaded on BackgroundWorker1, and TBDet holds the lines of the
    ''' focused order loaded on BackgroundWorker2. Each is filled off the UI thread and bound to its
    ''' grid only in the matching completion handler.
    ''' </summary>
    Private TB, TBDet As DataTable
    ''' <summary>
    ''' Error text from the detail load. VerDetalleFin clears it after showing it, so the next
    ''' detail load starts from empty.
    ''' </summary>
    Private msg_error As String
    ''' <summary>
    ''' Error text from the header load. DoWork resets it to empty on every run, so
    ''' RunWorkerCompleted reports only the latest failure.
    ''' </summary>
    Private msje_error As String
    ''' <summary>
    ''' Starts the header reload unless one is already running, because calling RunWorkerAsync on a
    ''' busy worker would throw. Approve and disapprove stay off until RunWorkerCompleted turns them
    ''' on again, so they cannot act on a list that is being replaced.
    ''' </summary>
    Public Sub actualizar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla",
                              "error", My.Resources.problema)
        Else
            btnProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnAprobar.Enabled = False
            btnDesaprobar.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

   
    Private Sub bandejaAprobacionOC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' The reload is only started here, so visor, personaliza and the unit combo set up the form
    ''' while the query is still running in the background.
    ''' </summary>
    Public Sub inicio()
        Try
            actualizar()
            visor()
            personaliza()

            cbUM.DataSource = Unidad_Medida_BL.ListaCB

            ' The project column shows only when the flag_proyectoOC setting is exactly "S".
            If System.Configuration.ConfigurationManager.AppSettings("flag_proyectoOC") = "S" Then colProyecto.Visible = True
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                             ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub visor()
        ' With the detail setting on, the two panels share the height equally; for example, a
        ' height of 600 gives 300 to each. With it off, the header grid fills the control and the
        ' detail panel is hidden.
        If System.Configuration.ConfigurationManager.AppSettings("flag_verDetalleAP") = "S" Then
            SplitContainerControl1.Panel1.Height = SplitContainerControl1.Height / 2
            SplitContainerControl1.Panel2.Height = SplitContainerControl1.Height / 2
        Else
            SplitContainerControl1.Panel1.Dock = DockStyle.Fill
            SplitContainerControl1.Panel2.Height = 0
            SplitContainerControl1.Panel2.Visible = False
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        msje_error = ""
        Try
            ' Loads the pending approvals for the user id in the usuario_id setting and passes
            ' fixed arguments to the query.
            TB = Compra_Orden_BL.aprobacionesMultiplesPorUsuario(System.Configuration.ConfigurationManager.AppSettings("usuario_id"), "013", False)

            If General.CredencialSistema = General.eCredencial.Jalnonia Then

                For Each row As DataRow In TB.Rows
                    ' Under the Jalnonia credential the amounts are shown net of tax, e.g.
                    ' importe_soles 118 and impuesto_soles 18 show as 100.
                    row("importe_soles") = row("importe_soles") - row("impuesto_soles")
                    row("importe_dolares") = row("importe_dolares") - row("impuesto_dolares")

                Next
                ' Commits the net amounts so the rows are Unchanged again. The Delete calls below
                ' then mark rows as Deleted, and they drop out of the grid's default view.
                TB.AcceptChanges()
            End If

            'verificar si es secuencial y nivel
            Dim nivelOC As Integer
            Dim DV As New DataTable
            For Each r As DataRow In TB.Rows
                Dim objAprob As New Aprobaciones_BE
                objAprob = Aprobaciones_BL.traeAprobacionPoriD(r("idaprobacion"))
                ' Only approvals flagged as sequential are filtered by level. Rows for other
                ' approvals are always kept.
                If objAprob.Flag_secuencia = "S" Then
                    DV = Compra_Orden_BL.rutaAprobacion(r("idbandeja"))
                    ' nivelOC is the lowest level in the order's route that is still unapproved.
                    ' For example, with levels 1 (approved), 2 and 3 (both 'N'), nivelOC is 2.
                    nivelOC = DV.Compute("min(nivel)", "flag_aprobado='N'")
                    Dim rowsDV As DataRow()
                    ' The inner loop acts only when the current user appears in the route. On the
                    ' first match it deletes the row if its level is not nivelOC, so in the
                    ' example above a level 3 row is hidden until level 2 approves.
                    rowsDV = DV.Select("codigo_usuario='" & System.Configuration.ConfigurationManager.AppSettings("usuario_id") & "'")
                    For Each rDV As DataRow In rowsDV
                        If r("nivel") <> nivelOC Then
                            r.Delete()
                            Exit For
                        End If
                    Next
                End If
            Next
        Catch ex As Exception
            msje_error = ex.Message
        End Try

    End Sub


    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        btnProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnAprobar.Enabled = True
        btnDesaprobar.Enabled = True
        ' On failure the grid keeps whatever it was bound to before, but the buttons have already
        ' been turned back on.
        If msje_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                             msje_error, My.Resources.problema)
            Exit Sub
        End If
        gcCabecera.DataSource = TB
        gvCabecera.BestFitColumns()
    End Sub

    

    Private Sub btnAprobar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick
        Try

            ' A focused order id above zero is the check that a row is selected, and the
            ' disapprove, annul and open actions use the same check.
            If gvCabecera.GetFocusedRowCellValue("idorden") > 0 Then
                Dim mc As New Mensaje_Confirmacion
                Dim docu As String = gvCabecera.GetFocusedRowCellValue("documento")
                mc.Mensaje = "Seguro que desea Aprobar el Doc. " & docu
                mc.Text = "Aprobación"
                mc.ShowDialog()
                If mc.Respuesta Then

                    ''''''''''------ si cumple con secuencia y nivel
                    If gvCabecera.GetFocusedRowCellValue("nivel") > 0 Then
                        Dim dtApNivel As New Hashtable
                        dtApNivel = Compra_Orden_BL.buscaAprobadorSuperior(gvCabecera.GetFocusedRowCellValue("idbandeja"), gvCabecera.GetFocusedRowCellValue("nivel"), False)
                        Dim requeridos As String = Nothing
                        If Not IsNothing(dtApNivel) Then
                            ''todavia existe nivel superior
                        Else
                            requeridos = gvCabecera.GetFocusedRowCellValue("requerido")
                        End If

                        Compra_Orden_BL.aprobacionPorUsuarioOC(gvCabecera.GetFocusedRowCellValue("idbandeja"), gvCabecera.GetFocusedRowCellValue("idorden"), gvCabecera.GetFocusedRowCellValue("idauditoria"), requeridos)
                    Else
                        Compra_Orden_BL.aprobacionPorUsuarioOC(gvCabecera.GetFocusedRowCellValue("idbandeja"), gvCabecera.GetFocusedRowCellValue("idorden"), gvCabecera.GetFocusedRowCellValue("idauditoria"), gvCabecera.GetFocusedRowCellValue("requerido"))
                    End If
                    ''''''''''------ fin 

                    actualizar()
                    ' actualizar only starts the reload, so the grid still holds the old rows here
                    ' and the message names the document that was just approved.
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
            Dim mc As New Mensaje_Confirmacion
            Dim docu As String = gvCabecera.GetFocusedRowCellValue("documento")
            mc.Mensaje = "Seguro que desea Desaprobar el Doc. " & docu
            mc.Text = "Desaprobación"
            mc.ShowDialog()
            If mc.Respuesta Then
                Dim m As New Motivo_Referencia
                m.Titulo = "Mensaje"
                m.ShowDialog()
                ' A Tag of 1 on the reason dialog is taken as confirmation, and its Referencia
                ' text goes to desaprobarOC as the reason.
                If m.Tag = 1 Then
                    Dim referencia As String = m.Referencia
                    ' The list is reloaded and success is shown only when desaprobarOC returns
                    ' True. A False result leaves the screen unchanged without a message.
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

    Private Sub BarLargeButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Sub editar()
        If gvCabecera.GetFocusedRowCellValue("idorden") > 0 Then
            ' The MDI child's Tag is used as a key, for example "ORDEN-COMPRA-45" for order 45, so
            ' an order that is already open gets focus instead of a second edit window.
            For Each ch As Form In MdiParent.MdiChildren
                If ch.Tag = "ORDEN-COMPRA-" & gvCabecera.GetFocusedRowCellValue("idorden") Then
                    ch.Focus()
                    Exit Sub
                End If
            Next
            Dim f As New Tran_Orden_Compra_Edit
            f.Id_Registro = gvCabecera.GetFocusedRowCellValue("idorden")
            f.Tag = "ORDEN-COMPRA-" & gvCabecera.GetFocusedRowCellValue("idorden")
            ' The edit form opens in approver mode for this order.
            f.Aprobador = True
            f.MdiParent = Me.MdiParent
            f.Show()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        If gvCabecera.GetFocusedRowCellValue("idorden") > 0 Then
            Dim mc As New Mensaje_Confirmacion
            Dim docu As String = gvCabecera.GetFocusedRowCellValue("documento")
            mc.Mensaje = "Seguro que desea Anular el Doc. " & docu
            mc.Text = "Aprobación"
            mc.ShowDialog()
            If mc.Respuesta Then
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
    Sub Exportar()
        ' GetTempFileName creates a temp file and returns its path, and the suffix makes a new
        ' .xls path next to it, for example "tmp1A2B.tmp_Productos.xls". Process.Start then opens
        ' that file with the program Windows associates with .xls.
        Dim direc As String = My.Computer.FileSystem.GetTempFileName & "_Productos.xls"
        gvCabecera.ExportToXls(direc)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(direc)
    End Sub

    Private Sub btnRutaAprobacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRutaAprobacion.ItemClick
        If gvCabecera.GetFocusedRowCellValue("idbandeja") > 0 Then
            Dim f As New RutaAprobacion
            f.Idbandeja = gvCabecera.GetFocusedRowCellValue("idbandeja")
            f.Idorden = gvCabecera.GetFocusedRowCellValue("idorden")
            ' A missing budget approver (DBNull) becomes an empty string, so Flag_ppto is "S" only
            ' when the focused order has a budget approver user.
            Dim usuario_aprob As String = IIf(IsDBNull(gvCabecera.GetFocusedRowCellValue("usuario_aprobador_ppto")), "", gvCabecera.GetFocusedRowCellValue("usuario_aprobador_ppto"))
            f.Flag_ppto = IIf(usuario_aprob = "", "N", "S")
            f.ShowDialog()
        Else
            AlertControl1.Show(Me, "Proceso denegado", "la O.C. no tiene ruta de aprobación", "", My.Resources.problema)
        End If
    End Sub

    Public Sub personaliza()
        ' Only the Jalnonia credential changes the layout. Other credentials keep the designer's
        ' band layout.
        Select Case General.CredencialSistema

            Case General.eCredencial.Jalnonia
                ' Jalnonia moves Mes Gasto and Mon. into the last band, at positions 0 and 2.
                ColMEsGasto.OwnerBand = GridBand5
                ColMEsGasto.ColVIndex = 0

                colMoneda.OwnerBand = GridBand5
                colMoneda.ColVIndex = 2

        End Select
    End Sub

    Public Sub verDetalle()
        ' Leaves without starting the worker when the focused row gives no order id.
        If gvCabecera.GetFocusedRowCellValue("idorden") = Nothing Then Exit Sub
        btnProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' The header grid is turned off and tinted red while the detail loads, so the focused row
        ' cannot change during the load. VerDetalleFin undoes both.
        gcCabecera.Enabled = False
        gcCabecera.BackColor = Color.Red
        BackgroundWorker2.RunWorkerAsync()
    End Sub
    Public Sub verDetalleInicio()
        Try
            ' This reads the same flag_verDetalleAP setting as visor, since appSettings keys match
            ' without regard to case. When the flag is off, TBDet is not reloaded and
            ' VerDetalleFin binds its previous contents.
            If System.Configuration.ConfigurationManager.AppSettings("flag_verdetalleAP") = "S" Then
                TBDet = Compra_Orden_BL.Listar_Todos_Detalles(gvCabecera.GetFocusedRowCellValue("idorden"))
            End If
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub VerDetalleFin()
        btnProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        gcCabecera.Enabled = True
        gcCabecera.BackColor = Color.Transparent
        ' Only a generic message is shown, not the stored error text. The field is then cleared so
        ' a later successful load binds normally.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "", My.Resources.problema)
            msg_error = ""
        Else
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()
        End If
    End Sub

    Private Sub gcCabecera_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcCabecera.Click
        verDetalle()
    End Sub

    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        verDetalleInicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        VerDetalleFin()
    End Sub

    Private Sub gcCabecera_DoubleClick(sender As Object, e As EventArgs) Handles gcCabecera.DoubleClick
        editar()
    End Sub
End Class
