' Acts on the focused row of a banded grid of sales documents: it opens an editor, voids or
' deletes the document, or shows its audit or cancellation dialog, and it can also void the
' checked rows in bulk. Editar chooses one of three editor forms from the system credential and
' the flag_pos column, and reuses an open MDI child whose Tag carries the same transaction id. A
' row whose codigo_estado is "05" is deleted through Elimina, and any other row is voided through
' Anula. The bulk path runs in order: anularMasivo starts BackgroundWorker2, DoWork runs
' AnularMasivoInicio over the checked rows in TB and records the first failure in Msje_Error, and
' RunWorkerCompleted calls anularMasivoFin to restore the buttons, report the result and reload
' the grid.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid

Partial Public Class TipoNotaCredito
    Inherits DevExpress.XtraEditors.XtraForm

    Sub Editar()
        ' When btnEditar is hidden, the call does nothing and shows no message.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            ' A positive idtransaccion is taken to mean a row is selected; any other value leads
            ' to the alert below.
            If BandedGridView1.GetFocusedRowCellValue("idtransaccion") > 0 Then
                ' Open children are matched on the Tag "DOCUMENTO-<id>", so an already open
                ' document is brought to the front instead of being opened twice. The tags set
                ' below must keep the same format.
                For Each F As Form In Me.MdiParent.MdiChildren
                    If F.Tag = "DOCUMENTO-" & BandedGridView1.GetFocusedRowCellValue("idtransaccion") Then
                        F.Focus()
                        Exit Sub
                    End If
                Next

                ' The Ecuador credentials take precedence over flag_pos, and the Exit Sub keeps
                ' the generic editor from also opening.
                If General.CredencialSistema = General.eCredencial.SISTEMA_VENTA_ECUADOR Or General.CredencialSistema = General.eCredencial.Version_Demo_Ecuador Then
                    With New Tran_Documento_Venta_Ecuador_Edit
                        .Id_Registro = BandedGridView1.GetFocusedRowCellValue("idtransaccion")
                        .Tag = "DOCUMENTO-" & BandedGridView1.GetFocusedRowCellValue("idtransaccion")
                        .MdiParent = Me.MdiParent
                        .Show()
                    End With
                    Exit Sub
                End If

                ' Rows flagged "S" open the retail editor modally, with Grabar_Cambio False. That
                ' form gets no Tag and is not an MDI child, so the duplicate check above never
                ' finds it.
                If BandedGridView1.GetFocusedRowCellValue("flag_pos") = "S" Then
                    With New VentaRapidaRetailEdit
                        .Codigo_Movimiento_Caja = BandedGridView1.GetFocusedRowCellValue("idtransaccion")
                        .Codigo_documento = BandedGridView1.GetFocusedRowCellValue("codigo_documento")
                        .Grabar_Cambio = False
                        .ShowDialog()
                    End With
                Else
                    ' Any other row opens a non-modal MDI child tagged for the duplicate check.
                    With New Tran_Documento_Venta_Edit
                        .Id_Registro = BandedGridView1.GetFocusedRowCellValue("idtransaccion")
                        .Codigo_documento = BandedGridView1.GetFocusedRowCellValue("codigo_documento")
                        .Tag = "DOCUMENTO-" & BandedGridView1.GetFocusedRowCellValue("idtransaccion")
                        .MdiParent = Me.MdiParent
                        .Show()
                    End With
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Sub Anular()
        ' Any exception in the lookup, the dialog or the business call ends up in the generic
        ' support alert, which carries ex.Message.
        Try
            If BandedGridView1.GetFocusedRowCellValue("idtransaccion") > 0 Then
                ' A status of "05" switches the action from voiding to deleting, and the dialog's
                ' title and wording change to match.
                If BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                    With New Mensaje_Confirmacion
                        .Titulo = "Anular"
                        .Mensaje = "¿Desea anular el Documento N°: " & BandedGridView1.GetFocusedRowCellValue("doc")
                        .ShowDialog()
                        ' Work proceeds only when the dialog's Tag is "1" and Respuesta is True.
                        ' Otherwise the method returns with no message.
                        If .Tag = "1" Then
                            If .Respuesta = True Then
                                ' The document number is read once, so the success and failure
                                ' messages name the same document.
                                Dim CODIGO As String = BandedGridView1.GetFocusedRowCellValue("doc")
                                ' Anula receives the ids of the transaction, voucher and kardex
                                ' records together with their audit ids, plus the fixed values 0
                                ' and "". A True result means the document was voided.
                                If Documento_Transaccion_BL.Anula(BandedGridView1.GetFocusedRowCellValue("idtransaccion"),
                                                                  BandedGridView1.GetFocusedRowCellValue("idauditoria"),
                                                                  BandedGridView1.GetFocusedRowCellValue("doc"),
                                                                  BandedGridView1.GetFocusedRowCellValue("idvoucher"),
                                                                  BandedGridView1.GetFocusedRowCellValue("idauditoria_vou"),
                                                                  BandedGridView1.GetFocusedRowCellValue("idkardex"),
                                                                  BandedGridView1.GetFocusedRowCellValue("idauditoria_kardex"), 0, "") Then
                                    AlertControl1.Show(Me, "Anulado", "Se anulo el Documento N°: " & CODIGO, "ok", My.Resources.ok)
                                    ' The grid is reloaded only after a successful void.
                                    Actualizar()
                                Else
                                    AlertControl1.Show(Me, "Error", "No se anulo el Documento N°: " & CODIGO, "error", My.Resources.problema)
                                End If
                            End If
                        End If
                    End With
                Else
                    With New Mensaje_Confirmacion
                        .Titulo = "Eliminar"
                        .Mensaje = "¿Desea eliminar el Documento N°: " & BandedGridView1.GetFocusedRowCellValue("doc")
                        .ShowDialog()
                        If .Tag = "1" Then
                            If .Respuesta = True Then
                                Dim CODIGO As String = BandedGridView1.GetFocusedRowCellValue("doc")
                                ' Deletion needs only the three record ids and no audit ids.
                                If Documento_Transaccion_BL.Elimina(BandedGridView1.GetFocusedRowCellValue("idtransaccion"),
                                                                    BandedGridView1.GetFocusedRowCellValue("idvoucher"),
                                                                    BandedGridView1.GetFocusedRowCellValue("idkardex")) Then
                                    AlertControl1.Show(Me, "Eliminado", "Se elimino el Documento N°: " & CODIGO, "ok", My.Resources.ok)
                                    Actualizar()
                                Else
                                    AlertControl1.Show(Me, "Error", "No se elimino el Documento N°: " & CODIGO, "error", My.Resources.problema)
                                End If
                            End If
                        End If
                    End With
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro.", "", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub anularMasivo()
        ' Moving focus off the grid and calling UpdateCurrentRow commits a pending edit in the
        ' "ok" checkbox, so that TB holds the latest ticks before it is filtered.
        deFechaFin.Focus()
        BandedGridView1.UpdateCurrentRow()

        deFechaFin.Focus()
        btnBuscar.Focus()

        Dim drw As DataRow
        ' Seleccionado starts as True and here means "nothing checked". The loop clears it on the
        ' first match. For example, with three checked rows the first iteration sets it to False
        ' and exits.
        Dim Seleccionado As Boolean = True

        ' Unlike Anular, this path checks only Respuesta and not the dialog's Tag.
        With New Mensaje_Confirmacion
            .Titulo = "Anular"
            .Mensaje = "¿Esta seguro de Anular los documentos seleccionados?"
            .ShowDialog()

            If .Respuesta = True Then
                ' True concatenates as "True", so the filter reads ok='True'.
                Dim Rows() As DataRow = TB.Select("ok='" & True & "'")
                For Each drw In Rows
                    Seleccionado = False
                    Exit For
                Next

                If Seleccionado = True Then
                    AlertControl1.Show(Me, "Denegado", "Debe seleccionar almenos un registro.", "", My.Resources.problema)
                    Exit Sub
                End If

                ' BarEditItem1 serves as a busy indicator while the worker runs, and
                ' anularMasivoFin hides it again.
                BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

                BackgroundWorker2.RunWorkerAsync()

                ' The buttons are disabled once the worker has started so that no second bulk run
                ' or single edit can begin. anularMasivoFin re-enables them.
                btnActualizar.Enabled = False
                btnBuscar.Enabled = False
                btnAnular.Enabled = False
                btnAnularMasivo.Enabled = False
                btnEditar.Enabled = False

            End If

        End With

    End Sub

    ''' <summary>
    ''' Runs on the worker thread, touches no controls and reports only through Msje_Error, which
    ''' anularMasivoFin reads on the UI thread.
    ''' </summary>
    Sub AnularMasivoInicio()
        Dim CODIGO As String

        Try

            Dim drw As DataRow
            Dim Rows() As DataRow = TB.Select("ok='" & True & "'")
            For Each drw In Rows
                CODIGO = drw("doc")

                ' Each row follows the same rule as Anular: status "05" is deleted, and any other
                ' status is voided.
                If drw("codigo_estado") <> "05" Then
                    If Documento_Transaccion_BL.Anula(drw("idtransaccion"),
                                                                      drw("idauditoria"),
                                                                      drw("doc"),
                                                                      drw("idvoucher"),
                                                                      drw("idauditoria_vou"),
                                                                      drw("idkardex"),
                                                                      drw("idauditoria_kardex"),
                                                                      0, "") Then

                    Else
                        ' The first failure stops the loop, and rows processed before it stay
                        ' processed. For example, with five checked rows and a failure on the
                        ' third, the first two are done, the last two are untouched, and the
                        ' message names the third.
                        Msje_Error = "No se anulo el Documento N°: " & CODIGO
                        Exit For
                    End If
                Else

                    If Documento_Transaccion_BL.Elimina(drw("idtransaccion"),
                                                        drw("idvoucher"),
                                                        drw("idkardex")) Then

                    Else
                        Msje_Error = "No se elimino el Documento N°: " & CODIGO
                        Exit For
                    End If

                End If
            Next

        Catch ex As Exception
            ' The Try wraps the whole loop, so an exception also stops processing, and its message
            ' becomes the reported error.
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Called from RunWorkerCompleted, so it runs on the UI thread and may update controls.
    ''' </summary>
    Sub anularMasivoFin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAnular.Enabled = True
        btnAnularMasivo.Enabled = True
        btnEditar.Enabled = True


        ' An empty Msje_Error means every checked row was processed. It is cleared after being
        ' shown so that the next run starts empty.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", Msje_Error, "", My.Resources.problema)
            Msje_Error = ""
        Else
            AlertControl1.Show(Me, "Éxito", "Se procesaron todos los documentos.", "", My.Resources.accept)

        End If

        ' The grid is reloaded in both cases, so it reflects any rows processed before a failure.
        Actualizar()

    End Sub

    Sub Auditoria()
        If BandedGridView1.GetFocusedRowCellValue("idtransaccion") > 0 Then
            With New Ver_Auditoria
                ' The audit viewer is keyed by idauditoria, not by the transaction id.
                .Id_Registro = BandedGridView1.GetFocusedRowCellValue("idauditoria")
                .ShowDialog()
            End With
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Sub Cancelacion()
        If BandedGridView1.GetFocusedRowCellValue("idtransaccion") > 0 Then
            With New Tran_Documento_Cancelacion
                ' The cancellation dialog is keyed by the transaction id.
                .IdRegistro = BandedGridView1.GetFocusedRowCellValue("idtransaccion")
                .ShowDialog()
            End With
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        ' DoWork runs on a thread-pool thread, which is why AnularMasivoInicio avoids the UI.
        AnularMasivoInicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        ' If the form was closed while the worker ran, its controls are gone, so finishing is
        ' skipped.
        If Me.IsDisposed OrElse Me.Disposing Then Exit Sub
        anularMasivoFin()
    End Sub

    Private Sub btnAnularMasivo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnularMasivo.ItemClick
        anularMasivo()
    End Sub
End Class
