' The bar and buttons of the Ecuador sale, joined to the methods the class holds: [F1] adds a line and [F2] edits the
' focused one in the line dialog (No_Registrado), [F3] takes the focused line out, Grabar Venta saves.
Imports TelviZo.BusinessLogic
Partial Public Class Tran_Documento_Venta_Ecuador_Edit

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        No_Registrado(False)
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        If GridView2.GetFocusedRowCellValue("secuencia") > 0 Then No_Registrado(True)
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        For Each fila As DataRow In TB.Select("secuencia='" & GridView2.GetFocusedRowCellValue("secuencia") & "'")
            TB.Rows.Remove(fila)
        Next
        TB.AcceptChanges()
        Actualizar_Labels()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    Private Sub btnVerAsiento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerAsiento.ItemClick
        Ver_Asiento()
    End Sub

    Private Sub btnCliente_Click(sender As Object, e As EventArgs) Handles btnCliente.Click
        Cliente()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Close()
    End Sub

    ' The channels (SRI authorisations) of the chosen document, as an existing sale loads them; the chosen one gives the
    ' establishment, emission point, branch and cost centre.
    Private Sub busDocumento_Actualizado(Valor As String) Handles busDocumento.Actualizado
        TB_Referencia = SRI_Autorizacion_BL.Lista_CB(busDocumento.Codigo)
        cbReferencia.Properties.DataSource = TB_Referencia
    End Sub

    Private Sub cbReferencia_EditValueChanged(sender As Object, e As EventArgs) Handles cbReferencia.EditValueChanged
        If _Id_Registro <> 0 OrElse TB_Referencia Is Nothing Then Exit Sub
        For Each fila As DataRow In TB_Referencia.Select("autorizacion='" & cbReferencia.EditValue & "'")
            txtEstablecimiento.EditValue = fila("establecimiento")
            txtPuntoEmision.EditValue = fila("punto_emision")
            centro_costo = fila("centro_costo")
            idSucursal = fila("idsucursal")
        Next
    End Sub

End Class
