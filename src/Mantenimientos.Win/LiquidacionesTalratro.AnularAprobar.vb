' Voids or deletes the document in the focused row of GridView1 and approves the OD currently
' picked in cboOrdenDistribucion. anular reads Codigo_documento to choose which grid columns and
' which business call it uses. It asks for confirmation, calls the business layer and, on success,
' shows an alert and calls actualizar to reload. Approval first checks the OD's logistics flag,
' then saves the voucher and only then asks OrdenDistribucion_BL to record treasury approval with
' BEVou.
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Partial Public Class LiquidacionesTalratro
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub anular()
        ' A row whose iddocumento is zero or less is ignored, and no message is shown.
        If GridView1.GetFocusedRowCellValue("iddocumento") > 0 Then
            ' Codes "001" and "007" go through Documento_Transaccion_BL with the voucher and
            ' kardex ids. Any other code goes through Comodato_BL.anular with only the document
            ' and audit ids.
            Select Case Codigo_documento
                Case "001" 'Anulacion de Ordendistribucion
                    Dim Mensaje2 As New Mensaje_Confirmacion
                    Mensaje2.Titulo = "Anular"
                    Mensaje2.Mensaje = "¿Desea anular el Documento N°: " & GridView1.GetFocusedRowCellValue("doc") & "?"
                    Mensaje2.ShowDialog()
                    ' Both Tag = "1" and Respuesta must hold before anything is changed. Any other
                    ' Tag value ends the case silently.
                    If Mensaje2.Tag = "1" Then
                        If Mensaje2.Respuesta Then
                            Dim desdoc As String = GridView1.GetFocusedRowCellValue("doc")
                            'Anula documento y voucher
                            Dim rst As Boolean

                            ' A row in state "05" is deleted with Elimina instead of being voided.
                            ' This branch shows no alert when Elimina returns False, unlike the
                            ' Anula branch below.
                            If GridView1.GetFocusedRowCellValue("codigo_estado") = "05" Then
                                rst = Documento_Transaccion_BL.Elimina(GridView1.GetFocusedRowCellValue("iddocumento"), GridView1.GetFocusedRowCellValue("idvoucher"), 0)
                                If rst Then
                                    AlertControl1.Show(Me, "Éxito", "Se elimino el documento.", , My.Resources.ok)
                                    actualizar()
                                End If
                            Else
                                ' Anula receives the document, voucher and kardex ids, each
                                ' followed by its own audit id, and then the fixed values 0 and an
                                ' empty string.
                                rst = Documento_Transaccion_BL.Anula(GridView1.GetFocusedRowCellValue("iddocumento"), GridView1.GetFocusedRowCellValue("idauditoria"), GridView1.GetFocusedRowCellValue("doc"), GridView1.GetFocusedRowCellValue("idvoucher"), GridView1.GetFocusedRowCellValue("idauditoria_vou"), GridView1.GetFocusedRowCellValue("idkardex"), GridView1.GetFocusedRowCellValue("idauditoria_kardex"), 0, "")
                                If rst Then
                                    AlertControl1.Show(Me, "Anulado", "Se anulo el Documento N°: " + desdoc, , My.Resources.ok)
                                    actualizar()
                                Else

                                    AlertControl1.Show(Me, "Error", "No se anulo el Documento N°: " + desdoc, , My.Resources.problema)

                                End If
                            End If
                        End If
                    End If
                Case "007" 'Anulacion de Documentos de Faltante y Sobrante
                    Dim Mensaje2 As New Mensaje_Confirmacion
                    Mensaje2.Titulo = "Anular"
                    Mensaje2.Mensaje = "¿Desea anular el Documento N°: " & GridView1.GetFocusedRowCellValue("doc") & "?"
                    Mensaje2.ShowDialog()
                    If Mensaje2.Tag = "1" Then
                        If Mensaje2.Respuesta Then
                            ' The result alerts take their number from numero_documento, but the
                            ' confirmation above showed the "doc" column. The two messages can
                            ' therefore display different values for the same row.
                            Dim desdoc As String = GridView1.GetFocusedRowCellValue("numero_documento")
                            'Anula documento y voucher
                            Dim rst As Boolean

                            ' This is the same Anula call as in case "001", but with no state "05"
                            ' delete path. Every confirmed row in this case is voided.
                            rst = Documento_Transaccion_BL.Anula(GridView1.GetFocusedRowCellValue("iddocumento"), GridView1.GetFocusedRowCellValue("idauditoria"), GridView1.GetFocusedRowCellValue("doc"), GridView1.GetFocusedRowCellValue("idvoucher"), GridView1.GetFocusedRowCellValue("idauditoria_vou"), GridView1.GetFocusedRowCellValue("idkardex"), GridView1.GetFocusedRowCellValue("idauditoria_kardex"), 0, "")
                            If rst Then
                                AlertControl1.Show(Me, "Anulado", "Se anulo el Documento N°: " + desdoc, "ok", My.Resources.ok)
                                actualizar()
                            Else
                                AlertControl1.Show(Me, "Error", "No se anulo el Documento N°: " + desdoc, "error", My.Resources.problema)
                            End If
                        End If
                    End If
                Case Else
                    Dim Mensaje2 As New Mensaje_Confirmacion
                    Mensaje2.Titulo = "Anular"
                    ' Document types outside "001" and "007" use the "documento" column for both
                    ' the prompt and the result messages.
                    Mensaje2.Mensaje = "¿Desea anular el Documento N°: " & GridView1.GetFocusedRowCellValue("documento") & "?"
                    Mensaje2.ShowDialog()
                    If Mensaje2.Tag = "1" Then
                        If Mensaje2.Respuesta Then
                            Dim desdoc As String = GridView1.GetFocusedRowCellValue("documento")
                            'Anula documento y voucher
                            Dim rst As Boolean
                            ' Only iddocumento and idauditoria are passed here. No voucher or
                            ' kardex ids are involved in this path.
                            rst = Comodato_BL.anular(GridView1.GetFocusedRowCellValue("iddocumento"), GridView1.GetFocusedRowCellValue("idauditoria"))
                            If rst Then
                                AlertControl1.Show(Me, "Anulado", "Se anulo el Documento N°: " + desdoc, "ok", My.Resources.ok)
                                actualizar()
                            Else
                                AlertControl1.Show(Me, "Error", "No se anulo el Documento N°: " + desdoc, "error", My.Resources.problema)
                            End If
                        End If
                    End If
            End Select
        End If
    End Sub

    Private Sub cboVendedores_ControlAdded(sender As Object, e As ControlEventArgs) Handles cboVendedores.ControlAdded

    End Sub
    Private Sub btnAprobar_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick
        Try

            ' Only the first row of cboOrdenDistribucion.Tabla is checked. A DBNull flag_logistica
            ' is treated as "N", so an OD with no logistics value set is refused just like one
            ' explicitly marked "N".
            If IIf(IsDBNull(cboOrdenDistribucion.Tabla.Rows(0).Item("flag_logistica")), "N", cboOrdenDistribucion.Tabla.Rows(0).Item("flag_logistica")) = "N" Then
                AlertControl1.Show(Me, "Proceso denegado", "La OD no tiene la aprobación logística, no puede continuar.", , My.Resources.problema)
                Return
            End If

            Dim frm As New Mensaje_Confirmacion
            frm.Titulo = "Liquidación de Venta"
            frm.Mensaje = "¿Esta seguro de aprobar la OD N° : " + cboOrdenDistribucion.Descripcion + "?"
            frm.ShowDialog()
            ' Unlike anular, only Respuesta is checked here; the dialog's Tag is not consulted.
            If frm.Respuesta Then
                ' The voucher is saved before approval is requested. If Grabar_Voucher returns
                ' False, the approval call is skipped and this method shows no alert of its own.
                If Me.Grabar_Voucher Then
                    If OrdenDistribucion_BL.aprobacionTesoreriaOD(cboOrdenDistribucion.Codigo, BEVou) Then
                        AlertControl1.Show(Me, "Éxito", "Se aprobó la OD N° : " + cboOrdenDistribucion.Descripcion + " ", , My.Resources.ok)
                        ' Disabling the button after a successful approval stops the same OD being
                        ' approved twice from this form.
                        btnAprobar.Enabled = False
                    Else
                        AlertControl1.Show(Me, "Error", "No se aprobó la OD N° : " + cboOrdenDistribucion.Descripcion + " ", , My.Resources.problema)
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any exception raised during the check, the voucher save or the approval ends here.
            ' The user sees a generic support message, with ex.Message passed as the alert's extra
            ' text.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnImprirmir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprirmir.ItemClick
        ' Printing delegates entirely to imprimir with the flag "S".
        imprimir("S")
    End Sub
End Class
