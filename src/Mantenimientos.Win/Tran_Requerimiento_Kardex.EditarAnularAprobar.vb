' Forms the list screen for stock requirements, with two grids: GridView1 on XtraTabPage1 holds
' pending rows and GridView2 on XtraTabPage2 holds historic rows. It also holds the actions run on
' the focused row: edit, void, approve, view audit and return. Each action reads the row's cells,
' checks its state flags, asks for confirmation, calls Requerimiento_Kardex_BL and then calls
' Actualizar to reload. Actualizar stores the date range and the two SQL filters in fields,
' disables the toolbar and starts BackgroundWorker1. Actualizar_Inicio reads those fields to fill
' TB_Pendiente and TB_Historico, and Actualizar_Fin restores the toolbar and binds those tables.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System
Imports Utilitarios
Imports SPM
Imports System.Deployment.Application
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraLayout
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraCharts
Partial Public Class Tran_Requerimiento_Kardex
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Opens the editor for the focused row of whichever tab is selected. When another tab is
    ''' selected, or the edit button is hidden, it does nothing. It has no Try block, so any
    ''' exception here reaches the caller.
    ''' </summary>
    Public Sub Editar()
        ' The button's visibility is checked here, not its enabled state, so calling Editar while
        ' Actualizar has disabled the toolbar still opens an editor.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                ' A zero or negative id shows the "no record selected" alert, and no editor opens.
                If GridView1.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                    ' Me.MdiParent is dereferenced directly, so this form must be shown as an MDI
                    ' child or this line throws.
                    Dim frms As Form() = Me.MdiParent.MdiChildren

                    ' Each MDI child is matched by its Tag, so a requirement that is already open
                    ' gets focus instead of a second window.
                    For Each miFrm As Form In frms
                        If miFrm.Tag = "REQUERIMIENTO-KARDEX-" & GridView1.GetFocusedRowCellValue("idrequerimiento") Then
                            miFrm.Focus()
                            Exit Sub
                        End If
                    Next
                    ' Tran_Requerimiento_Kardex_Edit is opened only when all seven ids (locals,
                    ' warehouses, interface, replenishment type and customer) are zero, else the TRF editor.
                    If CInt(GridView1.GetFocusedRowCellValue("idlocal_origen")) = 0 And _
                        CInt(GridView1.GetFocusedRowCellValue("idlocal_destino")) = 0 And _
                        CInt(GridView1.GetFocusedRowCellValue("idalmacen_origen")) = 0 And _
                        CInt(GridView1.GetFocusedRowCellValue("idalmacen_destino")) = 0 And _
                        CInt(GridView1.GetFocusedRowCellValue("idinterface")) = 0 And _
                        CInt(GridView1.GetFocusedRowCellValue("idtipo_reposicion")) = 0 And _
                        CInt(GridView1.GetFocusedRowCellValue("idpersona_cliente")) = 0 Then

                        Dim frmP As New Tran_Requerimiento_Kardex_Edit
                        frmP.Id_Registro = GridView1.GetFocusedRowCellValue("idrequerimiento")

                        ' Both editor types get the same Tag format, "REQUERIMIENTO-KARDEX-" plus
                        ' the id. So at most one editor per requirement is opened from here,
                        ' whichever type it is.
                        frmP.Tag = "REQUERIMIENTO-KARDEX-" & GridView1.GetFocusedRowCellValue("idrequerimiento")
                        frmP.MdiParent = Me.MdiParent
                        frmP.Show()
                    Else
                        Dim frmP As New Tran_Requerimiento_Kardex_Edit_TRF

                        frmP.Id_Registro = GridView1.GetFocusedRowCellValue("idrequerimiento")

                        frmP.Tag = "REQUERIMIENTO-KARDEX-" & GridView1.GetFocusedRowCellValue("idrequerimiento")
                        frmP.MdiParent = Me.MdiParent
                        frmP.Show()
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
                ' This repeats the tab-1 logic against GridView2, so historic rows open in the
                ' same editors and are de-duplicated by the same Tags.
                If GridView2.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                    Dim frms As Form() = Me.MdiParent.MdiChildren

                    For Each miFrm As Form In frms
                        If miFrm.Tag = "REQUERIMIENTO-KARDEX-" & GridView2.GetFocusedRowCellValue("idrequerimiento") Then
                            miFrm.Focus()
                            Exit Sub
                        End If
                    Next

                    If CInt(GridView2.GetFocusedRowCellValue("idlocal_origen")) = 0 And _
                        CInt(GridView2.GetFocusedRowCellValue("idlocal_destino")) = 0 And _
                        CInt(GridView2.GetFocusedRowCellValue("idalmacen_origen")) = 0 And _
                        CInt(GridView2.GetFocusedRowCellValue("idalmacen_destino")) = 0 And _
                        CInt(GridView2.GetFocusedRowCellValue("idinterface")) = 0 And _
                        CInt(GridView2.GetFocusedRowCellValue("idtipo_reposicion")) = 0 And _
                        CInt(GridView2.GetFocusedRowCellValue("idpersona_cliente")) = 0 Then

                        Dim frmP As New Tran_Requerimiento_Kardex_Edit
                        frmP.Id_Registro = GridView2.GetFocusedRowCellValue("idrequerimiento")

                        frmP.Tag = "REQUERIMIENTO-KARDEX-" & GridView2.GetFocusedRowCellValue("idrequerimiento")
                        frmP.MdiParent = Me.MdiParent
                        frmP.Show()
                    Else
                        Dim frmP As New Tran_Requerimiento_Kardex_Edit_TRF

                        frmP.Id_Registro = GridView2.GetFocusedRowCellValue("idrequerimiento")

                        frmP.Tag = "REQUERIMIENTO-KARDEX-" & GridView2.GetFocusedRowCellValue("idrequerimiento")
                        frmP.MdiParent = Me.MdiParent
                        frmP.Show()
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Voids the focused requirement. It acts only on the pending tab; on any other tab it returns
    ''' without a message.
    ''' </summary>
    Public Sub Anular()
        Try
            If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                If GridView1.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                    ' The received check runs first and shows an alert. A row with codigo_estado
                    ' "05", the state the filters and Aprobar treat as voided, just falls through
                    ' with no message.
                    If GridView1.GetFocusedRowCellValue("flag_recepcionado") <> "S" Then
                        If GridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                            Dim frm As New Mensaje_Confirmacion
                            frm.Titulo = "Anular"
                            frm.Mensaje = "¿Desea anular el Requerimiento N°: " & GridView1.GetFocusedRowCellValue("documento")
                            frm.ShowDialog()
                            ' The dialog's Tag must be "1" and Respuesta must be True. Anything
                            ' else ends the method with nothing changed.
                            If frm.Tag = "1" Then
                                If frm.Respuesta Then
                                    ' The document number is read before the call, so the result
                                    ' alert names the row that was acted on.
                                    Dim documento As String = GridView1.GetFocusedRowCellValue("documento")
                                    If Requerimiento_Kardex_BL.Anula(GridView1.GetFocusedRowCellValue("idrequerimiento"), GridView1.GetFocusedRowCellValue("idauditoria")) Then
                                        AlertControl1.Show(Me, "Anulado", "Se anulo el Requerimiento N°: " & documento, "ok", My.Resources.ok)

                                        ' Actualizar only starts the background reload. The grid
                                        ' still shows the old row until Actualizar_Fin rebinds it.
                                        Actualizar()

                                    Else
                                        AlertControl1.Show(Me, "Error", "No se anulo el Requerimiento N°: " & documento, "error", My.Resources.problema)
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
            ' The exception text is passed in the alert's tag argument, while the visible text
            ' stays a generic support message.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Approves the focused pending row. The checks run in order: voided ("05"), already approved,
    ''' received, rejected. Each gives an alert except the already-approved case, which returns
    ''' silently.
    ''' </summary>
    Public Sub Aprobar()
        Try
            If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                If GridView1.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                    If GridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                        If GridView1.GetFocusedRowCellValue("flag_aprobado") <> "S" Then
                            If GridView1.GetFocusedRowCellValue("flag_recepcionado") <> "S" Then
                                If GridView1.GetFocusedRowCellValue("flag_rechazado") <> "S" Then
                                    Dim frm As New Mensaje_Confirmacion
                                    frm.Titulo = "Aprobar"
                                    frm.Mensaje = "¿Desea aprobar el Requerimiento N°: " & GridView1.GetFocusedRowCellValue("documento")
                                    frm.ShowDialog()
                                    If frm.Tag = "1" Then
                                        If frm.Respuesta Then
                                            Dim documento As String = GridView1.GetFocusedRowCellValue("documento")
                                            ' After confirmation, a second dialog collects a
                                            ' comment. Its Referencia goes to Aprueba, and if that
                                            ' dialog's Tag is not "1" the approval is dropped.
                                            Dim frm2 As New Motivo_Referencia
                                            frm2.Titulo = "Comentario"
                                            frm2.PWD = False
                                            frm2.ShowDialog()
                                            If frm2.Tag = "1" Then
                                                ' Aprueba gets the requirement id, the audit id and
                                                ' the comment. Its Boolean result chooses the
                                                ' success or failure alert.
                                                If Requerimiento_Kardex_BL.Aprueba(GridView1.GetFocusedRowCellValue("idrequerimiento"), GridView1.GetFocusedRowCellValue("idauditoria"), frm2.Referencia) Then
                                                    AlertControl1.Show(Me, "Aprobado", "Se aprobo el Requerimiento N°: " & documento, "ok", My.Resources.ok)

                                                    Actualizar()

                                                Else
                                                    AlertControl1.Show(Me, "Error", "No se aprobo el Requerimiento N°: " & documento, "error", My.Resources.problema)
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

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Starts an asynchronous reload of both grids. Actualizar_Inicio and Actualizar_Fin read the
    ''' fields set here.
    ''' </summary>
    Public Sub Actualizar()
        ' BackgroundWorker.RunWorkerAsync throws InvalidOperationException while the worker is
        ' busy, so a second refresh is refused with an alert.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        Else
            ' The dates are copied into fields before the worker starts, so the query uses the
            ' values present when the refresh was requested.
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue

            ' Given flag_requerimiento 'S' and a non-null codigo_estado, these two filters split
            ' rows with no overlap. For example, approved 'S' and received 'N' with state "03" is
            ' pending; approved 'S' and received 'S' is historic; state "05" is historic whatever
            ' its flags.
            Filtro_Pendiente = "ISNULL(f.flag_requerimiento,'N')='S' AND (ISNULL(a.flag_aprobado,'N')<>'S' OR ISNULL(a.flag_recepcionado,'N')<>'S') AND a.codigo_estado<>'05'"
            Filtro_Historico = "ISNULL(f.flag_requerimiento,'N')='S' AND ((ISNULL(a.flag_aprobado,'N')='S' AND ISNULL(a.flag_recepcionado,'N')='S') OR a.codigo_estado='05')"

            ' BarEditItem1 is shown and the seven action buttons are disabled until Actualizar_Fin
            ' reverses exactly these changes.
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnNuevo.Enabled = False
            btnEditar.Enabled = False
            btnAnular.Enabled = False
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False
            btnAprobar.Enabled = False
            btnAuditoria.Enabled = False

            ' Once the worker is started, Actualizar returns at once.
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    ''' <summary>
    ''' Loads the two header tables. It checks BackgroundWorker1.CancellationPending and stores
    ''' errors in a field instead of raising them or touching controls.
    ''' </summary>
    Public Sub Actualizar_Inicio()
        ' Msje_Error is cleared first so an error from an earlier refresh is not reported again.
        Msje_Error = ""
        Try

            ' The pending list ignores the date range (Nothing, Nothing). Only the historic list
            ' below is limited to fechaIni through fechaFin.
            TB_Pendiente = Requerimiento_Kardex_BL.Listar_Todos_Cabecera(Nothing, Nothing, Filtro_Pendiente)
            ' On cancellation the historic query is skipped. TB_Historico then keeps its previous
            ' value, which Actualizar_Fin still binds.
            If BackgroundWorker1.CancellationPending Then Return
            TB_Historico = Requerimiento_Kardex_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, Filtro_Historico)

        Catch ex As Exception
            ' Only the message is kept. Whichever table was not yet loaded keeps its earlier
            ' contents.
            Msje_Error = ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' Reverses the toolbar changes made by Actualizar, then either reports the stored error or
    ''' binds the new tables.
    ''' </summary>
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAprobar.Enabled = True
        btnAuditoria.Enabled = True
        ' The buttons are re-enabled before this check, so the form stays usable after a failed
        ' load. The grids keep their previous data sources.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If

        ' BestFitColumns runs after each rebind so column widths follow the new data.
        GridControl1.DataSource = TB_Pendiente
        GridView1.BestFitColumns()

        GridControl2.DataSource = TB_Historico
        GridView2.BestFitColumns()

    End Sub
    ''' <summary>
    ''' Shows the audit viewer for the focused row of the selected tab and refreshes once it closes.
    ''' </summary>
    Public Sub Auditoria()
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            If GridView1.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                Dim frm As New Ver_Auditoria
                ' The viewer is keyed by the row's idauditoria, not by idrequerimiento.
                frm.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
                frm.ShowDialog()

                ' This refresh runs after every audit view, even when nothing changed. If a
                ' refresh is still running, the busy alert appears.
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            If GridView2.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                Dim frm As New Ver_Auditoria
                frm.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
                frm.ShowDialog()

                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Enables Retornar and Cerrar only when the selected tab's caption is exactly "Historicos".
    ''' Changing that caption text disables both buttons on every tab.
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

    Private Sub btnRetornar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRetornar.ItemClick
        Retornar()
    End Sub

    Private Sub btnCerrar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCerrar.ItemClick
        Cerrar()
    End Sub

    ''' <summary>
    ''' Reverts a historic requirement that was only partly served. It is allowed only on the
    ''' historic tab, for rows in state "10", which the message calls 'ATENDIDO'.
    ''' </summary>
    Private Sub Retornar()

        Try
            If XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
                If GridView2.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                    ' Any state other than "10" is denied, including voided rows ("05") that also
                    ' appear in the historic list.
                    If GridView2.GetFocusedRowCellValue("codigo_estado") = "10" Then
                        ' The served quantity must be strictly less than the requested one. For
                        ' example, 3 of 5 served passes, while 5 of 5 is denied with the alert
                        ' below.
                        If GridView2.GetFocusedRowCellValue("cantidad_atendida") < GridView2.GetFocusedRowCellValue("cantidad") Then
                            Dim frm As New Mensaje_Confirmacion
                            frm.Titulo = "Retornar"
                            frm.Mensaje = "¿Desea retornar el Requerimiento N°: " & GridView2.GetFocusedRowCellValue("documento")
                            frm.ShowDialog()
                            If frm.Tag = "1" Then
                                If frm.Respuesta Then
                                    Dim documento As String = GridView2.GetFocusedRowCellValue("documento")
                                    If Requerimiento_Kardex_BL.Retornar(GridView2.GetFocusedRowCellValue("idrequerimiento"), GridView2.GetFocusedRowCellValue("idauditoria")) Then
                                        AlertControl1.Show(Me, "Retornar", "Se Retornó el Requerimiento N°: " & documento, "ok", My.Resources.ok)

                                        Actualizar()

                                    Else
                                        AlertControl1.Show(Me, "Error", "No se Retornó el Requerimiento N°: " & documento, "error", My.Resources.problema)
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
                ' When this runs from any tab other than the historic one, it shows the same "no
                ' record selected" alert.
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

End Class
