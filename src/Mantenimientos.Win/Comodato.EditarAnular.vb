' Offers three actions on the comodato row focused in GridView1: opening an edit window, voiding
' the record after a confirmation, and viewing its audit trail. Each action reads idcomodato from
' the focused row and treats a value not above zero as no selection, reporting that through
' AlertControl1. Editing reuses an open MDI child tagged with the row's document number rather
' than opening a second window. Voiding on success and auditing always call Actualizar afterwards
' to reload the list.
Imports DevExpress
Imports TelviZo.BusinessLogic

Partial Public Class Comodato
    Inherits DevExpress.XtraEditors.XtraForm

    Sub Editar()
        ' When the edit button is hidden, Editar returns without any message.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If GridView1.GetFocusedRowCellValue("idcomodato") > 0 Then
                ' The Tag works as a per-document key: a row with documento 123 matches a child
                ' tagged "Comodato-123", which gets focus, and no new form opens.
                For Each ChildForm As Form In MdiParent.MdiChildren
                    If ChildForm.Tag = "Comodato-" & GridView1.GetFocusedRowCellValue("documento") Then
                        ChildForm.Focus()
                        Exit Sub
                    End If
                Next

                Dim frmComodatoEdit As New ComodatoEdit
                frmComodatoEdit.Idcomodato = GridView1.GetFocusedRowCellValue("idcomodato")
                ' The same key is set here so later calls find this window instead of opening
                ' another.
                frmComodatoEdit.Tag = "Comodato-" & GridView1.GetFocusedRowCellValue("documento")
                frmComodatoEdit.MdiParent = Me.MdiParent
                frmComodatoEdit.Show()

            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Sub Anular()
        Try
            If GridView1.GetFocusedRowCellValue("idcomodato") > 0 Then
                ' A closed record (flag_cerrado "S") or one with status code "05" is refused
                ' before any confirmation is shown.
                If GridView1.GetFocusedRowCellValue("flag_cerrado") <> "S" Then
                    If GridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then

                        Using Pregunta As New Mensaje_Confirmacion
                        Pregunta.Titulo = "Anular"
                        Pregunta.Mensaje = "¿Desea anular el Comodato N°: " & GridView1.GetFocusedRowCellValue("documento")
                        Pregunta.ShowDialog()

                        ' Voiding goes ahead only when the dialog's Tag is "1" and Respuesta is
                        ' True; otherwise nothing happens.
                        If Pregunta.Tag = "1" Then
                            If Pregunta.Respuesta = True Then
                                Dim Documento As String = GridView1.GetFocusedRowCellValue("documento")
                                ' anular takes the record id and its audit id; a False return
                                ' shows the failure alert and the grid is not refreshed.
                                If Comodato_BL.anular(GridView1.GetFocusedRowCellValue("idcomodato"), GridView1.GetFocusedRowCellValue("idauditoria")) Then
                                    AlertControl1.Show(Me, "Anulado", "Se anulo el Comodato N°: " & Documento, "", My.Resources.ok)
                                    Actualizar()
                                Else
                                    AlertControl1.Show(Me, "Error", "No se anulo el Comodato N°: " & Documento, "error", My.Resources.problema)
                                End If
                            End If
                        End If
                        End Using

                    Else
                        AlertControl1.Show(Me, "Proceso denegado", "El documento esta Anular.", "error", My.Resources.problema)
                    End If
                Else
                    AlertControl1.Show(Me, "Proceso denegado", "Un Comodato Cerrado no se puede Anular.", "error", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Proceso denegado", "No ha seleccionado ningun registro.", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            ' Any exception from the checks, the dialog or the call becomes this generic alert,
            ' with the exception message as its third argument.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Auditoria()
        If GridView1.GetFocusedRowCellValue("idcomodato") > 0 Then
            Dim frmAuditoria As New Ver_Auditoria
            ' The viewer is keyed by idauditoria, not by idcomodato.
            frmAuditoria.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
            frmAuditoria.ShowDialog()
            ' ShowDialog does not dispose the form on close, so it is disposed here.
            frmAuditoria.Dispose()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

End Class
