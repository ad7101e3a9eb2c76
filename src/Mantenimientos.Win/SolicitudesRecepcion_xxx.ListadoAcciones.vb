' Drives a DevExpress grid of purchase requests (solicitudes). Permission checks hide toolbar
' items, and Inicio sets the date range and row colours before the first load. Row actions (send
' for approval, edit, annul, audit, approve) act on the focused grid row. Loading is split into
' three steps that share the TB, fechaIni, fechaFin and Msje_Error fields: Actualizar copies the
' dates, locks the toolbar and starts BackgroundWorker1; Actualizar_Inicio queries into TB and
' records any error text instead of throwing; Actualizar_Fin unlocks the toolbar and binds TB
' unless an error was recorded. Each successful change ends by calling Actualizar to reload.
Imports DevExpress.XtraGrid.Columns
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraRichEdit

Partial Public Class SolicitudesRecepcion_xxx
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' These fields are shared between the load steps. TB receives the query result, and fechaIni
    ''' and fechaFin hold the range copied from the editors, so Actualizar_Inicio reads only fields,
    ''' never controls.
    ''' </summary>
    Dim TB As DataTable
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' An empty value means the last load succeeded. Actualizar_Inicio resets it first and
    ''' Actualizar_Fin tests it before binding.
    ''' </summary>
    Dim Msje_Error As String

    ''' <summary>
    ''' Sends the focused request for approval after three guards: an id above zero, a state other
    ''' than '05' (annulled), and flag_aprobado not 'S'. The EnvioAprobacion dialog sets Tag to 1 on
    ''' confirm and supplies codigo_usuario, which is passed with the id to
    ''' Compra_Solicitud_BL.envioAprobacion.
    ''' </summary>
    Private Sub btnAprobar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick
        Dim estado As String
        If BandedGridView1.GetFocusedRowCellValue("idsolicitud") > 0 Then
            If BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                If BandedGridView1.GetFocusedRowCellValue("flag_aprobado") <> "S" Then
                    Using frm As New EnvioAprobacion
                    frm.ShowDialog()
                    If frm.Tag = 1 Then
                        ' Despite its name, estado holds the document number. It is read before
                        ' the call so the success message can show it.
                        estado = BandedGridView1.GetFocusedRowCellValue("documento")
                        Try
                            Compra_Solicitud_BL.envioAprobacion(BandedGridView1.GetFocusedRowCellValue("idsolicitud"), frm.codigo_usuario)
                            AlertControl1.Show(Me, "Exito", "Se envió el documento : " & estado & " para su aprobación", "", My.Resources.accept)
                            ' The grid reloads only on success; a failure shows the exception text
                            ' and leaves the grid as it was.
                            Actualizar()
                        Catch ex As Exception
                            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
                        End Try
                    End If
                    End Using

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
    ''' IIf yields 0 or 1, which map to BarItemVisibility.Always and Never, so each button is shown
    ''' only when the user holds that access type for code 2086. Editar tests btnEditar.Visibility,
    ''' so hiding that button also makes Editar do nothing.
    ''' </summary>
    Public Sub Valida_Usuario()
        Try
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(2086, eTipoAcceso.Documento), 0, 1)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(2086, eTipoAcceso.Modificar), 0, 1)
            btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(2086, eTipoAcceso.Anular), 0, 1)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(2086, eTipoAcceso.Reporte), 0, 1)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(2086, eTipoAcceso.VerAuditoria), 0, 1)
            btnAprobar.Visibility = IIf(UsuarioBL.EsAccesible(2086, eTipoAcceso.Aprobar), 0, 1)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the range from day 1 of the current month through now, colours four format conditions,
    ''' then loads. Any error, including a missing state row, is caught and shown, and in that case
    ''' Actualizar is skipped.
    ''' </summary>
    Public Sub Inicio()
        Dim drEst() As DataRow
        Dim DrEst1() As DataRow
        Dim DrEst2() As DataRow
        Dim DrEst3() As DataRow

        Try
            Valida_Usuario()
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now

            'COLOR DE LA FILA EN RELACION AL ESTADO
            'Finalizado Parcial
            drEst = General.TB_Estados.Select("codigo_estado='06'")
            ' Each state's id_color is read as an ARGB integer, and drEst(0) throws if no row has
            ' that code. FormatConditions 0 to 3 must already exist and are coloured in the order
            ' '06', '10', '05', '25'.
            BandedGridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(drEst(0).Item("id_color"))
            'Finalizado
            DrEst1 = General.TB_Estados.Select("codigo_estado='10'")
            BandedGridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(DrEst1(0).Item("id_color"))
            'anulado
            DrEst2 = General.TB_Estados.Select("codigo_estado='05'")
            BandedGridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(DrEst2(0).Item("id_color"))
            'Aprobado
            DrEst3 = General.TB_Estados.Select("codigo_estado='25'")
            BandedGridView1.FormatConditions(3).Appearance.BackColor = Color.FromArgb(DrEst3(0).Item("id_color"))

            Actualizar()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Actualizar()
        ' RunWorkerAsync throws if the worker is already running, so a busy worker is reported and
        ' the call returns instead.
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        ' The dates are copied to fields here so the query step needs no access to the editors.
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        BarEditItem1.Visibility = BarItemVisibility.Always
        ' These actions stay disabled until Actualizar_Fin re-enables them, so no row action runs
        ' while a new table is being fetched.
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False
        btnAprobar.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Catches every error into Msje_Error instead of showing it, and touches no control. If the
    ''' query throws, TB keeps its previous table.
    ''' </summary>
    Public Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            TB = Compra_Solicitud_BL.listaDetalleSoliditudesAprobadas(fechaIni, fechaFin)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Re-enables the toolbar before checking Msje_Error, so a failed load still unlocks the form.
    ''' On failure the grid keeps its previous DataSource.
    ''' </summary>
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        btnAprobar.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If
        GridControl1.DataSource = TB
        BandedGridView1.BestFitColumns()
    End Sub

    Public Sub Exportar()
        Dim ruta As String
        ' GetRandomFileName returns a name with its own extension, so the path ends like
        ' 'abc.def_Solicitudes_Aprobadas.xls'. The trailing .xls lets Process.Start open it with
        ' the associated program. The export takes the view's rows, not TB directly.
        ruta = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) & "_Solicitudes_Aprobadas.xls"
        BandedGridView1.ExportToXls(ruta)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(ruta)
    End Sub

    ''' <summary>
    ''' Id_Registro 0 opens the editor for a new request. No Tag is set, so Editar's duplicate
    ''' search never matches these forms.
    ''' </summary>
    Public Sub Nuevo()
        Dim frm As New Solicitud_Edit
        frm.MdiParent = Me.MdiParent
        frm.Id_Registro = 0
        frm.Show()
    End Sub

    ''' <summary>
    ''' Runs only while btnEditar is visible. It first scans the MDI children for a Tag of
    ''' 'Solicitud-' plus the id; for example, id 42 looks for 'Solicitud-42' and focuses that form
    ''' instead of opening a second editor. Me.MdiParent must be set.
    ''' </summary>
    Public Sub Editar()
        Dim frm As Solicitud_Edit
        Dim ifrm As Form
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If BandedGridView1.GetFocusedRowCellValue("idsolicitud") > 0 Then
                For Each ifrm In Me.MdiParent.MdiChildren
                    If ifrm.Tag = "Solicitud-" & BandedGridView1.GetFocusedRowCellValue("idsolicitud") Then
                        ifrm.Focus()
                        Exit Sub
                    End If
                Next
                frm = New Solicitud_Edit
                frm.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idsolicitud")
                frm.Tag = "Solicitud-" & BandedGridView1.GetFocusedRowCellValue("idsolicitud")
                frm.MdiParent = Me.MdiParent
                frm.Show()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Annuls after a Mensaje_Confirmacion dialog, where Tag '1' means the dialog closed normally
    ''' and Respuesta True means yes. A row already in state '05' falls through with no message.
    ''' Compra_Solicitud_BL.Anula receives the id and idauditoria and reports success as a Boolean.
    ''' </summary>
    Public Sub Anular()
        Try
            If BandedGridView1.GetFocusedRowCellValue("idsolicitud") > 0 Then
                If BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                    Dim frm As New Mensaje_Confirmacion
                    Dim document As String
                    frm.Titulo = "Anular"
                    frm.Mensaje = "¿Desea anular Solicitud N°: " & BandedGridView1.GetFocusedRowCellValue("numero_solicitud")
                    frm.ShowDialog()
                    If frm.Tag = "1" Then
                        If frm.Respuesta = True Then
                            ' The number is read before the call so either result message can show
                            ' it.
                            document = BandedGridView1.GetFocusedRowCellValue("numero_solicitud")
                            If Compra_Solicitud_BL.Anula(BandedGridView1.GetFocusedRowCellValue("idsolicitud"), BandedGridView1.GetFocusedRowCellValue("idauditoria")) = True Then
                                AlertControl1.Show(Me, "Anulado", "Se anulo la Solicitud N°: " & document, "ok", My.Resources.ok)
                                Actualizar()
                            Else
                                AlertControl1.Show(Me, "Error", "No se anulo la Solicitud N°: " & document, "error", My.Resources.problema)
                            End If
                        End If
                    End If
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Auditoria()
        ' Opens the audit viewer keyed by the row's idauditoria rather than its idsolicitud. The
        ' grid reloads after the dialog closes, whatever happened in it.
        If BandedGridView1.GetFocusedRowCellValue("idsolicitud") > 0 Then
            Dim fPWD As New Ver_Auditoria
            fPWD.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idauditoria")
            fPWD.ShowDialog()
            Actualizar()
            Exit Sub
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Approves a purchase order keyed by idorden, while the other actions key on idsolicitud. Two
    ''' dialogs run in turn: a yes/no confirmation, then Motivo_Referencia with PWD False, whose
    ''' Referencia text goes to Compra_Orden_BL.Aprueba as the comment. Declining either dialog
    ''' leaves the order unchanged, and a row already flagged 'S' returns with no message.
    ''' </summary>
    Public Sub Aprobar()
        Try
            Dim referencia As String
            If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
                If BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                    If BandedGridView1.GetFocusedRowCellValue("flag_aprobado") <> "S" Then
                        Dim frm As New Mensaje_Confirmacion
                        frm.Titulo = "Aprobar"
                        frm.Mensaje = "¿Desea aprobar la Orden de Compra N°: " & BandedGridView1.GetFocusedRowCellValue("documento")
                        frm.ShowDialog()
                        If frm.Tag = "1" Then
                            If frm.Respuesta = True Then
                                referencia = BandedGridView1.GetFocusedRowCellValue("documento")
                                Dim frm_pwd As New Motivo_Referencia
                                frm_pwd.Titulo = "Comentario"
                                frm_pwd.PWD = False
                                frm_pwd.ShowDialog()
                                If frm_pwd.Tag = "1" Then
                                    If Compra_Orden_BL.Aprueba(BandedGridView1.GetFocusedRowCellValue("idorden"), BandedGridView1.GetFocusedRowCellValue("idauditoria"), frm_pwd.Referencia) = True Then
                                        AlertControl1.Show(Me, "Aprobado", "Se aprobo la Orden de Compra N°: " & referencia, "ok", My.Resources.ok)
                                        Actualizar()
                                    Else
                                        AlertControl1.Show(Me, "Error", "No se aprobo la Orden de Compra N°: " & referencia, "error", My.Resources.problema)
                                    End If
                                End If
                                ' Each dialog is disposed here, after its results have been read.
                                frm_pwd.Dispose()

                            End If
                        End If
                        frm.Dispose()
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "Una Orden de Compra anulada no se puede aprobar", "error", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this handles GridControl1 clicks, and its body is empty.
    ''' </summary>
    Private Sub GridControl2_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub
End Class
