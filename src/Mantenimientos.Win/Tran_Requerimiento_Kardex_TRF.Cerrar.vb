' Closes the requirement focused in the second tab's grid after a chain of checks and a
' confirmation dialog, using the row's idrequerimiento, codigo_estado, documento and idauditoria
' cells. A successful close through Requerimiento_Kardex_BL.Cerrar is followed by Actualizar.
' Every denial or failure is reported through AlertControl1.
Imports TelviZo.BusinessLogic

Partial Public Class Tran_Requerimiento_Kardex_TRF
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Cerrar()
        Try
            If XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
                ' A missing or non-positive id counts as no selection and gets the same denial as
                ' being on another tab.
                If GridView2.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                    ' Status 15 is rejected first, so a closed row reports "already closed" rather
                    ' than the wrong-state message.
                    If GridView2.GetFocusedRowCellValue("codigo_estado") <> "15" Then
                        ' Only status codes 06 and 37 may go on to confirmation; any other code is
                        ' denied.
                        If GridView2.GetFocusedRowCellValue("codigo_estado") = "06" Or GridView2.GetFocusedRowCellValue("codigo_estado") = "37" Then
                            Dim msg As New Mensaje_Confirmacion
                            msg.Titulo = "Cerrar"
                            msg.Mensaje = "¿Desea cerrar el Requerimiento N°: " & GridView2.GetFocusedRowCellValue("documento")
                            msg.ShowDialog()
                            ' Closing runs only when the dialog leaves Tag as "1" and Respuesta
                            ' True; otherwise nothing happens and no alert is shown.
                            If msg.Tag = "1" Then
                                If msg.Respuesta = True Then
                                    Dim documento As String = GridView2.GetFocusedRowCellValue("documento")
                                    If Requerimiento_Kardex_BL.Cerrar(GridView2.GetFocusedRowCellValue("idrequerimiento"), GridView2.GetFocusedRowCellValue("idauditoria")) = True Then
                                        AlertControl1.Show(Me, "Cerrar", "Se cerró el Requerimiento N°: " + documento, "ok", My.Resources.Resources.ok)
                                        ' Refreshes only after a successful close; a failed close
                                        ' leaves the grid as it was.
                                        Actualizar()
                                    Else
                                        AlertControl1.Show(Me, "Error", "No se cerró el Requerimiento N°: " + documento, "error", My.Resources.Resources.problema)
                                    End If
                                End If
                            End If
                        Else
                            AlertControl1.Show(Me, "Denegado", "El requerimiento no se encuentra en estado 'EN PROCESO' O 'PARCIAL ATENDIDO' ", "error", My.Resources.Resources.problema)
                        End If
                    Else
                        AlertControl1.Show(Me, "Denegado", "El registro ya ha sido cerrado", "error", My.Resources.Resources.problema)
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "error", My.Resources.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "error", My.Resources.Resources.problema)
            End If
        Catch ex As Exception
            ' Exceptions from any check or from the close call end here, with ex.Message passed as
            ' the alert's fourth argument.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

End Class
