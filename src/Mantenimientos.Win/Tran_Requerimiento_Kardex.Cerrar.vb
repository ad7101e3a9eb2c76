' Closes the requirement focused in the second tab's grid. It checks the row's state, asks the
' user to confirm, calls the business layer and then refreshes the form on success. Every outcome,
' including exceptions, is reported through AlertControl1 rather than raised to the caller.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraBars.Alerter
Partial Public Class Tran_Requerimiento_Kardex
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Cerrar()
        Try
            ' Only the second tab page is handled. Any other page gives the same alert as having
            ' no row selected.
            If XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then

                ' A focused id of zero or less is treated as no selection.
                If GridView2.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                    ' State "15" is reported as already closed. Among the other states, only "06"
                    ' or "37" may go on to be closed, and these match the 'EN PROCESO' and
                    ' 'PARCIAL ATENDIDO' wording of the denial alert.
                    If GridView2.GetFocusedRowCellValue("codigo_estado") <> "15" Then
                        If GridView2.GetFocusedRowCellValue("codigo_estado") = "06" _
                            Or GridView2.GetFocusedRowCellValue("codigo_estado") = "37" Then

                            Dim le_Mensaje As New Mensaje_Confirmacion
                            le_Mensaje.Titulo = "Cerrar"
                            le_Mensaje.Mensaje = "¿Desea cerrar el Requerimiento N°: " & GridView2.GetFocusedRowCellValue("documento")
                            le_Mensaje.ShowDialog()

                            ' Both Tag "1" and a true Respuesta are required. If either fails, the
                            ' method ends without any alert.
                            If le_Mensaje.Tag = "1" Then
                                If le_Mensaje.Respuesta Then

                                    Dim ls_Mensaje As String
                                    ' The document number is saved before closing and refreshing,
                                    ' so the alert still names this requirement even if the
                                    ' refresh changes the focused row.
                                    ls_Mensaje = GridView2.GetFocusedRowCellValue("documento")

                                    ' A False result shows an error alert and skips the refresh.
                                    If Requerimiento_Kardex_BL.Cerrar(GridView2.GetFocusedRowCellValue("idrequerimiento"), GridView2.GetFocusedRowCellValue("idauditoria")) Then
                                        AlertControl1.Show(Me, "Cerrar", "Se cerró el Requerimiento N°: " & ls_Mensaje, "ok", My.Resources.ok)
                                        Actualizar()
                                    Else
                                        AlertControl1.Show(Me, "Error", "No se cerró el Requerimiento N°: " & ls_Mensaje, "error", My.Resources.problema)
                                    End If
                                End If
                            End If
                        Else
                            AlertControl1.Show(Me, "Denegado", "El requerimiento no se encuentra en estado 'EN PROCESO' O 'PARCIAL ATENDIDO' ", "error", My.Resources.problema)
                        End If
                    Else
                        AlertControl1.Show(Me, "Denegado", "El registro ya ha sido cerrado", "error", My.Resources.problema)
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

End Class
