' Runs the reject, annul, line-cancel and price-history actions of the request reception screen,
' and loads a request's lines when a header grid is clicked. The pending tab (XtraTabPage1) works
' with gvCabecera, gvDetalle and TB_Pendiente, and the other tab with the views ending in H.
' Rejecting acts on every ticked pending row. Annulling and line cancelling act on the focused row
' and then reload the grid. A Mensaje_Confirmacion dialog closing with Tag "1" is what lets an
' action go ahead.
Imports TelviZo.BusinessLogic
' The reject button of this screen: the ticked pending requests go back as rejected.
Partial Public Class SolicitudesRecepcion

    Public Sub rechazar()
        ' On any other tab the button does nothing and shows no message.
        If Not XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then Exit Sub
        ' True is joined into the text as "True", so the filter becomes ok='True' and picks up
        ' only the ticked rows.
        Dim filas() As DataRow = TB_Pendiente.Select("ok='" & True & "'")
        If filas.Length = 0 Then
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            Exit Sub
        End If
        Dim m As New Mensaje_Confirmacion
        m.Titulo = "Rechazar la Solicitud"
        m.Mensaje = "¿Desea Rechazar las Solicitudes marcadas?"
        m.ShowDialog()
        If m.Tag <> "1" Then Exit Sub
        Try
            For Each fila As DataRow In filas
                ' Each request is rejected in its own call. An exception stops the loop, so
                ' earlier rows stay rejected and later ones are not sent. A False result shows no
                ' alert for that row.
                If Compra_Solicitud_BL.desaprobarSC(CInt(fila("idsolicitud")), CInt(fila("idauditoria")), "RECHAZADO EN RECEPCION") Then
                    AlertControl1.Show(Me, "Rechazado", "Se rechazo la SC : " & fila("documento"), "", My.Resources.accept)
                End If
            Next
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
        ' Runs after a failure too, so the grid shows what was actually rejected.
        Actualizar()
    End Sub

    ' The request's lines show under the header grid that was clicked.
    Private Sub gcCabecera_Click(sender As Object, e As EventArgs) Handles gcCabecera.Click
        ' Val turns an empty value into 0 before the lines are requested. Only this tab keeps the
        ' result in TBDetalle.
        TBDetalle = Compra_Solicitud_BL.Listar_Todos_Detalles(CInt(Val(CStr(gvCabecera.GetFocusedRowCellValue("idsolicitud")))))
        gcDetalle.DataSource = TBDetalle
    End Sub

    Private Sub gcCabeceraH_Click(sender As Object, e As EventArgs) Handles gcCabeceraH.Click
        gcDetalleH.DataSource = Compra_Solicitud_BL.Listar_Todos_Detalles(CInt(Val(CStr(gvCabeceraH.GetFocusedRowCellValue("idsolicitud")))))
    End Sub

    ' The tick of a pending request goes to its row at once.
    Private Sub gvCabecera_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvCabecera.CellValueChanging
        ' Writing the value at once lets the Select in rechazar see the tick without the cell
        ' losing focus first.
        If e.Column.FieldName = "ok" Then gvCabecera.SetRowCellValue(e.RowHandle, e.Column, e.Value)
    End Sub

    ' Anular offers what it annuls, as its two items say: the whole request (Solicitud) or the focused line (Item).
    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Dim menu As New DevExpress.XtraBars.PopupMenu(BarManager1)
        menu.ItemLinks.Add(btnSolicitud)
        menu.ItemLinks.Add(btnCancelaItem)
        menu.ShowPopup(Control.MousePosition)
    End Sub

    Private Sub btnSolicitud_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSolicitud.ItemClick
        ' Annulling a whole request works on either tab, using that tab's header view.
        Dim vista = If(XtraTabControl1.SelectedTabPage Is XtraTabPage1, gvCabecera, gvCabeceraH)
        If Not vista.GetFocusedRowCellValue("idsolicitud") > 0 Then
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            Exit Sub
        End If
        Dim m As New Mensaje_Confirmacion
        m.Titulo = "Anular"
        m.Mensaje = "¿Desea anular la Solicitud : " & vista.GetFocusedRowCellValue("documento")
        m.ShowDialog()
        ' Unlike rejecting, annulling also needs Respuesta to be true.
        If m.Tag <> "1" OrElse Not m.Respuesta Then Exit Sub
        Try
            If Compra_Solicitud_BL.Anula(vista.GetFocusedRowCellValue("idsolicitud"), vista.GetFocusedRowCellValue("idauditoria")) Then
                AlertControl1.Show(Me, "Anulado", "Se anulo la Solicitud : " & vista.GetFocusedRowCellValue("documento"), "ok", My.Resources.ok)
                ' The grid reloads only when Anula returns True. A False result shows nothing.
                Actualizar()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ' The focused line of the pending request is closed (liquidated) without reaching an order.
    Private Sub btnCancelaItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancelaItem.ItemClick
        ' Always reads the pending detail view, whichever tab is showing.
        If CStr(gvDetalle.GetFocusedRowCellValue("codigo_producto")) = "" Then
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun item", "error", My.Resources.problema)
            Exit Sub
        End If
        Try
            If Compra_Solicitud_BL.liquidarItem(gvDetalle.GetFocusedRowCellValue("idsolicitud"), gvDetalle.GetFocusedRowCellValue("codigo_producto"), "CANCELADO EN RECEPCION") Then
                AlertControl1.Show(Me, "Item", "Se cancelo el item : " & gvDetalle.GetFocusedRowCellValue("codigo_producto"), "ok", My.Resources.ok)
                ' Re-running the header click reloads the focused request's lines, so the
                ' cancelled line's new state is shown.
                gcCabecera_Click(gcCabecera, EventArgs.Empty)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnHistorial_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHistorial.ItemClick
        ' The price history follows the active tab's detail view.
        Dim vista = If(XtraTabControl1.SelectedTabPage Is XtraTabPage1, gvDetalle, gvDetalleH)
        If CStr(vista.GetFocusedRowCellValue("codigo_producto")) = "" Then
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun item", "error", My.Resources.problema)
            Exit Sub
        End If
        Dim f As New HistorialPrecios
        f.Codigo_producto = vista.GetFocusedRowCellValue("codigo_producto")
        ' The history always starts on 1 January of the current year. Opened in June, for example,
        ' it covers January through June.
        f.Fecha_inicio = New Date(Now.Year, 1, 1)
        f.MdiParent = Me.MdiParent
        f.Show()
    End Sub

End Class
