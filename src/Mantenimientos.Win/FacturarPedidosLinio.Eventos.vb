' Handler of this screen's "Nuevo" button, as its twin FacturarPedidos has it: bills the focused order.
Partial Public Class FacturarPedidosLinio

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        ' Moving focus and committing the row pushes an edit still open in the detail grid into TBDet.
        deFechaInicio.Focus()
        gvDetalle.UpdateCurrentRow()
        deFechaInicio.Focus()

        If Util.confirmacion("Pregunta", "¿Esta seguro de Generar los documentos?") Then
            ProgressPanel.Visible = True
            Grabar_Venta()
            ProgressPanel.Visible = False
        End If
    End Sub

End Class
