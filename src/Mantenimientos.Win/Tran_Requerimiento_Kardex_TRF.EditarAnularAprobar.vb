' Implements the toolbar actions of a requirement list form with two grids: pending requirements
' on XtraTabPage1 and historical ones on XtraTabPage2. Edit, void, approve, return and audit each
' read the focused row of the grid on the active tab and check its flags and status codes before
' opening a form or calling Requerimiento_Kardex_BL. Refreshing happens in three steps that share
' form fields: Actualizar stores the dates and filters and starts BackgroundWorker1,
' Actualizar_Inicio fills TB_Pendiente, TB_Historico and Msje_Error, and Actualizar_Fin binds
' those tables and re-enables the toolbar.
Imports System.Configuration
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports TelviZo
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Partial Public Class Tran_Requerimiento_Kardex_TRF
    Inherits XtraForm

    ''' <summary>
    ''' Opens the edit window for the focused row of the active tab; nothing happens when btnEditar
    ''' is not set to Always visible, so the visibility of that button doubles as the edit
    ''' permission.
    ''' </summary>
    Public Sub Editar()
        If btnEditar.Visibility = BarItemVisibility.Always Then
            If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                ' A missing or non-positive requirement id shows the "no record" alert instead of
                ' opening a form.
                If GridView1.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                    ' Each edit window is tagged with its requirement id, so selecting a record
                    ' that is already open focuses that MDI child instead of opening a second
                    ' copy.
                    For Each frmRecord As Form In MdiParent.MdiChildren
                        If frmRecord.Tag = "REQUERIMIENTO-KARDEX-" & GridView1.GetFocusedRowCellValue("idrequerimiento") Then
                            frmRecord.Focus()
                            Exit Sub
                        End If
                    Next
                    ' Chooses the editor by whether any transfer-related id is set. A row whose
                    ' seven ids are all 0 opens Tran_Requerimiento_Kardex_Edit. A row with, say,
                    ' idlocal_origen = 3 and the rest 0 opens Tran_Requerimiento_Kardex_Edit_TRF.
                    ' Because And is not short-circuit, every CInt is evaluated.
                    If CInt(GridView1.GetFocusedRowCellValue("idlocal_origen")) = 0 And CInt(GridView1.GetFocusedRowCellValue("idlocal_destino")) = 0 And CInt(GridView1.GetFocusedRowCellValue("idalmacen_origen")) = 0 And CInt(GridView1.GetFocusedRowCellValue("idalmacen_destino")) = 0 And CInt(GridView1.GetFocusedRowCellValue("idinterface")) = 0 And CInt(GridView1.GetFocusedRowCellValue("idtipo_reposicion")) = 0 And CInt(GridView1.GetFocusedRowCellValue("idpersona_cliente")) = 0 Then
                        Dim frmRecord As New Tran_Requerimiento_Kardex_Edit
                        frmRecord.Id_Registro = GridView1.GetFocusedRowCellValue("idrequerimiento")
                        ' The tag must match the pattern tested in the loop above, or duplicate
                        ' detection stops working.
                        frmRecord.Tag = "REQUERIMIENTO-KARDEX-" & GridView1.GetFocusedRowCellValue("idrequerimiento")
                        frmRecord.MdiParent = Me.MdiParent
                        frmRecord.Show()
                    Else
                        Dim frmRecord As New Tran_Requerimiento_Kardex_Edit_TRF
                        frmRecord.Id_Registro = GridView1.GetFocusedRowCellValue("idrequerimiento")
                        frmRecord.Tag = "REQUERIMIENTO-KARDEX-" & GridView1.GetFocusedRowCellValue("idrequerimiento")
                        frmRecord.MdiParent = Me.MdiParent
                        frmRecord.Show()
                    End If

                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
                ' Same logic as the first tab, applied to GridView2, so historical records can be
                ' opened too.
                If GridView2.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                    For Each frmRecord As Form In MdiParent.MdiChildren
                        If frmRecord.Tag = "REQUERIMIENTO-KARDEX-" & GridView2.GetFocusedRowCellValue("idrequerimiento") Then
                            frmRecord.Focus()
                            Exit Sub
                        End If
                    Next
                    ' Same editor selection rule as for GridView1: all seven ids 0 selects the
                    ' plain editor, otherwise the TRF editor.
                    If CInt(GridView2.GetFocusedRowCellValue("idlocal_origen")) = 0 And CInt(GridView2.GetFocusedRowCellValue("idlocal_destino")) = 0 And CInt(GridView2.GetFocusedRowCellValue("idalmacen_origen")) = 0 And CInt(GridView2.GetFocusedRowCellValue("idalmacen_destino")) = 0 And CInt(GridView2.GetFocusedRowCellValue("idinterface")) = 0 And CInt(GridView2.GetFocusedRowCellValue("idtipo_reposicion")) = 0 And CInt(GridView2.GetFocusedRowCellValue("idpersona_cliente")) = 0 Then
                        Dim frmRecord As New Tran_Requerimiento_Kardex_Edit
                        frmRecord.Id_Registro = GridView2.GetFocusedRowCellValue("idrequerimiento")
                        frmRecord.Tag = "REQUERIMIENTO-KARDEX-" & GridView2.GetFocusedRowCellValue("idrequerimiento")
                        frmRecord.MdiParent = Me.MdiParent
                        frmRecord.Show()
                    Else
                        Dim frmRecord As New Tran_Requerimiento_Kardex_Edit_TRF
                        frmRecord.Id_Registro = GridView2.GetFocusedRowCellValue("idrequerimiento")
                        frmRecord.Tag = "REQUERIMIENTO-KARDEX-" & GridView2.GetFocusedRowCellValue("idrequerimiento")
                        frmRecord.MdiParent = Me.MdiParent
                        frmRecord.Show()
                    End If

                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Voids the focused pending requirement. On the historical tab this does nothing, and a row
    ''' already in status "05" is skipped without any message.
    ''' </summary>
    Public Sub Anular()
        Try
            If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                If GridView1.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                    ' A received requirement ("S") can never be voided; any other value, including
                    ' empty, passes.
                    If GridView1.GetFocusedRowCellValue("flag_recepcionado") <> "S" Then
                        If GridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                            Dim frmConfirm As New Mensaje_Confirmacion
                            frmConfirm.Titulo = "Anular"
                            frmConfirm.Mensaje = "¿Desea anular el Requerimiento N°: " & GridView1.GetFocusedRowCellValue("documento")
                            frmConfirm.ShowDialog()
                            ' Both conditions are needed: Tag "1" marks that the dialog finished
                            ' normally, and Respuesta holds the user's yes/no choice.
                            If frmConfirm.Tag = "1" Then
                                If frmConfirm.Respuesta = True Then
                                    ' The document number is captured before the business call so
                                    ' both result messages use the same value.
                                    Dim num As String = GridView1.GetFocusedRowCellValue("documento")
                                    If Requerimiento_Kardex_BL.Anula(GridView1.GetFocusedRowCellValue("idrequerimiento"), GridView1.GetFocusedRowCellValue("idauditoria")) = True Then
                                        AlertControl1.Show(Me, "Anulado", "Se anulo el Requerimiento N°: " & num, "ok", My.Resources.ok)
                                        ' On success the grids are reloaded so the voided row
                                        ' (status "05") moves to the historical filter.
                                        Actualizar()
                                    Else
                                        AlertControl1.Show(Me, "Error", "No se anulo el Requerimiento N°: " & num, "error", My.Resources.problema)
                                    End If
                                End If
                            End If
                        End If
                    Else
                        AlertControl1.Show(Me, "Error", "Un Requerimiento recepcionado no se puede anular", "error", My.Resources.problema)
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            ' Any exception is shown as a support alert, with ex.Message passed as the alert's
            ' extra argument.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Approves the focused pending requirement after a permission check, several state checks, a
    ''' confirmation and a comment prompt; the historical tab is ignored.
    ''' </summary>
    Public Sub Aprobar()
        Try
            If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                ' Permission is checked before the selection: only the row's creator
                ' (usuario_creacion equal to the configured usuario_id) may approve, unless the
                ' configured usuario_id is "Q", which may approve any row. So with no focused row
                ' a non-"Q" user gets "Denegado" rather than "no record".
                If GridView1.GetFocusedRowCellValue("usuario_creacion") = ConfigurationManager.AppSettings("usuario_id") Or ConfigurationManager.AppSettings("usuario_id") = "Q" Then
                    If GridView1.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                        ' Status "05" is reported as voided; the checks run in this order, so a
                        ' voided row gets the voided message even if it is also received.
                        If GridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                            ' An already approved row is skipped silently, with no alert.
                            If GridView1.GetFocusedRowCellValue("flag_aprobado") <> "S" Then
                                If GridView1.GetFocusedRowCellValue("flag_recepcionado") <> "S" Then
                                    If GridView1.GetFocusedRowCellValue("flag_rechazado") <> "S" Then
                                        Dim frmConfirm As New Mensaje_Confirmacion
                                        frmConfirm.Titulo = "Aprobar"
                                        frmConfirm.Mensaje = "¿Desea aprobar el Requerimiento N°: " & GridView1.GetFocusedRowCellValue("documento")
                                        frmConfirm.ShowDialog()
                                        If frmConfirm.Tag = "1" Then
                                            If frmConfirm.Respuesta = True Then
                                                Dim num As String = GridView1.GetFocusedRowCellValue("documento")
                                                ' After confirming, the user is asked for a comment;
                                                ' cancelling this second dialog (Tag other than "1")
                                                ' aborts the approval without a message.
                                                Dim frmMotivo As New Motivo_Referencia
                                                frmMotivo.Titulo = "Comentario"
                                                frmMotivo.PWD = False
                                                frmMotivo.ShowDialog()
                                                If frmMotivo.Tag = "1" Then
                                                    ' The comment text from frmMotivo.Referencia is
                                                    ' passed to Aprueba together with True.
                                                    If Requerimiento_Kardex_BL.Aprueba(GridView1.GetFocusedRowCellValue("idrequerimiento"), GridView1.GetFocusedRowCellValue("idauditoria"), frmMotivo.Referencia, True) = True Then
                                                        AlertControl1.Show(Me, "Aprobado", "Se aprobo el Requerimiento N°: " & num, "ok", My.Resources.ok)
                                                        Actualizar()
                                                    Else
                                                        AlertControl1.Show(Me, "Error", "No se aprobo el Requerimiento N°: " & num, "error", My.Resources.problema)

                                                    End If
                                                End If
                                            End If
                                        End If
                                    Else
                                        AlertControl1.Show(Me, "Error", "Un Requerimiento rechazado no se puede aprobar", "error", My.Resources.problema)
                                    End If
                                Else
                                    AlertControl1.Show(Me, "Error", "Un Requerimiento recepcionado no se puede aprobar", "error", My.Resources.problema)
                                End If
                            End If
                        Else
                            AlertControl1.Show(Me, "Error", "Un Requerimiento anulado no se puede aprobar", "error", My.Resources.problema)
                        End If
                    Else
                        AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "Ud. No tiene permiso para aprobar este registro", "error", My.Resources.problema)
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#Region "Refrescar"
    ''' <summary>
    ''' Starts an asynchronous reload of both grids; a second call while BackgroundWorker1 is still
    ''' busy only shows an alert.
    ''' </summary>
    Public Sub Actualizar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            ' Dates are copied into fields here because Actualizar_Inicio reads fechaIni and
            ' fechaFin rather than the editors.
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue
            ' The two filters split rows with flag_requerimiento 'S' between the tabs. A row
            ' approved but not received in status "01" is pending. A row approved and received
            ' goes to the historical tab, and so does any row in status "05" whatever its flags.
            Filtro_Pendiente = "ISNULL(f.flag_requerimiento,'N')='S' AND (ISNULL(a.flag_aprobado,'N')<>'S' OR ISNULL(a.flag_recepcionado,'N')<>'S') AND a.codigo_estado<>'05'"
            Filtro_Historico = "ISNULL(f.flag_requerimiento,'N')='S' AND ((ISNULL(a.flag_aprobado,'N')='S' AND ISNULL(a.flag_recepcionado,'N')='S') OR a.codigo_estado='05')"

            ' BarEditItem1 is shown and the toolbar buttons are disabled until Actualizar_Fin
            ' reverses both steps, so no action can run on half-loaded grids.
            BarEditItem1.Visibility = BarItemVisibility.Always
            btnNuevo.Enabled = False
            btnEditar.Enabled = False
            btnAnular.Enabled = False
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False
            btnAprobar.Enabled = False
            btnAuditoria.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Loads both tables without touching any control and records failures in Msje_Error instead of
    ''' showing them, leaving display to Actualizar_Fin.
    ''' </summary>
    Public Sub Actualizar_Inicio()
        ' The error is cleared first so a message from an earlier load is not shown again.
        Msje_Error = ""
        Try
            ' The pending query ignores the date range (both dates Nothing); only the historical
            ' query below is limited by fechaIni and fechaFin.
            TB_Pendiente = Requerimiento_Kardex_BL.Listar_Todos_Cabecera(Nothing, Nothing, Filtro_Pendiente)
            ' If cancellation is requested between the two queries, TB_Historico keeps whatever
            ' table it held before.
            If BackgroundWorker1.CancellationPending Then Return
            TB_Historico = Requerimiento_Kardex_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, Filtro_Historico)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Restores the toolbar, then either reports the stored error or binds the freshly loaded
    ''' tables.
    ''' </summary>
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAprobar.Enabled = True
        btnAuditoria.Enabled = True

        ' On error neither grid is rebound, so both keep showing their previous data.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl1.DataSource = TB_Pendiente
            ' Column widths are recalculated after every bind to fit the new contents.
            GridView1.BestFitColumns()

            GridControl2.DataSource = TB_Historico
            GridView2.BestFitColumns()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Shows the audit trail of the focused row on either tab as a modal dialog, then reloads the
    ''' grids once it closes.
    ''' </summary>
    Public Sub Auditoria()
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            If GridView1.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                Dim frmAuditoria As New Ver_Auditoria
                ' The dialog is keyed by the row's idauditoria, not by idrequerimiento.
                frmAuditoria.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
                frmAuditoria.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            If GridView2.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                Dim frmAuditoria As New Ver_Auditoria
                frmAuditoria.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
                frmAuditoria.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Retornar and Cerrar are enabled only while the page captioned "Historicos" is selected. The
    ''' test compares caption text, so renaming that tab leaves both buttons disabled.
    ''' </summary>
    Private Sub XtraTabControl1_Click(sender As Object, e As EventArgs) Handles XtraTabControl1.Click
        If XtraTabControl1.SelectedTabPage.Text = "Historicos" Then
            btnRetornar.Enabled = True
            btnCerrar.Enabled = True
        Else
            btnRetornar.Enabled = False
            btnCerrar.Enabled = False
        End If
    End Sub

    Private Sub btnRetornar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRetornar.ItemClick
        Retornar()
    End Sub

    ''' <summary>
    ''' Delegates to Cerrar.
    ''' </summary>
    Private Sub btnCerrar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCerrar.ItemClick
        Cerrar()
    End Sub


    ''' <summary>
    ''' Returns a partly served historical requirement. It only applies to rows in status "10",
    ''' which the message reports as 'ATENDIDO', and only on XtraTabPage2.
    ''' </summary>
    Private Sub Retornar()
        Try
            If XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
                If GridView2.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                    If GridView2.GetFocusedRowCellValue("codigo_estado") = "10" Then
                        ' Only partial service qualifies: cantidad_atendida 4 against cantidad 10
                        ' is allowed, while 10 against 10 is denied.
                        If GridView2.GetFocusedRowCellValue("cantidad_atendida") < GridView2.GetFocusedRowCellValue("cantidad") Then
                            Dim frmConfirm As New Mensaje_Confirmacion
                            frmConfirm.Titulo = "Retornar"
                            frmConfirm.Mensaje = "¿Desea retornar el Requerimiento N°: " & GridView2.GetFocusedRowCellValue("documento")
                            frmConfirm.ShowDialog()
                            If frmConfirm.Tag = "1" Then
                                If frmConfirm.Respuesta = True Then
                                    Dim num As String = GridView2.GetFocusedRowCellValue("documento")
                                    ' Success reloads both grids; the returned requirement's new
                                    ' placement depends on the flags and status that Retornar
                                    ' leaves in the database.
                                    If Requerimiento_Kardex_BL.Retornar(GridView2.GetFocusedRowCellValue("idrequerimiento"), GridView2.GetFocusedRowCellValue("idauditoria")) = True Then
                                        AlertControl1.Show(Me, "Retornar", "Se Retornó el Requerimiento N°: " & num, "ok", My.Resources.ok)
                                        Actualizar()
                                    Else
                                        AlertControl1.Show(Me, "Error", "No se Retornó el Requerimiento N°: " & num, "error", My.Resources.problema)
                                    End If
                                End If
                            End If
                        Else
                            AlertControl1.Show(Me, "Denegado", "la cantidad atendida debe ser menor a la cantidad requerida", "error", My.Resources.problema)
                        End If
                    Else
                        AlertControl1.Show(Me, "Denegado", "El registro no se encuentra en estado 'ATENDIDO'", "error", My.Resources.problema)
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            Else
                ' Calling this from the pending tab gives the same "no record" alert as an empty
                ' selection.
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
