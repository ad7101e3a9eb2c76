' Handlers on the purchase order list that change the state of the order focused in
' BandedGridView1: closing, attending, returning to pending delivery and sending for approval by
' several users, plus a view of the approval route. Most of them follow the same order: check the
' user with seguridad, check the current codigo_estado, ask for confirmation or a comment in a
' dialog, call Compra_Orden_BL.cambiaEstadoOC, then call Actualizar to reload the list. The state
' codes move as follows: "31" to "10" (attended), "10" to "15" (closed), "10" or "15" back to
' "31", and "29" once the order is sent for approval. Attending an order and returning it to
' pending delivery also update the purchase requests linked through the order's detail lines.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.Reportes.Win

Partial Public Class Tran_Orden_Compra_List
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnCerrarOC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCerrarOC.ItemClick

        ' seguridad returns True when the user is denied, so a True result stops the handler.
        Dim accesoDenegado As Boolean = seguridad()

        If accesoDenegado Then
            AlertControl1.Show(Me, "Proceso denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.problema)
            Return
        End If

        ' Only an order in state "10" can be closed, and closing moves it to "15".
        If Me.BandedGridView1.GetFocusedRowCellValue("codigo_estado") = "10" Then
            Dim Form As New Motivo_Referencia
            Form.Titulo = "Comentario"
            Form.ShowDialog()
            If Form.Tag = 1 Then
                ' The state change gets a fixed description. The user's comment is stored
                ' separately by glosaCerrado, which runs only after the state change succeeds.
                If Compra_Orden_BL.cambiaEstadoOC(Me.BandedGridView1.GetFocusedRowCellValue("idorden"), Me.BandedGridView1.GetFocusedRowCellValue("idauditoria"), "15", "CAMBIO AL ESTADO CERRADO", "") Then
                    AlertControl1.Show(Me, "Éxito", "La OC N°: " & Me.BandedGridView1.GetFocusedRowCellValue("documento") & " fue cerrada.", "", My.Resources.accept)
                    Compra_Orden_BL.glosaCerrado(Me.BandedGridView1.GetFocusedRowCellValue("idorden"), Form.Referencia)
                    Actualizar()
                End If
            End If

        Else
            AlertControl1.Show(Me, "Denegado", "Solo puede cerrar una OC en el estado Atendido.", "", My.Resources.problema)
        End If

    End Sub

    Private Sub btnRutaAprobacion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRutaAprobacion.ItemClick
        ' The approval route can only be shown when the order has a positive idbandeja.
        If Me.BandedGridView1.GetFocusedRowCellValue("idbandeja") > 0 Then
            Dim F As New RutaAprobacion
            F.Idbandeja = Me.BandedGridView1.GetFocusedRowCellValue("idbandeja")
            F.Idorden = Me.BandedGridView1.GetFocusedRowCellValue("idorden")
            Dim usuarioAP As String = IIf(IsDBNull(Me.BandedGridView1.GetFocusedRowCellValue("usuario_aprobador_ppto")) = True, "", Me.BandedGridView1.GetFocusedRowCellValue("usuario_aprobador_ppto"))
            ' Flag_ppto is "S" when the order has a budget approver. A null approver counts as an
            ' empty one, so it gives "N".
            F.Flag_ppto = IIf(usuarioAP = "", "N", "S")
            F.ShowDialog()
        Else
            AlertControl1.Show(Me, "Proceso denegado", "la O.C. no tiene ruta de aprobación", "", My.Resources.problema)
        End If
    End Sub


    ''' <summary>
    ''' obligatorio is passed straight to the dialog as ObligarEnvioAprobacion. The three checks run
    ''' in order (an order is selected, it is not in state "05", it is not yet approved), and the
    ''' first one that fails shows its own message.
    ''' </summary>
    Public Sub aprobacionMultiple(ByVal obligatorio As Boolean)
        Try
            If Me.BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
                If Me.BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                    If Me.BandedGridView1.GetFocusedRowCellValue("flag_aprobado") <> "S" Then

                        Dim frm As New EnvioAprobacionMultiple
                        ' Importe gets the amount in the order's own currency and
                        ' ImporteOtraMoneda gets the amount in the other one. A currency code
                        ' other than "01" or "02" leaves both amounts unset.
                        Select Case Me.BandedGridView1.GetFocusedRowCellValue("codigo_moneda")
                            Case "01"
                                frm.Importe = Me.BandedGridView1.GetFocusedRowCellValue("importe_soles")
                                frm.ImporteOtraMoneda = Me.BandedGridView1.GetFocusedRowCellValue("importe_dolares")

                            Case "02"
                                frm.Importe = Me.BandedGridView1.GetFocusedRowCellValue("importe_dolares")
                                frm.ImporteOtraMoneda = Me.BandedGridView1.GetFocusedRowCellValue("importe_soles")
                        End Select
                        frm.Codigo_moneda = Me.BandedGridView1.GetFocusedRowCellValue("codigo_moneda")
                        frm.ObligarEnvioAprobacion = obligatorio
                        frm.ShowDialog()
                        If frm.Tag = 1 Then

                            ' Nothing is emailed and no state changes unless the business layer
                            ' accepts the send with the users chosen in the dialog.
                            If Compra_Orden_BL.envioAprobacionMultiple("013", Me.BandedGridView1.GetFocusedRowCellValue("idorden"), frm.Idaprobacion, Me.BandedGridView1.GetFocusedRowCellValue("idauditoria"), frm.Usuarios) Then

                                Dim cont As Integer = 0
                                Dim destinatario As String = ""
                                Dim mensaje As String = ""
                                Dim asunto As String = ""

                                asunto = "OC " & Me.BandedGridView1.GetFocusedRowCellValue("documento") & " | " & Me.BandedGridView1.GetFocusedRowCellValue("titulo_uso") & " Por Aprobar " & "| " & System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")

                                ' Only users with nivel 1 or lower are emailed. The message lists
                                ' them with a number each, and the recipients are joined with
                                ' commas. Example: two users give "1 a<BR>2 b<BR>".
                                For Each row As DataRow In frm.Usuarios.Select("nivel<=1")
                                    cont = cont + 1
                                    destinatario &= row("email") & ","
                                    mensaje &= cont & " " & row("usuario") & "<BR>"
                                Next
                                mensaje &= "<br><br><br>"

                                mensaje &= "<br><br><br><br>Torberio: Sistema de Compras"
                                ' Substring drops the trailing comma added by the loop above.
                                Varios_BL.envioEmail("", destinatario.Substring(0, destinatario.Length - 1), asunto, mensaje, "N", "", CInt(System.Configuration.ConfigurationManager.AppSettings("idgestor")))

                                ' The order moves to "29" only after the send and the email.
                                ' Actualizar runs below whether or not this state change succeeds.
                                If (Compra_Orden_BL.cambiaEstadoOC(Me.BandedGridView1.GetFocusedRowCellValue("idorden"), Me.BandedGridView1.GetFocusedRowCellValue("idauditoria"), "29", "CAMBIO AL ESTADO POR APROBAR", "")) Then
                                    AlertControl1.Show(Me, "Éxito", "Se envió el documento para su aprobación", "", My.Resources.accept)
                                End If

                                Actualizar()
                            End If
                        End If
                    Else
                        AlertControl1.Show(Me, "Denegado", "El documento ya fue aprobado", "", My.Resources.problema)
                    End If

                Else
                    AlertControl1.Show(Me, "Denegado", "El documento esta anulado", "", My.Resources.problema)
                End If

            Else
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un documento", "", My.Resources.problema)
            End If
        Catch ex As Exception
            ' Any exception, including one raised while sending the email, ends in this generic
            ' support alert with the exception's message.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' Only an order in state "31" can be marked as attended here. The comment dialog opens with
    ''' the order's current observation already filled in, and the text the user confirms becomes
    ''' the description of the move to "10".
    ''' </summary>
    Private Sub btnAtendido_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        Dim accesoDenegado As Boolean = seguridad()

        If accesoDenegado Then
            AlertControl1.Show(Me, "Proceso denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.problema)
            Return
        End If

        If Me.BandedGridView1.GetFocusedRowCellValue("codigo_estado") = "31" Then
            Dim Form As New Motivo_Referencia
            Form.Referencia = Me.BandedGridView1.GetFocusedRowCellValue("observacion")
            Form.ShowDialog()
            If Form.Tag = 1 Then
                If Compra_Orden_BL.cambiaEstadoOC(Me.BandedGridView1.GetFocusedRowCellValue("idorden"), Me.BandedGridView1.GetFocusedRowCellValue("idauditoria"), "10", Form.Referencia, "") Then
                    AlertControl1.Show(Me, "", "La OC N°: " & Me.BandedGridView1.GetFocusedRowCellValue("documento") & " fue Atendida.", "", My.Resources.accept)
                    Actualizar()
                End If
            End If
        Else
            AlertControl1.Show(Me, "Proceso denegado", "No puede atender la OC en el estado " & Me.BandedGridView1.GetFocusedRowCellValue("estado") & ".", "", My.Resources.problema)
        End If

    End Sub

    ''' <summary>
    ''' Returns False, meaning allowed, when the configured usuario_id is "Q" or when it equals the
    ''' idusuario of the focused order. In every other case it returns True. A null idusuario is
    ''' compared as an empty string.
    ''' </summary>
    Public Function seguridad() As Boolean
        seguridad = True
        If System.Configuration.ConfigurationManager.AppSettings("usuario_id") = "Q" Then
            seguridad = False
            Exit Function
        End If
        Dim creador As String = IIf(IsDBNull(Me.BandedGridView1.GetFocusedRowCellValue("idusuario")), (""), (Me.BandedGridView1.GetFocusedRowCellValue("idusuario")))

        If creador = System.Configuration.ConfigurationManager.AppSettings("usuario_id") Then
            seguridad = False
            Exit Function
        End If
    End Function

    Private Sub btnAtenderOC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAtenderOC.ItemClick

        Dim accesoDenegado As Boolean = seguridad()

        If accesoDenegado Then
            AlertControl1.Show(Me, "Proceso denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.problema)
            Return
        End If

        Dim estado As String = Me.BandedGridView1.GetFocusedRowCellValue("codigo_estado")

        ' An order that is already attended ("10") or closed ("15") cannot be attended again.
        ' Every other state code is allowed to go on.
        If estado = "10" Or estado = "15" Then
            AlertControl1.Show(Me, "Denegado", "La OC se encuentra ATENDIDA.", "", My.Resources.problema)
            Return
        End If

        Dim frm2 As New Mensaje_Confirmacion
        frm2.Titulo = "Confirmación"
        frm2.Mensaje = "¿Esta seguro de Atender la OC " & Me.BandedGridView1.GetFocusedRowCellValue("documento") & "?"
        frm2.ShowDialog()

        If frm2.Respuesta Then

            Dim textObs As String = ""

            Dim frmMotivoAnular As New Motivo_Referencia
            frmMotivoAnular.Titulo = "Comentario"
            frmMotivoAnular.ShowDialog()

            ' The comment dialog must confirm. If it is cancelled, nothing changes, even though
            ' the user already confirmed the first dialog.
            If (frmMotivoAnular.Tag = "1") Then
                textObs = frmMotivoAnular.Referencia
                ' The comment is passed inside a SQL assignment fragment, with each single quote
                ' doubled so it stays inside the literal. Example: O'Brien is sent as O''Brien.
                ' The trailing comma is part of the fragment.
                If Compra_Orden_BL.cambiaEstadoOC(Me.BandedGridView1.GetFocusedRowCellValue("idorden"), Me.BandedGridView1.GetFocusedRowCellValue("idauditoria"), "10", "SE CAMBIO EL ESTADO A ATENDIDO", "obs_atendido='" & Replace(textObs, "'", "''") & "',") Then
                    ' With flag_atiende_oc_completo set to "S", the order's detail lines are also
                    ' attended. Their result only writes to the console and does not affect
                    ' anything that follows.
                    If System.Configuration.ConfigurationManager.AppSettings("flag_atiende_oc_completo") = "S" Then
                        If Compra_Orden_BL.atenderDetalleOC(Me.BandedGridView1.GetFocusedRowCellValue("idorden"), Me.BandedGridView1.GetFocusedRowCellValue("idauditoria")) Then
                            Console.Write("OK")
                        End If
                    End If

                    'precionar  para que las SC se actualicen a atendidas
                    Dim tbOrdendetalle As New DataTable
                    ' The details are read after the state change so that each purchase request
                    ' linked to a line can be attended.
                    tbOrdendetalle = Compra_Orden_BL.Listar_Todos_Detalles(Me.BandedGridView1.GetFocusedRowCellValue("idorden"))
                    Dim dr As DataRow
                    Dim idsol As Integer
                    ' idsol starts at 0 and holds the last request processed, so only repeats that
                    ' sit next to each other are skipped. Example: requests 7, 7, 9 call atiendeSC
                    ' for 7 and then for 9.
                    For Each dr In tbOrdendetalle.Select("idsolicitud>0")

                        If idsol = dr("idsolicitud") Then
                        Else
                            If Compra_Solicitud_BL.atiendeSC(dr("idsolicitud"), "CAMBIO AL ESTADO ATENDIDO DESDE OC") Then
                                ' This alert appears once for each request that is attended
                                ' successfully, before the final message about the order.
                                AlertControl1.Show(Me, "Éxito", "Las SC fueron Atendidas.", "", My.Resources.accept)
                            End If
                            idsol = dr("idsolicitud")
                        End If

                    Next

                    AlertControl1.Show(Me, "Éxito", "La OC N°: " & Me.BandedGridView1.GetFocusedRowCellValue("documento") & " fue Atendida.", "", My.Resources.accept)

                    Actualizar()

                End If

            End If

        End If

    End Sub

    Private Sub btnRetornarPendienteEntrega_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRetornarPendienteEntrega.ItemClick

        Dim accesoDenegado As Boolean = seguridad()

        If accesoDenegado Then
            AlertControl1.Show(Me, "Proceso denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.problema)
            Return
        End If

        Dim be As New Compra_Solicitud_BE

        Dim frm As New Mensaje_Confirmacion
        frm.Titulo = "Recuperar O.C."
        frm.Mensaje = "¿Esta seguro de retornar al estado Pendiente de Entrega?"
        frm.ShowDialog()

        ' The confirmation comes before the state check, so a user can confirm and still be
        ' refused by the message below.
        If frm.Respuesta Then
            ' Only attended ("10") or closed ("15") orders can go back to pending delivery ("31").
            If Me.BandedGridView1.GetFocusedRowCellValue("codigo_estado") = "10" Or Me.BandedGridView1.GetFocusedRowCellValue("codigo_estado") = "15" Then

                If Compra_Orden_BL.cambiaEstadoOC(Me.BandedGridView1.GetFocusedRowCellValue("idorden"), Me.BandedGridView1.GetFocusedRowCellValue("idauditoria"), "31", "CAMBIO AL ESTADO PENDIENTE DE ENTREGA", "") Then

                    Dim tbDetalleOC As New DataTable
                    tbDetalleOC = Compra_Orden_BL.Listar_Todos_Detalles(Me.BandedGridView1.GetFocusedRowCellValue("idorden"))
                    Dim dr As DataRow
                    Dim idsol As Integer
                    For Each dr In tbDetalleOC.Select("idsolicitud>0")

                        If idsol = dr("idsolicitud") Then
                        Else
                            ' The request's header is read to get its current idauditoria, which
                            ' is passed along with state "36" to return the request to total in
                            ' OC.
                            be = Compra_Solicitud_BL.Obtener_Cabecera(dr("idsolicitud"))
                            If Compra_Solicitud_BL.RetornarSCATotalEnOC(dr("idsolicitud"), be.idauditoria, "36", "CAMBIO AL ESTADO TOTAL EN OC DESDE OC") Then
                                AlertControl1.Show(Me, "Éxito", "Se actualizaron las Solicitudes.", "", My.Resources.accept)
                            End If
                            ' As in the attend handler, only consecutive repeats of the same
                            ' request are skipped.
                            idsol = dr("idsolicitud")
                        End If

                    Next

                    AlertControl1.Show(Me, "Éxito", "La OC N°: " & Me.BandedGridView1.GetFocusedRowCellValue("documento") & " retorno a Pend. Entrega.", "", My.Resources.accept)

                    Actualizar()

                End If
            Else
                AlertControl1.Show(Me, "Denegado", "Solo puede retornar una OC al estado Pend. Entrega en el estado Antendido o Cerrado.", "", My.Resources.problema)

            End If
        End If

    End Sub

End Class
