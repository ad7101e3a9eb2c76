' Drives the later life of a purchase order shown in the grid: closing it, returning it to earlier
' states, marking it attended, sending it for multi-user approval and viewing its approval route.
' Each action reads the focused row of BandedGridView1, checks its state code, asks for
' confirmation or a comment in a modal dialog, then calls Compra_Orden_BL.cambiaEstadoOC with the
' target code and calls Actualizar to reload the grid. The state codes used are "05" annulled,
' "10" attended, "15" closed, "29" pending approval, "31" pending delivery, and "36" total in OC
' for requests. Most actions first call seguridad, which returns True to deny.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration
Imports Utilitarios.Win

Partial Public Class Tran_Orden_Compra
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Moves a closed order ("15") back to attended ("10"). Only the allowed users, an order with
    ''' idorden above zero, and a confirmed dialog get through.
    ''' </summary>
    Private Sub btnRetornaAtendido_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRetornaAtendido.ItemClick

        Dim bAux As Boolean = seguridad()
        If bAux Then
            AlertControl1.Show(Me, "Denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.problema)
        Else

            ' When idorden is not above zero, the handler ends here without any alert.
            bAux = (BandedGridView1.GetFocusedRowCellValue("idorden") > 0)
            If bAux Then

                bAux = (BandedGridView1.GetFocusedRowCellValue("codigo_estado") = "15")
                If bAux Then
                    Dim frm As New Mensaje_Confirmacion
                    frm.Titulo = "Recuperar O.C."
                    frm.Mensaje = "¿Desea Recuper la Orden de Compra N°: " & BandedGridView1.GetFocusedRowCellValue("documento")
                    frm.ShowDialog()

                    ' Both checks are needed: Tag "1" shows the dialog was completed, and
                    ' Respuesta holds the yes or no answer.
                    bAux = (frm.Tag = "1")
                    If bAux Then
                        bAux = frm.Respuesta
                        If bAux Then
                            ' Read before the state change, so both alerts name the order that was
                            ' focused when the call was made.
                            Dim documento As String = BandedGridView1.GetFocusedRowCellValue("documento")
                            bAux = Compra_Orden_BL.cambiaEstadoOC(BandedGridView1.GetFocusedRowCellValue("idorden"), BandedGridView1.GetFocusedRowCellValue("idauditoria"), "10", "CAMBIO AL ESTADO ATENDIDO", "")
                            If bAux Then
                                AlertControl1.Show(Me, "Éxito", "Se recupero la Orden de Compra N°: " & documento, "ok", My.Resources.ok)
                                Actualizar()
                            Else
                                AlertControl1.Show(Me, "Proceso denegado", "Se recupero la Orden de Compra N°: " & documento, "", My.Resources.problema)
                            End If
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Proceso denegado", "Solo puede retornar una OC en el estado CERRADO.", My.Resources.problema)
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Closes an attended order ("10" to "15") and stores the comment typed in Motivo_Referencia as
    ''' the closing note.
    ''' </summary>
    Private Sub btnCerrarOC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCerrarOC.ItemClick
        Dim bAux As Boolean = seguridad()
        If bAux Then
            AlertControl1.Show(Me, "Proceso denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.problema)
        Else

            bAux = (BandedGridView1.GetFocusedRowCellValue("codigo_estado") = "10")
            If bAux Then
                Dim frm As New Motivo_Referencia
                frm.Titulo = "Comentario"
                frm.ShowDialog()

                ' Cancelling the comment dialog leaves the order unchanged.
                bAux = (frm.Tag = 1)
                If bAux Then


                    bAux = Compra_Orden_BL.cambiaEstadoOC(BandedGridView1.GetFocusedRowCellValue("idorden"), BandedGridView1.GetFocusedRowCellValue("idauditoria"), "15", "CAMBIO AL ESTADO CERRADO", "")
                    If bAux Then
                        AlertControl1.Show(Me, "Éxito", "La OC N°: " & BandedGridView1.GetFocusedRowCellValue("documento") & " fue cerrada.", "", My.Resources.accept)
                        ' The note is stored only after the state change succeeds, and the grid is
                        ' reloaded after it is written.
                        bAux = Compra_Orden_BL.glosaCerrado(BandedGridView1.GetFocusedRowCellValue("idorden"), frm.Referencia)

                        Actualizar()

                    End If

                End If
            Else
                AlertControl1.Show(Me, "Denegado", "Solo puede cerrar una OC en el estado Atendido.", "", My.Resources.problema)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Opens the approval route for the focused order when it has an approval tray (idbandeja above
    ''' zero).
    ''' </summary>
    Private Sub btnRutaAprobacion_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRutaAprobacion.ItemClick
        If (BandedGridView1.GetFocusedRowCellValue("idbandeja") > 0) Then


            Dim frm As New RutaAprobacion
            frm.Idbandeja = BandedGridView1.GetFocusedRowCellValue("idbandeja")
            frm.Idorden = BandedGridView1.GetFocusedRowCellValue("idorden")
            ' A DBNull approver becomes "", so Flag_ppto is "S" only when the row names at least
            ' one budget approver.
            Dim usuarios As String = IIf(IsDBNull(BandedGridView1.GetFocusedRowCellValue("usuario_aprobador_ppto")) = True, "", BandedGridView1.GetFocusedRowCellValue("usuario_aprobador_ppto"))
            frm.Flag_ppto = IIf(usuarios = "", "N", "S")

            frm.ShowDialog()


        Else
            AlertControl1.Show(Me, "Proceso denegado", "la O.C. no tiene ruta de aprobación", "", My.Resources.problema)
        End If

    End Sub

    ''' <summary>
    ''' Sends the focused order to a group of approvers and sets it to "29". The obligatorio
    ''' argument is passed to the dialog as ObligarEnvioAprobacion.
    ''' </summary>
    Sub aprobacionMultiple(obligatorio As Boolean)

        Try
            ' The checks run in order: an order is selected, the supplier check passes, the order
            ' is not annulled, it is not already approved, and it is not already pending approval.
            ' Each failure except the supplier check shows its own alert.
            If (BandedGridView1.GetFocusedRowCellValue("idorden") > 0) Then

                ' When validarProveedorTieneCuentaBanco returns False, no alert is raised here.
                If validarProveedorTieneCuentaBanco() Then
                    If (BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05") Then
                        If (BandedGridView1.GetFocusedRowCellValue("flag_aprobado") <> "S") Then

                            If (BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "29") Then

                                Dim frm As New EnvioAprobacionMultiple


                                ' Importe always holds the amount in the order's own currency.
                                ' Example: for code "02", Importe takes importe_dolares and
                                ' ImporteOtraMoneda takes importe_soles. For any other code, both
                                ' amounts are left unset.
                                Select Case BandedGridView1.GetFocusedRowCellValue("codigo_moneda")
                                    Case "01"
                                        frm.Importe = BandedGridView1.GetFocusedRowCellValue("importe_soles")
                                        frm.ImporteOtraMoneda = BandedGridView1.GetFocusedRowCellValue("importe_dolares")
                                    Case "02"
                                        frm.Importe = BandedGridView1.GetFocusedRowCellValue("importe_dolares")
                                        frm.ImporteOtraMoneda = BandedGridView1.GetFocusedRowCellValue("importe_soles")
                                End Select

                                frm.Codigo_moneda = BandedGridView1.GetFocusedRowCellValue("codigo_moneda")
                                frm.ObligarEnvioAprobacion = obligatorio
                                frm.ShowDialog()



                                If frm.Tag = 1 Then
                                    ' The approvers and the approval id come from the dialog. The
                                    ' order moves to "29" only if this registration succeeds.
                                    Dim bAux As Boolean = Compra_Orden_BL.envioAprobacionMultiple("013", BandedGridView1.GetFocusedRowCellValue("idorden"), frm.Idaprobacion, BandedGridView1.GetFocusedRowCellValue("idauditoria"), frm.Usuarios)

                                    If bAux Then
                                        bAux = Compra_Orden_BL.cambiaEstadoOC(BandedGridView1.GetFocusedRowCellValue("idorden"), BandedGridView1.GetFocusedRowCellValue("idauditoria"), "29", "CAMBIO AL ESTADO POR APROBAR", "")
                                        If bAux Then
                                            AlertControl1.Show(Me, "Éxito", "Se envió el documento para su aprobación", "", My.Resources.accept)
                                        End If

                                        ' The grid is reloaded after a successful send even when
                                        ' the state change to "29" fails.
                                        Actualizar()

                                    End If

                                End If
                            Else
                                AlertControl1.Show(Me, "Denegado", "El documento está pendiente de aprobación", "", My.Resources.problema)
                            End If
                        Else
                            AlertControl1.Show(Me, "Denegado", "El documento ya fue aprobado", "", My.Resources.problema)
                        End If
                    Else
                        AlertControl1.Show(Me, "Denegado", "El documento esta anulado", "", My.Resources.problema)
                    End If

                End If


            Else
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar un documento", "", My.Resources.problema)
            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try


    End Sub


    ''' <summary>
    ''' Marks an order in pending delivery ("31") as attended ("10"). The comment starts from the
    ''' row's observacion, and the edited text is used as the state-change description.
    ''' </summary>
    Private Sub btnAtendido_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Dim bAux As Boolean = seguridad()
        If bAux Then
            AlertControl1.Show(Me, "Proceso denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.problema)
        Else

            bAux = (BandedGridView1.GetFocusedRowCellValue("codigo_estado") = "31")
            If bAux Then


                Dim frm As New Motivo_Referencia
                frm.Referencia = BandedGridView1.GetFocusedRowCellValue("observacion")
                frm.ShowDialog()

                bAux = (frm.Tag = 1)
                If bAux Then


                    bAux = Compra_Orden_BL.cambiaEstadoOC(BandedGridView1.GetFocusedRowCellValue("idorden"), BandedGridView1.GetFocusedRowCellValue("idauditoria"), "10", frm.Referencia, "")
                    If bAux Then
                        AlertControl1.Show(Me, "", "La OC N°: " & BandedGridView1.GetFocusedRowCellValue("documento") & " fue Atendida.", "", My.Resources.accept)
                        Actualizar()
                    End If

                End If
            Else
                AlertControl1.Show(Me, "Proceso denegado", "No puede atender la OC en el estado " & BandedGridView1.GetFocusedRowCellValue("estado") & ".", "", My.Resources.problema)
            End If
        End If

    End Sub


    ''' <summary>
    ''' Returns False when the user may act and True when the user is denied. Any of three fixed ids
    ''' in the usuario_id app setting allows every order. Any other user is allowed only when the
    ''' setting equals the row's idusuario. A DBNull idusuario becomes "", which a non-empty setting
    ''' never matches.
    ''' </summary>
    Function seguridad() As Boolean
        Dim bAux As Boolean = True

        If (ConfigurationManager.AppSettings("usuario_id") = "Q" Or ConfigurationManager.AppSettings("usuario_id") = "JPEREZ" Or ConfigurationManager.AppSettings("usuario_id") = "MROJAS") Then
            bAux = False
        Else

            Dim idusuariolog As String = IIf(IsDBNull(BandedGridView1.GetFocusedRowCellValue("idusuario")) = True, "", BandedGridView1.GetFocusedRowCellValue("idusuario"))
            If (idusuariolog = ConfigurationManager.AppSettings("usuario_id")) Then
                bAux = False

            End If
        End If


        Return bAux

    End Function

    ''' <summary>
    ''' Marks an order as attended from any state except "10" and "15", then attends the purchase
    ''' requests linked to its detail lines.
    ''' </summary>
    Private Sub btnAtenderOC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAtenderOC.ItemClick

        Dim bAux As Boolean = seguridad()
        If bAux Then
            AlertControl1.Show(Me, "Proceso denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.problema)
        Else


            Dim estado As String = BandedGridView1.GetFocusedRowCellValue("codigo_estado")
            bAux = (estado = "10" Or estado = "15")
            If bAux Then
                AlertControl1.Show(Me, "Denegado", "La OC se encuentra ATENDIDA.", "", My.Resources.problema)
            Else
                Dim frmConfirm As New Mensaje_Confirmacion
                frmConfirm.Titulo = "Confirmación"
                frmConfirm.Mensaje = "¿Esta seguro de Atender la OC " & BandedGridView1.GetFocusedRowCellValue("documento") & "?"
                frmConfirm.ShowDialog()

                bAux = frmConfirm.Respuesta
                If bAux Then
                    ' The comment is written into a text fragment of the form obs_atendido='…',
                    ' with each single quote doubled. The fragment is then passed as the last
                    ' argument to cambiaEstadoOC.
                    Dim comentario As String = ""
                    Dim frm As New Motivo_Referencia
                    frm.Titulo = "Comentario"
                    frm.ShowDialog()

                    bAux = (frm.Tag = "1")
                    If bAux Then
                        comentario = frm.Referencia
                        bAux = Compra_Orden_BL.cambiaEstadoOC(BandedGridView1.GetFocusedRowCellValue("idorden"), BandedGridView1.GetFocusedRowCellValue("idauditoria"), "10", "SE CAMBIO EL ESTADO A ATENDIDO", "obs_atendido='" & Replace(comentario, "'", "''") & "',")
                        If bAux Then
                            ' When flag_atiende_oc_completo is "S", the detail lines are also
                            ' attended. A failure here does not stop the request updates below.
                            If (ConfigurationManager.AppSettings("flag_atiende_oc_completo") = "S") Then
                                bAux = Compra_Orden_BL.atenderDetalleOC(BandedGridView1.GetFocusedRowCellValue("idorden"), BandedGridView1.GetFocusedRowCellValue("idauditoria"))
                                If bAux Then
                                    Console.Write("OK")
                                End If
                            End If
                            Dim dt As New DataTable
                            dt = Compra_Orden_BL.Listar_Todos_Detalles(BandedGridView1.GetFocusedRowCellValue("idorden"))
                            ' Only detail lines linked to a request (idsolicitud above zero) are
                            ' kept, in the order the table returns them.
                            Dim Results() As DataRow = dt.Select("idsolicitud>0")
                            Dim idsolicitud_concat As Integer

                            Dim row As DataRow


                            ' idsolicitud_concat starts at 0, which no kept row can match. It
                            ' remembers only the last request handled, so only consecutive repeats
                            ' are skipped. Example: ids 7, 7, 9, 7 lead to atiendeSC calls for 7,
                            ' 9 and 7.
                            For i = 0 To Results.Length - 1

                                row = Results(i)

                                If idsolicitud_concat = row("idsolicitud") Then
                                Else
                                    bAux = Compra_Solicitud_BL.atiendeSC(row("idsolicitud"), "CAMBIO AL ESTADO ATENDIDO DESDE OC")
                                    If bAux Then
                                        ' This alert is shown once for each successful atiendeSC
                                        ' call, not once for the whole loop.
                                        AlertControl1.Show(Me, "Éxito", "Las SC fueron Atendidas.", "", My.Resources.accept)
                                    End If

                                    idsolicitud_concat = row("idsolicitud")
                                End If
                            Next

                            AlertControl1.Show(Me, "Éxito", "La OC N°: " & BandedGridView1.GetFocusedRowCellValue("documento") & " fue Atendida.", "", My.Resources.accept)
                            Actualizar()
                        End If
                    End If
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns an attended or closed order to pending delivery ("31"). Each linked request then
    ''' goes back to "36". The confirmation is asked before the state is checked.
    ''' </summary>
    Private Sub btnRetornarPendienteEntrega_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRetornarPendienteEntrega.ItemClick

        Dim bAux As Boolean = seguridad()
        If bAux Then
            AlertControl1.Show(Me, "Proceso denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.problema)
        Else


            Dim bEntSol As New Compra_Solicitud_BE
            Dim frmConfirm As New Mensaje_Confirmacion
            frmConfirm.Titulo = "Recuperar O.C."
            frmConfirm.Mensaje = "¿Esta seguro de retornar al estado Pendiente de Entrega?"
            frmConfirm.ShowDialog()

            bAux = frmConfirm.Respuesta
            If bAux Then


                If BandedGridView1.GetFocusedRowCellValue("codigo_estado") = "10" Or BandedGridView1.GetFocusedRowCellValue("codigo_estado") = "15" Then

                    bAux = Compra_Orden_BL.cambiaEstadoOC(BandedGridView1.GetFocusedRowCellValue("idorden"), BandedGridView1.GetFocusedRowCellValue("idauditoria"), "31", "CAMBIO AL ESTADO PENDIENTE DE ENTREGA", "")

                    If bAux Then
                        Dim dt As New DataTable
                        dt = Compra_Orden_BL.Listar_Todos_Detalles(BandedGridView1.GetFocusedRowCellValue("idorden"))
                        Dim Results() As DataRow = dt.Select("idsolicitud>0")

                        Dim idsolicitud_concat As Integer

                        Dim row As DataRow


                        For i = 0 To Results.Length - 1

                            row = Results(i)

                            ' The same consecutive-duplicate skip as in btnAtenderOC_ItemClick
                            ' applies here. Each distinct run of one idsolicitud triggers a single
                            ' header fetch and update.
                            If idsolicitud_concat = row("idsolicitud") Then
                            Else
                                ' The request header is fetched so that its own IdAuditoria goes
                                ' with the request update, rather than the order's IdAuditoria.
                                bEntSol = Compra_Solicitud_BL.Obtener_Cabecera(row("idsolicitud"))

                                bAux = Compra_Solicitud_BL.RetornarSCATotalEnOC(row("idsolicitud"), bEntSol.IdAuditoria, "36", "CAMBIO AL ESTADO TOTAL EN OC DESDE OC")
                                If bAux Then
                                    AlertControl1.Show(Me, "Éxito", "Se actualizaron las Solicitudes.", "", My.Resources.accept)
                                End If

                                idsolicitud_concat = row("idsolicitud")
                            End If
                        Next

                        ' Shown once the order's state change has succeeded, whatever the outcome
                        ' of the request updates.
                        AlertControl1.Show(Me, "Éxito", "La OC N°: " & BandedGridView1.GetFocusedRowCellValue("documento") & " retorno a Pend. Entrega.", "", My.Resources.accept)
                        Actualizar()
                    End If

                Else
                    AlertControl1.Show(Me, "Denegado", "Solo puede retornar una OC al estado Pend. Entrega en el estado Antendido o Cerrado.", "", My.Resources.problema)
                End If

            End If
        End If

    End Sub

End Class
