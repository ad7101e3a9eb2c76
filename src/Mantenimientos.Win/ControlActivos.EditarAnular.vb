' Acts on the focused row of GridView1 for comodato records: opening an editor, annulling a
' record, and showing its audit trail. Each action first requires an idcomodato greater than zero
' and reports problems through AlertControl1. Editing reuses an open MDI child whose Tag matches
' "Comodato-" plus the document number. A successful annulment, and every closing of the audit
' dialog, calls Actualizar so the grid shows the change.
Imports TelviZo.BusinessEntities, TelviZo.BusinessLogic

Partial Public Class ControlActivos
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Comodato"
    Sub Editar()

        ' When the edit button is hidden, this method does nothing and gives no message, so the
        ' button's visibility gates editing.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If GridView1.GetFocusedRowCellValue("idcomodato") > 0 Then
                For Each formulario In MdiParent.MdiChildren
                    ' The Tag assigned to new editors below is the lookup key. A match means this
                    ' document is already open, so that form is focused instead of a second editor
                    ' being opened.
                    If formulario.Tag = ("Comodato-" & GridView1.GetFocusedRowCellValue("documento")) Then
                        formulario.Focus()
                        Exit Sub
                    End If
                Next
                Dim frmi As New ComodatoEdit
                frmi.Idcomodato = GridView1.GetFocusedRowCellValue("idcomodato")
                frmi.Tag = "Comodato-" & GridView1.GetFocusedRowCellValue("documento")
                frmi.MdiParent = Me.MdiParent
                frmi.Show()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Sub Anular()

        Try
            If GridView1.GetFocusedRowCellValue("idcomodato") > 0 Then
                ' Closed records (flag_cerrado "S") and already annulled ones (codigo_estado "05")
                ' are rejected before any confirmation is shown.
                If GridView1.GetFocusedRowCellValue("flag_cerrado") <> "S" Then
                    Dim msg As New Mensaje_Confirmacion
                    If GridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then 'diferente de anulado
                        msg.Titulo = "Anular"
                        msg.Mensaje = "¿Desea anular el Comodato N°: " & GridView1.GetFocusedRowCellValue("documento")
                        msg.ShowDialog()
                        ' Tag must be "1" and Respuesta must be true. Otherwise the dialog was
                        ' dismissed or declined, and nothing happens.
                        If msg.Tag = "1" Then
                            If msg.Respuesta Then
                                ' The document number is captured before annulling, so both result
                                ' messages use the same value.
                                Dim Actividad As String = GridView1.GetFocusedRowCellValue("documento")
                                ' The call needs both idcomodato and idauditoria. A False return
                                ' is reported without refreshing the grid.
                                If Comodato_BL.anular(GridView1.GetFocusedRowCellValue("idcomodato"), GridView1.GetFocusedRowCellValue("idauditoria")) Then
                                    AlertControl1.Show(Me, "Anulado", "Se anulo el Comodato N°: " & Actividad, "", My.Resources.ok)
                                    Actualizar()
                                Else
                                    AlertControl1.Show(Me, "Error", "No se anulo el Comodato N°: " & Actividad, "error", My.Resources.problema)
                                End If
                            End If
                        End If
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
            ' Any exception raised in the checks or the call ends here, and ex.Message is passed
            ' as the alert's extra text.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Auditoria()

        If GridView1.GetFocusedRowCellValue("idcomodato") > 0 Then
            Dim frmnew As New Ver_Auditoria
            ' The audit viewer is keyed by idauditoria, not idcomodato.
            frmnew.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
            frmnew.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

#End Region

End Class
