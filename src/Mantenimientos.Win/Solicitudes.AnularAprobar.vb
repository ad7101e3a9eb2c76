' Handles toolbar actions on the purchase request (SC) focused in BandedGridView1: annul it, view
' its audit trail, send it for approval with an email notice, recover it to state "03", mark it
' attended, and show its detail lines. Every action reads cell values of the focused row and
' refuses to act unless idsolicitud is above zero. Most then check state codes and flags, ask for
' confirmation in a modal dialog, call a Compra_Solicitud_BL method, report the outcome through
' AlertControl1 and call Actualizar after a successful change. Settings such as usuario_id and
' flag_verdetalleSC come from AppSettings.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Configuration
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraReports.UI
Partial Public Class Solicitudes
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Refuses state "05" and states 25, 06, 35, 36, 37 and 38; any other code, for example "03",
    ''' falls to Case Else and asks for confirmation before annulling.
    ''' </summary>
    Public Sub Anular()
        Try
            ' With no focused row the cell value is Nothing, which compares as zero under late
            ' binding, so control goes to the Else branch that reports no selection.
            If BandedGridView1.GetFocusedRowCellValue("idsolicitud") > 0 Then
                Select Case BandedGridView1.GetFocusedRowCellValue("codigo_estado")
                    Case "05"
                        AlertControl1.Show(Me, "Denegado", "El documento esta Anulado.", "", My.Resources.problema)
                    Case "25"
                        AlertControl1.Show(Me, "Denegado", "No puedo anular una SC en el estado " & BandedGridView1.GetFocusedRowCellValue("estado") & ".", "", My.Resources.problema)
                    Case "06"
                        AlertControl1.Show(Me, "Denegado", "No puedo anular una SC en el estado " & BandedGridView1.GetFocusedRowCellValue("estado") & ".", "", My.Resources.problema)
                    Case "35"
                        AlertControl1.Show(Me, "Denegado", "No puedo anular una SC en el estado " & BandedGridView1.GetFocusedRowCellValue("estado") & ".", "", My.Resources.problema)
                    Case "36"
                        AlertControl1.Show(Me, "Denegado", "No puedo anular una SC en el estado " & BandedGridView1.GetFocusedRowCellValue("estado") & ".", "", My.Resources.problema)
                    Case "37"
                        AlertControl1.Show(Me, "Denegado", "No puedo anular una SC en el estado " & BandedGridView1.GetFocusedRowCellValue("estado") & ".", "", My.Resources.problema)
                    Case "38"
                        AlertControl1.Show(Me, "Denegado", "No puedo anular una SC en el estado " & BandedGridView1.GetFocusedRowCellValue("estado") & ".", "", My.Resources.problema)
                    Case Else
                        Dim msgbox As New Mensaje_Confirmacion
                        msgbox.Titulo = "Anular"
                        msgbox.Mensaje = "¿Desea anular Solicitud N°: " & BandedGridView1.GetFocusedRowCellValue("documento")
                        msgbox.ShowDialog()
                        ' Both the dialog's Tag and its Respuesta must hold, so closing the dialog
                        ' any other way annuls nothing.
                        If msgbox.Tag = "1" Then
                            If msgbox.Respuesta Then
                                ' The alert shows the numero_solicitud column, while the
                                ' confirmation text used the documento column.
                                Dim numero As String = BandedGridView1.GetFocusedRowCellValue("numero_solicitud")
                                ' Anula receives the request id and its audit id, and its Boolean
                                ' result picks the success or error alert; Actualizar runs only on
                                ' success.
                                If TelviZo.BusinessLogic.Compra_Solicitud_BL.Anula(BandedGridView1.GetFocusedRowCellValue("idsolicitud"), BandedGridView1.GetFocusedRowCellValue("idauditoria")) Then
                                    AlertControl1.Show(Me, "Anulado", "Se anulo la Solicitud N°: " & numero, "ok", My.Resources.ok)

                                    Actualizar()
                                Else
                                    AlertControl1.Show(Me, "Error", "No se anulo la Solicitud N°: " & numero, "error", My.Resources.problema)
                                End If
                            End If
                        End If

                End Select


            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            ' Any exception, including one from Anula, ends here; its message goes in the alert's
            ' third text argument after a generic support message.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the audit viewer for the row's idauditoria and calls Actualizar once the dialog
    ''' closes, whatever was done in it.
    ''' </summary>
    Public Sub Auditoria()
        If BandedGridView1.GetFocusedRowCellValue("idsolicitud") > 0 Then
            Dim x As New Ver_Auditoria
            x.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idauditoria")
            x.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    ''' <summary>
    ''' Checks run in this order: a row is selected, it is not annulled ("05"), and flag_aprobado is
    ''' not "S". Only then is the approver picked.
    ''' </summary>
    Public Sub Aprobar()
        If BandedGridView1.GetFocusedRowCellValue("idsolicitud") > 0 Then
            If BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                If (BandedGridView1.GetFocusedRowCellValue("flag_aprobado") <> "S") Then
                    Dim envio As New EnvioAprobacion
                    envio.Solicitud = True
                    envio.ShowDialog()
                    ' A Tag of 1 means an approver was chosen; envioAprobacion records it by
                    ' codigo_usuario before the email is built.
                    If envio.Tag = 1 Then
                        Dim numero As String = BandedGridView1.GetFocusedRowCellValue("documento")
                        TelviZo.BusinessLogic.Compra_Solicitud_BL.envioAprobacion(BandedGridView1.GetFocusedRowCellValue("idsolicitud"), envio.codigo_usuario)

                        AlertControl1.Show(Me, "Exito", "Se envió el documento : " & numero & " para su aprobación", "", My.Resources.accept)


                        Dim Mensaje1, body, importe, Correo As String

                        Dim cabecera As New TelviZo.BusinessEntities.Compra_Solicitud_BE
                        Dim moneda As New TelviZo.BusinessEntities.Moneda_BE
                        Dim monedaBL As New TelviZo.BusinessLogic.Moneda_BL

                        ' The header is read again from the business layer to get the currency
                        ' code and the observation text.
                        cabecera = TelviZo.BusinessLogic.Compra_Solicitud_BL.Obtener_Cabecera(BandedGridView1.GetFocusedRowCellValue("idsolicitud"))
                        moneda = monedaBL.traerMonedaPorID(cabecera.Codigo_moneda)
                        ' Currency code "01" takes importe_soles and any other code takes
                        ' importe_dolares, formatted to two decimals after the abbreviation; for
                        ' example, abbreviation "USD" and an amount of 99 give "USD 99.00".
                        importe = moneda.Abreviado & " " & Format(IIf(cabecera.Codigo_moneda = "01", BandedGridView1.GetFocusedRowCellValue("importe_soles"), BandedGridView1.GetFocusedRowCellValue("importe_dolares")), "0.00")
                        ' The subject looks like "SC <documento> <titulo_uso> | Por Aprobar".
                        Mensaje1 = "SC " & "" & numero & " " & BandedGridView1.GetFocusedRowCellValue("titulo_uso") & " | Por Aprobar"
                        ' The body is HTML, which is why line breaks are written as <br>.
                        body = "Usted tiene una nueva SOLICITUD por aprobar en la bandeja de su sistema de compras <br><br><br>Empresa: " & ConfigurationManager.AppSettings("cabecera_reporte_empresa") & "<br>Título: " & BandedGridView1.GetFocusedRowCellValue("titulo_uso") & " <br>Observación: " & cabecera.Observacion & "<br>Importe: " & importe & "<br><br><br><br>Torberio: Sistema de Compras"
                        ' The recipient is read from the first row of the dialog's user table, and
                        ' a DBNull email becomes an empty string.
                        Correo = IIf(IsDBNull(envio.cboUsuarios.Tabla.Rows(0)("email")), "", envio.cboUsuarios.Tabla.Rows(0)("email"))

                        TelviZo.BusinessLogic.Varios_BL.envioEmail("", Correo, Mensaje1, body, "N", "", ConfigurationManager.AppSettings("idgestor"))

                        Actualizar()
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
    End Sub
    ''' <summary>
    ''' seguridad returns True when the current user may not act, so the handler stops unless the
    ''' user is the creator or the "Q" user.
    ''' </summary>
    Private Sub btnRecuperarSC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecuperarSC.ItemClick
        If seguridad() Then
            AlertControl1.Show(Me, "Denegado", "Opción permitida solo para el usuario creador.", "", My.Resources.problema)
            Exit Sub
        End If
        ' Recovery is blocked for states 03, 35, 36, 37 and 38, and sets the state to "03".
        recuperar("03,35,36,37,38", "03")
    End Sub
    ''' <summary>
    ''' estados_negados is a comma-separated list of codes. If codigo_estado equals any entry, for
    ''' example "36" in "03,35,36,37,38", the method stops; "25" passes. An empty list skips this
    ''' check.
    ''' </summary>
    Public Sub recuperar(ByVal estados_negados As String, ByVal nuevo_estado As String)
        Try
            If BandedGridView1.GetFocusedRowCellValue("idsolicitud") > 0 Then
                If estados_negados <> "" Then
                    Dim estados() As String = estados_negados.Split(",")
                    For Each i As String In estados
                        If i = BandedGridView1.GetFocusedRowCellValue("codigo_estado") Then
                            Me.AlertControl1.Show(Me, "Proceso denegado", "No puede recuperar las SC por que esta como " & BandedGridView1.GetFocusedRowCellValue("estado"), "", My.Resources.problema)
                            Exit Sub

                        End If
                    Next
                End If

                Dim msgbox As New Mensaje_Confirmacion
                msgbox.Titulo = "Recuperar SC "
                msgbox.Mensaje = "¿Desea Recuper la Solicitud N°: " & BandedGridView1.GetFocusedRowCellValue("documento")
                msgbox.ShowDialog()
                If msgbox.Tag = "1" Then
                    If msgbox.Respuesta Then
                        Dim numero As String = BandedGridView1.GetFocusedRowCellValue("documento")
                        ' Along with the new state, cambiaEstadoSC gets an audit text, a clause
                        ' that resets the rejected, approved and received flags, and a statement
                        ' that sets every detail line of the request to '03', whatever
                        ' nuevo_estado is.
                        If TelviZo.BusinessLogic.Compra_Solicitud_BL.cambiaEstadoSC(BandedGridView1.GetFocusedRowCellValue("idsolicitud"), BandedGridView1.GetFocusedRowCellValue("idauditoria"), nuevo_estado, "CAMBIO AL ESTADO GENERADO ", "flag_rechazado='N',flag_aprobado='N',flag_recepcionado='N'", "update compras_solicitud_detalle set codigo_estado='03' where idsolicitud='" & CInt(BandedGridView1.GetFocusedRowCellValue("idsolicitud")) & "' ") Then
                            AlertControl1.Show(Me, "Éxito", "Se recupero la Solicitud N°: " & numero, "", My.Resources.ok)
                            Actualizar()
                        Else
                            AlertControl1.Show(Me, "Denegado", "No se recupero la Solicitud N°: " & numero, "", My.Resources.problema)
                        End If
                    End If
                End If


            Else
                Me.AlertControl1.Show(Me, "Proceso denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
            End If
        Catch ex As Exception
            ' Any exception, including one from the business layer, is shown with its message
            ' rather than propagated.
            AlertControl1.Show(Me, "Proceso denegado", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub
    ''' <summary>
    ''' Returns False (allowed) when the configured usuario_id is "Q" or equals the row's idusuario
    ''' (DBNull read as empty), and True (denied) otherwise.
    ''' </summary>
    Public Function seguridad() As Boolean
        seguridad = True
        If ConfigurationManager.AppSettings("usuario_id") = "Q" Then

            seguridad = False
            Exit Function
        End If

        Dim usuario_creador As String = IIf(IsDBNull(BandedGridView1.GetFocusedRowCellValue("idusuario")), "", BandedGridView1.GetFocusedRowCellValue("idusuario"))
        If usuario_creador = ConfigurationManager.AppSettings("usuario_id") Then
            seguridad = False
            Exit Function
        End If

    End Function
    ''' <summary>
    ''' Requires a selected row that is not annulled ("05"), is approved (flag_aprobado "S") and is
    ''' not already in state "38". Each failed check has its own alert.
    ''' </summary>
    Private Sub btnAtenderSC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAtenderSC.ItemClick

        If BandedGridView1.GetFocusedRowCellValue("idsolicitud") > 0 Then
            If BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                If BandedGridView1.GetFocusedRowCellValue("flag_aprobado") = "S" Then
                    If BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "38" Then
                        Dim msgbox As New Mensaje_Confirmacion
                        msgbox.Titulo = "Atender SC"
                        msgbox.Mensaje = "¿Esta seguro de Atender la SC Nro " & BandedGridView1.GetFocusedRowCellValue("documento") & "?"
                        msgbox.ShowDialog()
                        ' Only Respuesta is checked here, not the dialog Tag as in Anular; when
                        ' atiendeSC returns False, no alert is shown.
                        If msgbox.Respuesta Then
                            If TelviZo.BusinessLogic.Compra_Solicitud_BL.atiendeSC(BandedGridView1.GetFocusedRowCellValue("idsolicitud"), "CAMBIO AL ESTADO TOTAL ATENDIDO") Then
                                AlertControl1.Show(Me, "Éxito", "La SC Nro " & BandedGridView1.GetFocusedRowCellValue("documento") & " fue Atendida.", "", My.Resources.accept)
                                Actualizar()
                            End If
                        End If
                    Else
                        AlertControl1.Show(Me, "Éxito", "La SC ya fue Atendida.", "", My.Resources.accept)
                    End If
                Else
                    AlertControl1.Show(Me, "Proceso denegado", "La SC aun no a sido aprobada.", "", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Proceso denegado", "No puede antender una SC en el estado Anulado", "", My.Resources.problema)
            End If
        Else
            AlertControl1.Show(Me, "Proceso denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
        End If
    End Sub
    ''' <summary>
    ''' Any click on GridControl2 reloads the details for whichever row is focused at that moment.
    ''' </summary>
    Private Sub GridControl2_Click(sender As Object, e As EventArgs) Handles GridControl2.Click
        verdetalle()
    End Sub
    Public Sub verdetalle()
        Try
            ' Details load only when flag_verdetalleSC is "S"; otherwise gcDetalle keeps whatever
            ' it showed before.
            If ConfigurationManager.AppSettings("flag_verdetalleSC") = "S" Then
                Dim tabla As DataTable

                tabla = TelviZo.BusinessLogic.Compra_Solicitud_BL.Listar_Todos_Detalles(BandedGridView1.GetFocusedRowCellValue("idsolicitud"))


                gcDetalle.DataSource = tabla

                ' Column widths are refitted after each reload because each request's details can
                ' differ in content.
                gvDetalle.BestFitColumns()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

End Class
