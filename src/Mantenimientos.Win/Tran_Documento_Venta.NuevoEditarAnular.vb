' Provides the sales-document list form's actions: refreshing the grid, exporting, opening new or
' existing documents, auditing, cancelling, and annulling or deleting one document or many.
' Single-record actions read the focused row of BandedGridView1, while mass annulment walks the
' rows of TB whose ok column is checked. EsDocumentoValido is the gate used before editing and
' annulling, and it leaves the loaded header in BEHDocumento as a side effect. Mass annulment runs
' in three steps: anularMasivo confirms and starts BackgroundWorker2, AnularMasivoInicio does the
' work on the worker thread, and anularMasivoFin restores the toolbar. Errors reach the UI only
' through the shared Msje_Error string, which both Actualizar_Fin and anularMasivoFin read.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.ComponentModel
Imports System.Configuration

Partial Public Class Tran_Documento_Venta
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Completion step for a refresh: hides BarEditItem1 and re-enables the toolbar, then binds TB
    ''' to GridControl2 only when Msje_Error is empty; otherwise the grid keeps its previous data
    ''' and the error is shown. Msje_Error is not cleared here.
    ''' </summary>
    Public Sub Actualizar_Fin()
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnNuevo.Enabled = True
        Me.btnEditar.Enabled = True
        Me.btnAnular.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.btnBuscar.Enabled = True
        Me.btnAuditoria.Enabled = True

        If Msje_Error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.Resources.problema)
        Else
            Me.GridControl2.DataSource = TB
            BandedGridView1.BestFitColumns()
        End If
    End Sub

    ''' <summary>
    ''' GetTempFileName creates a unique temp file, and appending the suffix gives a new path next
    ''' to it that ends in .xlsx. Process.Start on that path opens it with whatever program is
    ''' associated with .xlsx.
    ''' </summary>
    Sub Exportar()
        Dim direc As String = My.Computer.FileSystem.GetTempFileName & "_Documentos.xlsx"
        BandedGridView1.ExportToXlsx(direc)

        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)

        System.Diagnostics.Process.Start(direc)
    End Sub

    ''' <summary>
    ''' The two Ecuador credentials get their own edit form; every other credential uses the generic
    ''' form, which also needs the list's Codigo_documento and a reference back to this form.
    ''' Id_Registro 0 marks a new record, whereas Editar passes the focused idtransaccion.
    ''' </summary>
    Public Sub Nuevo()
        If CredencialSistema = eCredencial.mantenimientos_Ecuador Or CredencialSistema = eCredencial.Ecu_Obrotro_Abarrotes Then
            Dim NuevoRegistro As New Tran_Documento_Venta_Ecuador_Edit
            NuevoRegistro.Id_Registro = 0
            NuevoRegistro.MdiParent = Me.MdiParent
            NuevoRegistro.Show()
        Else

            Dim NuevoRegistro As New Tran_Documento_Venta_Edit
            NuevoRegistro.Id_Registro = 0
            NuevoRegistro.Codigo_documento = Codigo_documento
            NuevoRegistro.MdiParent = Me.MdiParent
            NuevoRegistro.Flag_consignacion = "N"
            NuevoRegistro.padre = Me
            NuevoRegistro.Show()
        End If

    End Sub

    ''' <summary>
    ''' Runs three independent checks and never returns early, so with isMasivo False every failing
    ''' check shows its own alert. With isMasivo True the checks are silent and only the Boolean
    ''' result is returned. It overwrites the shared BEHDocumento with the header for id_Registro.
    ''' </summary>
    Public Function EsDocumentoValido(ByRef id_Registro As String, ByVal isMasivo As Boolean) As Boolean
        Dim Resultado As Boolean = True
        Dim obj As New HDocumentoBL

        BEHDocumento = obj.traerHDocumento(id_Registro)

        ' Denied when a ticket is present and either it is not "0" or cAnulado is "0". Example:
        ' ticket "0" with cAnulado "1" passes; ticket Nothing always passes because of the
        ' IsNothing test.
        If (BEHDocumento.cTicketSunat <> "0" Or BEHDocumento.cAnulado = "0") And Not IsNothing(BEHDocumento.cTicketSunat) Then
            If Not (isMasivo) Then
                Me.AlertControl1.Show(Me, "Denegado", "El documento " & BEHDocumento.cNumeroDocumento & " ya ha sido enviado a SUNAT", String.Empty, My.Resources.Resources.problema)
            End If
            Resultado = False
        End If

        Dim documento_Referencia As String = Documento_Transaccion_BL.Obener_Documento_Referencia_de_un_Documento(id_Registro)

        ' Any non-empty reference means another document points to this one. The alert text takes
        ' its document number from the focused grid row rather than from id_Registro.
        If documento_Referencia <> "" Then
            If Not (isMasivo) Then
                Me.AlertControl1.Show(Me, "Denegado", "El documento " & Me.BandedGridView1.GetFocusedRowCellValue("doc") & " está vinculado al documento " & documento_Referencia, String.Empty, My.Resources.Resources.problema)
            End If
            Resultado = False

        End If


        ' The document type here is looked up from id_Registro in TB, not read from the grid.
        Dim codigo_Doc As String = CodigoDocumentoDe(id_Registro)
        ' Only these four document codes are checked for earlier use. A code of "" (id not found
        ' in TB) skips this check.
        If codigo_Doc = "069" _
           Or codigo_Doc = "003" _
         Or codigo_Doc = "026" _
           Or codigo_Doc = "041" Then
            Dim Importe_Ant As String = Documento_Transaccion_BL.Verificar_Documento_en_Movimiento_documento(id_Registro)
            ' A non-empty amount from the movement lookup means the document has already been
            ' applied, and that amount is quoted in the alert.
            If Not String.IsNullOrEmpty(Importe_Ant) Then
                If Not (isMasivo) Then
                    Me.AlertControl1.Show(Me, "Denegado", "La Nota de credito " & Me.BandedGridView1.GetFocusedRowCellValue("doc") & " ya ha sido utilizado con el importe " & Importe_Ant, String.Empty, My.Resources.Resources.problema)
                End If
                Resultado = False

            End If

        End If
        Return Resultado
    End Function

    ''' <summary>
    ''' Linear scan of TB comparing ids as strings. It returns the first match's codigo_documento,
    ''' or "" when no row matches.
    ''' </summary>
    Private Function CodigoDocumentoDe(ByVal id_Registro As String) As String
        For Each fila As DataRow In TB.Rows
            If fila("idtransaccion").ToString() = id_Registro Then
                Return fila("codigo_documento").ToString()
            End If
        Next
        Return ""
    End Function

    Public Sub Editar()
        If Me.btnEditar.Visibility = False Then       'Tiene permiso de lectura
            If Me.BandedGridView1.GetFocusedRowCellValue("idtransaccion") > 0 Then

                'Verifico que no este abierto el hijo
                Dim ChildForm As Form

                ' Each edit window is tagged "DOCUMENTO-<id>", so a second Editar on the same
                ' record focuses the open window instead of opening another one.
                For Each ChildForm In Me.MdiParent.MdiChildren
                    If ChildForm.Tag = "DOCUMENTO-" & Me.BandedGridView1.GetFocusedRowCellValue("idtransaccion") Then
                        ChildForm.Focus()
                        Exit Sub
                    End If
                Next

                If CredencialSistema = eCredencial.mantenimientos_Ecuador Or CredencialSistema = eCredencial.Ecu_Obrotro_Abarrotes Then
                    Dim NuevoRegistro As New Tran_Documento_Venta_Ecuador_Edit
                    NuevoRegistro.Id_Registro = Me.BandedGridView1.GetFocusedRowCellValue("idtransaccion")
                    NuevoRegistro.Tag = "DOCUMENTO-" & Me.BandedGridView1.GetFocusedRowCellValue("idtransaccion")
                    NuevoRegistro.MdiParent = Me.MdiParent
                    NuevoRegistro.Show()
                Else
                    ' Rows with flag_pos "S" open the retail quick-sale form modally with
                    ' Grabar_Cambio False. That form gets no tag, so the duplicate-window check
                    ' above does not apply to it.
                    If Me.BandedGridView1.GetFocusedRowCellValue("flag_pos") = "S" Then
                        Dim f_venta As New VentaRapidaRetailEdit
                        f_venta.Codigo_Movimiento_Caja = Me.BandedGridView1.GetFocusedRowCellValue("idtransaccion")
                        f_venta.Codigo_documento = Me.BandedGridView1.GetFocusedRowCellValue("codigo_documento")
                        f_venta.Grabar_Cambio = False
                        f_venta.ShowDialog()
                    Else

                        Dim NuevoRegistro As New Tran_Documento_Venta_Edit
                        NuevoRegistro.Id_Registro = Me.BandedGridView1.GetFocusedRowCellValue("idtransaccion")
                        NuevoRegistro.Codigo_documento = Me.BandedGridView1.GetFocusedRowCellValue("codigo_documento")
                        NuevoRegistro.Tag = "DOCUMENTO-" & Me.BandedGridView1.GetFocusedRowCellValue("idtransaccion")
                        NuevoRegistro.MdiParent = Me.MdiParent
                        NuevoRegistro.Flag_consignacion = "N"

                        ' Runs the validity check silently and leaves the form open but with
                        ' Grabar disabled, so a document that fails can still be viewed. The
                        ' Ecuador branch above skips this check.
                        If EsDocumentoValido(Me.BandedGridView1.GetFocusedRowCellValue("idtransaccion"), True) = False Then
                            NuevoRegistro.btnGrabar.Enabled = False
                        End If
                        NuevoRegistro.Show()
                    End If
                End If
            Else
                Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.Resources.problema)
            End If
        End If
    End Sub

    Public Sub Anular()
        Try
            If Me.BandedGridView1.GetFocusedRowCellValue("idtransaccion") > 0 Then
                ' Validity is checked with alerts enabled, so the user sees why a document is
                ' refused. Nothing else happens when it fails.
                If EsDocumentoValido(Me.BandedGridView1.GetFocusedRowCellValue("idtransaccion"), False) = True Then

                    Dim esDocFactElect As String = General_BL.EsDocumentoconFacturaElectronica(Me.BandedGridView1.GetFocusedRowCellValue("codigo_documento"))
                    ' The electronic-invoice flag is stored in the app settings before the
                    ' confirmation dialog, so it is set even if the user then cancels.
                    ConfigurationManager.AppSettings.Set("EsDocFactElect", esDocFactElect)
                    ' State "05" takes the delete path (Elimina). Any other state is annulled with
                    ' a fixed reason text.
                    If Me.BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                        Dim Msg As New Mensaje_Confirmacion
                        Dim Motivo As String = "ANULACION DE LA OPERACION"
                        Msg.Titulo = "Anular"
                        Msg.Mensaje = "¿Desea anular el Documento N°: " & Me.BandedGridView1.GetFocusedRowCellValue("doc")
                        Msg.ShowDialog()

                        ' The operation proceeds only when the dialog reports Tag "1" and a
                        ' positive Respuesta. On success the list is reloaded through Actualizar.
                        If Msg.Tag = "1" Then
                            If Msg.Respuesta Then
                                Dim Documento As String
                                Documento = Me.BandedGridView1.GetFocusedRowCellValue("doc")
                                If Documento_Transaccion_BL.Anula(Me.BandedGridView1.GetFocusedRowCellValue("idtransaccion"), Me.BandedGridView1.GetFocusedRowCellValue("idauditoria"), Me.BandedGridView1.GetFocusedRowCellValue("doc"), Me.BandedGridView1.GetFocusedRowCellValue("idvoucher"), Me.BandedGridView1.GetFocusedRowCellValue("idauditoria_vou"), Me.BandedGridView1.GetFocusedRowCellValue("idkardex"), Me.BandedGridView1.GetFocusedRowCellValue("idauditoria_kardex"), Me.BandedGridView1.GetFocusedRowCellValue("idvoucher_cobranza"), Motivo) Then

                                    Me.AlertControl1.Show(Me, "Anulado", "Se anulo el Documento N°: " & Documento, "ok", My.Resources.Resources.ok)
                                    Actualizar()
                                Else

                                    Me.AlertControl1.Show(Me, "Error", "No se anulo el Documento N°: " & Documento, "error", My.Resources.Resources.problema)
                                End If
                            End If
                        End If
                    Else

                        Dim Msg As New Mensaje_Confirmacion
                        Msg.Titulo = "Eliminar"
                        Msg.Mensaje = "¿Desea eliminar el Documento N°: " & Me.BandedGridView1.GetFocusedRowCellValue("doc")
                        Msg.ShowDialog()

                        If Msg.Tag = "1" Then
                            If Msg.Respuesta Then
                                Dim Documento As String
                                Documento = Me.BandedGridView1.GetFocusedRowCellValue("doc")
                                If Documento_Transaccion_BL.Elimina(Me.BandedGridView1.GetFocusedRowCellValue("idtransaccion"), Me.BandedGridView1.GetFocusedRowCellValue("idvoucher"), Me.BandedGridView1.GetFocusedRowCellValue("idkardex")) Then

                                    Me.AlertControl1.Show(Me, "Eliminado", "Se elimino el Documento N°: " & Documento, "ok", My.Resources.Resources.ok)
                                    Actualizar()
                                Else

                                    Me.AlertControl1.Show(Me, "Error", "No se elimino el Documento N°: " & Documento, "error", My.Resources.Resources.problema)
                                End If
                            End If
                        End If
                    End If

                End If

            Else

                Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro.", "", My.Resources.Resources.problema)
            End If

        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)

        End Try
    End Sub

    Public Sub anularMasivo()
        ' Moving focus off the grid and calling UpdateCurrentRow commits a pending edit of the ok
        ' check box to TB before TB is queried.
        Me.deFechaFin.Focus()
        BandedGridView1.UpdateCurrentRow()
        Me.deFechaFin.Focus()
        Me.btnBuscar.Focus()
        Dim correcto As Boolean = True
        Dim confirmacion As New Mensaje_Confirmacion
        confirmacion.Titulo = "Anular"
        confirmacion.Mensaje = "¿Esta seguro de Anular los documentos seleccionados?"
        confirmacion.ShowDialog()
        If confirmacion.Respuesta Then

            ' Row filter "ok='True'" (True concatenates as "True"). One matching row is enough to
            ' clear correcto, so correcto stays True only when nothing is checked.
            For Each row As DataRow In TB.Select("ok='" & True & "'")
                correcto = False
                Exit For
            Next
            If correcto Then
                Me.AlertControl1.Show(Me, "Denegado", "Debe seleccionar almenos un registro.", "", My.Resources.Resources.problema)
            Else
                Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                ' The worker is started and the action buttons are disabled until anularMasivoFin
                ' re-enables them. BarEditItem1 stays visible in the meantime.
                BackgroundWorker2.RunWorkerAsync()
                Me.btnActualizar.Enabled = False
                Me.btnBuscar.Enabled = False
                Me.btnAnular.Enabled = False
                Me.btnAnularMasivo.Enabled = False
                Me.btnEditar.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on BackgroundWorker2's thread. Rows that fail EsDocumentoValido are skipped without an
    ''' error. The first failed annulment or deletion sets Msje_Error and stops the loop, and rows
    ''' processed before it stay processed.
    ''' </summary>
    Public Sub AnularMasivoInicio()

        Try
            Dim esDocFactElect As String
            For Each row As DataRow In TB.Select("ok='" & True & "'")
                Dim Documento As String = row("doc")
                If EsDocumentoValido(row("idtransaccion"), True) = True Then
                    If row("codigo_estado") <> "05" Then
                        ' Mass annulment passes 0 for idvoucher_cobranza and an empty reason,
                        ' unlike the single-record Anular.
                        If Documento_Transaccion_BL.Anula(row("idtransaccion"), row("idauditoria"), row("doc"), row("idvoucher"), row("idauditoria_vou"), row("idkardex"), row("idauditoria_kardex"), 0, "") Then

                        Else
                            Msje_Error = "No se anulo el Documento N°: " & Documento
                            Exit For
                        End If
                    Else
                        esDocFactElect = General_BL.EsDocumentoconFacturaElectronica(row("codigo_documento"))
                        ' Only documents whose type is not electronic ("N") are deleted. An
                        ' electronic document in state "05" stops the run with an error.
                        If esDocFactElect = "N" Then
                            If Documento_Transaccion_BL.Elimina(row("idtransaccion"), row("idvoucher"), row("idkardex")) Then

                            Else
                                Msje_Error = "No se elimino el Documento N°: " & Documento
                                Exit For
                            End If
                        Else
                            Msje_Error = "No se elimino el Documento Electrónico N°: " & Documento

                            Exit For
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            ' The exception message goes into Msje_Error so that anularMasivoFin reports it on the
            ' UI thread.
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs from RunWorkerCompleted and reverses what anularMasivo disabled. Msje_Error is cleared
    ''' after it is shown so the next run starts empty. The list is reloaded in both outcomes
    ''' because some rows may have been processed before a failure.
    ''' </summary>
    Public Sub anularMasivoFin()

        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnActualizar.Enabled = True
        Me.btnBuscar.Enabled = True
        Me.btnAnular.Enabled = True
        Me.btnAnularMasivo.Enabled = True
        Me.btnEditar.Enabled = True
        If Msje_Error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.Resources.problema)
            Msje_Error = ""
            Actualizar()
        Else
            ' The wording reflects that documents refused by EsDocumentoValido, such as those
            ' already sent to SUNAT, were skipped silently.
            Me.AlertControl1.Show(Me, "Éxito", "Se procesaron todos los documentos que no fueron enviados a SUNAT.", "", My.Resources.Resources.accept)
            Actualizar()
        End If
    End Sub

    ''' <summary>
    ''' Opens the audit viewer modally, passing the row's idauditoria as Id_Registro along with its
    ''' idtransaccion.
    ''' </summary>
    Public Sub Auditoria()
        If Me.BandedGridView1.GetFocusedRowCellValue("idtransaccion") > 0 Then
            Dim f_Mov_auditoria As New Ver_Auditoria
            f_Mov_auditoria.Id_Registro = Me.BandedGridView1.GetFocusedRowCellValue("idauditoria")
            f_Mov_auditoria.idtransaccion = Me.BandedGridView1.GetFocusedRowCellValue("idtransaccion")
            f_Mov_auditoria.ShowDialog()
        Else
            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Opens the cancellation form modally for the focused transaction id, or alerts when no row
    ''' with a positive id is focused.
    ''' </summary>
    Public Sub Cancelacion()
        If Me.BandedGridView1.GetFocusedRowCellValue("idtransaccion") > 0 Then
            Dim NuevoRegistro As New Tran_Documento_Cancelacion
            NuevoRegistro.IdRegistro = Me.BandedGridView1.GetFocusedRowCellValue("idtransaccion")

            NuevoRegistro.ShowDialog()
        Else
            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.Resources.problema)
        End If
    End Sub


    ''' <summary>
    ''' DoWork runs AnularMasivoInicio off the UI thread. Its only results are the database changes
    ''' and Msje_Error.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        AnularMasivoInicio()
    End Sub


    ''' <summary>
    ''' Completion is raised back on the thread that started the worker, so anularMasivoFin can
    ''' update the toolbar and alerts directly.
    ''' </summary>
    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        anularMasivoFin()
    End Sub

    Private Sub btnAnularMasivo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnularMasivo.ItemClick
        anularMasivo()
    End Sub
End Class
