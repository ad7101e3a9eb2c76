' Implements the workflow actions of a purchase request edit form: receiving the request,
' reversing that reception, re-sending it, opening a distribution dialog and checking the header
' dates. Recepcionar and ReEnviar follow the same path. They commit the grid edit, validate the
' header, require at least one detail row and a nonzero requested quantity on every row, ask for
' confirmation and a comment, save through Actualiza, and only then call the state-changing
' method. Extornar works from detail rows reloaded from the business layer rather than from the
' grid. Successful state changes close the form, and failures and exceptions are reported through
' AlertControl1.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class Tran_Solicitud_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Atributos"
#End Region

#Region "Acciones"
    Public Sub Recepcionar()
        Try
            ' Commits pending edits in the focused grid row into TB so that a quantity just typed
            ' is seen by the checks below.
            GridView2.UpdateCurrentRow()

            ' Validar_Cabecera shows its own alert, so this only stops.
            If Not Validar_Cabecera() Then
                Exit Sub
            End If

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los productos para realizar la Solicitud", "error", My.Resources.problema)
                Exit Sub
            End If

            ' The first row with a zero requested quantity stops the whole action.
            For Each row As DataRow In TB.Rows
                If row.Item("cantidad_solicitada") = 0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                    Exit Sub
                End If
            Next

            Dim m As New Mensaje_Confirmacion
            m.Titulo = "Recepcionar la Solicitud"
            m.Mensaje = "¿Desea Recepcionar la Solicitud?"
            m.ShowDialog()
            ' Both Tag "1" and a True Respuesta are needed to continue; any other answer ends the
            ' action without an alert.
            If m.Tag = "1" Then
                If m.Respuesta Then
                    Dim cm As New Motivo_Referencia
                    cm.Titulo = "Comentario"
                    cm.PWD = False
                    cm.ShowDialog()
                    ' Only Tag "1" from the comment dialog proceeds, and cm.Referencia carries the
                    ' entered comment into Recepciona.
                    If cm.Tag = "1" Then
                        ' Order matters: Grabar_Solicitud runs first, then Actualiza with BE, and
                        ' Recepciona is called only when Actualiza returns True.
                        Grabar_Solicitud()
                        If Compra_Solicitud_BL.Actualiza(BE, Nothing) Then
                            If Compra_Solicitud_BL.Recepciona(_Id_Registro, IdAuditoria, cm.Referencia) Then
                                AlertControl1.Show(Me, "Recepcionado", "Se recepciono la Solicitud", "Ok", My.Resources.ok)
                                Close()
                            Else
                                AlertControl1.Show(Me, "Error", "No se recepciono la Solicitud", "error", My.Resources.problema)
                            End If
                        Else
                            AlertControl1.Show(Me, "Error", "No se recepciono la Solicitud", "error", My.Resources.problema)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' The exception text is passed into the alert alongside the generic support message.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Rechazar()
        Try
            Dim m As New Mensaje_Confirmacion
            m.Titulo = "Rechazar la Solicitud"
            m.Mensaje = "¿Desea Rechazar la Solicitud?"
            m.ShowDialog()
            If m.Tag = "1" Then
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Extornar()
        Try
            ' This local TB hides the form's TB inside this method, so the sums use the stored
            ' detail rows and not the grid's unsaved edits.
            Dim TB As DataTable = Compra_Solicitud_BL.Listar_Todos_Detalles(_Id_Registro)
            Dim Cantidad_Proforma, Cantidad_Atendida As Decimal
            Cantidad_Proforma = 0 : Cantidad_Atendida = 0
            For Each Row As DataRow In TB.Rows
                Cantidad_Proforma += Row.Item("cantidad_proforma")
                Cantidad_Atendida += Row.Item("cantidad_atendida")
            Next
            ' Reversal is offered only when nothing has been quoted or attended. For example, two
            ' rows with attended quantities 0 and 2 sum to 2, so the method ends without asking or
            ' alerting.
            If Cantidad_Proforma = 0 And Cantidad_Atendida = 0 Then
                Dim m As New Mensaje_Confirmacion
                m.Titulo = "Extornar la Recepccion de la Solicitud"
                m.Mensaje = "¿Desea Extornar la Recepccion de la Solicitud?"
                m.ShowDialog()
                If m.Tag = "1" Then
                    If m.Respuesta Then
                        ' Unlike Recepciona, Extorna receives no comment, only the request id and
                        ' the audit id.
                        If Compra_Solicitud_BL.Extorna(_Id_Registro, IdAuditoria) Then
                            AlertControl1.Show(Me, "Extornado", "Se extorno la Recepccion de la Solicitud", "Ok", My.Resources.ok)
                            Close()
                        Else
                            AlertControl1.Show(Me, "Error", "No se extorno la Recepccion de la Solicitud", "error", My.Resources.problema)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors Recepcionar step for step and differs only in the dialog texts and in calling
    ''' ReEnvia with the comment.
    ''' </summary>
    Public Sub ReEnviar()
        Try
            GridView2.UpdateCurrentRow()

            If Not Validar_Cabecera() Then
                Exit Sub
            End If

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los productos para realizar la Solicitud", "error", My.Resources.problema)
                Exit Sub
            End If

            For Each row As DataRow In TB.Rows
                If row.Item("cantidad_solicitada") = 0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                    Exit Sub
                End If
            Next

            Dim m As New Mensaje_Confirmacion
            m.Titulo = "Re-Enviar la Solicitud"
            m.Mensaje = "¿Desea Re-Enviar la Solicitud?"
            m.ShowDialog()
            If m.Tag = "1" Then
                If m.Respuesta Then
                    Dim cm As New Motivo_Referencia
                    cm.Titulo = "Comentario"
                    cm.PWD = False
                    cm.ShowDialog()
                    If cm.Tag = "1" Then
                        ' As in Recepcionar, ReEnvia runs only after Grabar_Solicitud and a
                        ' successful Actualiza of BE.
                        Grabar_Solicitud()
                        If Compra_Solicitud_BL.Actualiza(BE, Nothing) Then
                            If Compra_Solicitud_BL.ReEnvia(_Id_Registro, IdAuditoria, cm.Referencia) Then
                                AlertControl1.Show(Me, "Re-Enviado", "Se re-envio la Solicitud", "Ok", My.Resources.ok)
                                Close()
                            Else
                                AlertControl1.Show(Me, "Error", "No se re-envio la Solicitud", "error", My.Resources.problema)
                            End If
                        Else
                            AlertControl1.Show(Me, "Error", "No se re-envio la Solicitud", "error", My.Resources.problema)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Imprimir()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Distribucion()
        If GridView2.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim w As New Tran_Distribucion
            ' Passes the focused row's product code and requested quantity, together with the
            ' header delivery date, to the distribution dialog.
            w.Codigo_Producto = GridView2.GetFocusedRowCellValue("codigo_producto")
            w.Cantidad = GridView2.GetFocusedRowCellValue("cantidad_solicitada")
            w.Fecha_Entrega = deFechaEntrega.EditValue
            ' The form's distribution table goes into the dialog and is read back from w.TB after
            ' it closes, whatever way it was closed.
            w.TB = TB_Dist
            w.ShowDialog()
            TB_Dist = w.TB
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
    End Sub

    Public Function Validar_Cabecera() As Boolean
        ' Only the date parts are compared, so a delivery time earlier on the same day as emission
        ' passes, while a delivery one day before emission is rejected.
        If CType(deFechaEntrega.EditValue, Date).Date < CType(deFecha.EditValue, Date).Date Then
            AlertControl1.Show(Me, "Error", "La Fecha de Entrega no puede ser menor a la Fecha de Emision", "error", My.Resources.problema)
            ' Focus moves to the delivery date so it can be corrected, and the False result stops
            ' the calling action.
            deFechaEntrega.Focus()

            Return False
        End If

        Return True
    End Function
#End Region


End Class
