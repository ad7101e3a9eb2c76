' Cancels the selected outgoing consignment record and loads the detail grids linked to it. Anular
' checks the focused row of gvConsignaciones and asks the user to confirm. It then builds a
' series-number string, calls Kardex_BL.Anula and reloads the form. A click on the main grid calls
' detalles, which clears the three detail grids, shows the progress bar item, disables the main
' grid and starts BackgroundWorker2. Its DoWork handler runs detalleInicio to fill TBDevoluciones,
' TBGuias and TBVentas or set error_detalle. Its completion handler runs detalleFin to bind those
' fields or report the error.
Partial Public Class consignaciones
    Inherits DevExpress.XtraEditors.XtraForm

    Sub Anular()
        Try
            ' The checks run in order: an idkardex above zero means a row is focused, then the
            ' received flag is tested, then the status code. A row with status "05" falls through
            ' with no message.
            If gvConsignaciones.GetFocusedRowCellValue("idkardex") > 0 Then
                If gvConsignaciones.GetFocusedRowCellValue("flag_recepcionado") <> "S" Then
                    If gvConsignaciones.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                        Dim Msg As New Mensaje_Confirmacion
                        Msg.Titulo = "Anular"
                        Msg.Mensaje = "¿Desea anular el Parte de Salida N°: " & gvConsignaciones.GetFocusedRowCellValue("documento")
                        Msg.ShowDialog()
                        ' The cancellation goes ahead only when the dialog leaves Tag as "1" and
                        ' Respuesta as True. Any other outcome returns without a message.
                        If Msg.Tag = "1" Then
                            If Msg.Respuesta = True Then
                                Dim Documento As String = gvConsignaciones.GetFocusedRowCellValue("documento")

                                Dim idKardex As Integer = gvConsignaciones.GetFocusedRowCellValue("idkardex")
                                Dim idAuditoria_Kardex As Integer = gvConsignaciones.GetFocusedRowCellValue("idauditoria")

                                Dim num_serie As Integer = gvConsignaciones.GetFocusedRowCellValue("numero_serie")
                                ' Both numbers are zero-padded and joined with a hyphen. For
                                ' example, serie 1 and documento 42 give "001-0000042". A number
                                ' longer than its pattern is kept whole.
                                Dim serie_str As String = num_serie.ToString("000")
                                Dim separador As String = "-"
                                Dim num_documento As Integer = gvConsignaciones.GetFocusedRowCellValue("numero_documento")
                                Dim numero_str As String = num_documento.ToString("0000000")
                                Dim dev_fe_serie_numero As String = serie_str & separador & numero_str

                                ' On success, Actualizar reloads the grid so the cancelled row
                                ' shows its new state. On failure, the grid is left as it was.
                                If TelviZo.BusinessLogic.Kardex_BL.Anula(idKardex, idAuditoria_Kardex, dev_fe_serie_numero, 0, 0) Then
                                    AlertControl1.Show(Me, "Anulado", "Se anulo el Parte de Salida N°: " & Documento, "ok", My.Resources.ok)

                                    Actualizar()
                                Else
                                    AlertControl1.Show(Me, "Error", "No se anulo el Parte de Salida N°: " & Documento, "error", My.Resources.problema)
                                End If
                            End If
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "Un Parte de Salida Recepcionado no se puede Anular", "error", My.Resources.problema)
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            ' The exception text goes into the alert's fourth argument, not the message body.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Auditoria()
        If gvConsignaciones.GetFocusedRowCellValue("idkardex") > 0 Then
            Dim frm As New Ver_Auditoria
            frm.Id_Registro = gvConsignaciones.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
            ' The grid is reloaded after the audit dialog closes, whatever the user did in it.
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub gcConsignaciones_Click(sender As Object, e As EventArgs) Handles gcConsignaciones.Click
        detalles()
    End Sub

    Sub detalles()

        ' A click while a load is running is ignored, because RunWorkerAsync throws on a worker
        ' that is already busy.
        If BackgroundWorker2.IsBusy Then

        Else
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            gcDevoluciones.DataSource = Nothing
            gvDevoluciones.RefreshData()
            gcGuias.DataSource = Nothing
            gvGuias.RefreshData()
            gcVentas.DataSource = Nothing
            bgVentas.RefreshData()
            ' The main grid stays disabled so the focused row cannot change while detalleInicio
            ' reads it. detalleFin enables it again.
            gcConsignaciones.Enabled = False
            BackgroundWorker2.RunWorkerAsync()
        End If

    End Sub

    Sub detalleInicio()
        Try
            ' CInt forces the concatenated idkardex to a number before it goes into the filter
            ' text.
            Dim where As String = "a.idkardex in (select distinct idkardex_referencia from DETALLE_KARDEX_MOVIMIENTO where idkardex = " & CInt(gvConsignaciones.GetFocusedRowCellValue("idkardex")) & ")"
            TBDevoluciones = TelviZo.BusinessLogic.Kardex_BL.Listar_Todos_Cabecera(busAlmacen.EditValue, Nothing, Nothing, where)

            where = "a.idkardex in (select distinct idguia from detalle_kardex where idkardex=" & CInt(gvConsignaciones.GetFocusedRowCellValue("idkardex")) & ")"
            TBGuias = TelviZo.BusinessLogic.Kardex_BL.Listar_Todos_Cabecera(busAlmacen.EditValue, Nothing, Nothing, where)

            where = "a.idtransaccion in (select distinct idtransaccion_referencia from DETALLE_KARDEX_MOVIMIENTO where idkardex=" & CInt(gvConsignaciones.GetFocusedRowCellValue("idkardex")) & ")"
            TBVentas = TelviZo.BusinessLogic.Documento_Transaccion_BL.Listar_Todos_Cabecera(New Date, New Date, where)
        Catch ex As Exception
            ' Only the message is kept. Tables already loaded before the failure stay in their
            ' fields but are not bound.
            error_detalle = ex.Message
        End Try
    End Sub

    Sub detalleFin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        gcConsignaciones.Enabled = True
        ' A non-empty error_detalle marks a failed load. It is cleared here so the next load
        ' starts clean. The stored message is not shown to the user.
        If error_detalle <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", "", My.Resources.problema)
            error_detalle = ""
        Else
            gcDevoluciones.DataSource = TBDevoluciones
            gvDevoluciones.BestFitColumns()
            gcGuias.DataSource = TBGuias
            gvGuias.BestFitColumns()
            gcVentas.DataSource = TBVentas
            bgVentas.BestFitColumns()
        End If
    End Sub

    ''' <summary>
    ''' This runs on a worker thread, so it only fills fields and does not touch the detail grids.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        detalleInicio()
    End Sub

    ''' <summary>
    ''' The completion event is raised on the thread that started the worker, so detalleFin can bind
    ''' the grids directly.
    ''' </summary>
    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        detalleFin()
    End Sub
End Class
