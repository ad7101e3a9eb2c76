Imports DevExpress.XtraGrid.Views.Base
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' Handlers of this screen's editors and grids, as its twin FacturarPedidos has them.
Partial Public Class GeneraDocMasivos

    ''' <summary>The quantity to serve plus what was served or returned may not exceed the order line.</summary>
    Private Sub gvDetalle_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvDetalle.CellValueChanged
        Dim pedida As Decimal = Val(gvDetalle.GetFocusedRowCellValue("atender_ahora").ToString)
        Dim atendida As Decimal = Val(gvDetalle.GetFocusedRowCellValue("cantidad_atendida").ToString)
        Dim devuelta As Decimal = Val(gvDetalle.GetFocusedRowCellValue("atendido_almacen").ToString)
        Dim cantidad As Decimal = Val(gvDetalle.GetFocusedRowCellValue("cantidad").ToString)
        If cantidad < pedida + atendida + devuelta Then
            gvDetalle.SetFocusedValue(0)
            AlertControl1.Show(Me, "Denegado", "No puedo ingresar una cantidad mayor al Pedido.", "", My.Resources.problema)
        End If
        actualizaLabels()
    End Sub

    ''' <summary>True when an order's lines are shown; otherwise the user is told to choose one.</summary>
    Private Function PedidoElegido() As Boolean
        If TBDet.Rows.Count > 0 AndAlso TBDet.Columns.Contains("atender_ahora") Then Return True
        AlertControl1.Show(Me, "Denegado", "Primero elija un Pedido.", "", My.Resources.problema)
        Return False
    End Function

    Private Sub cboEmpresas_EditValueChanged(sender As Object, e As EventArgs) Handles cboEmpresas.EditValueChanged
        If Not IsDBNull(cboEmpresas.GetColumnValue("flag_agente_percepcion")) Then
            flag_agente_percepcion = (cboEmpresas.GetColumnValue("flag_agente_percepcion") = "S")
            Percepciones()
        End If
        Serie()
        If Val(busAlmacen.EditValue) > 0 Then SerieGuias()
    End Sub

    ''' <summary>Dispatch series belong to the branches of the chosen warehouse.</summary>
    Private Sub busAlmacen_EditValueChanged(sender As Object, e As EventArgs) Handles busAlmacen.EditValueChanged
        If init AndAlso Val(busAlmacen.EditValue) > 0 Then SerieGuias()
    End Sub

    Private Sub cboSeriesAlmacen_EditValueChanged(sender As Object, e As EventArgs) Handles cboSeriesAlmacen.EditValueChanged
        If init Then buscaCorrelativo()
    End Sub

    Private Sub rgDocumentoAlmacen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgDocumentoAlmacen.SelectedIndexChanged
        documentoAlmacen()
    End Sub

    Private Sub busCliente_Actualizado1(ByVal Valor As String) Handles busCliente.Actualizado
        If Val(busCliente.Codigo) > 0 Then
            BECanalCliente = Persona_BL.traerCanalCliente(CInt(busCliente.Codigo))
            If Not IsNothing(TBPercepciones) AndAlso TBPercepciones.Rows.Count > 0 Then
                txtPorcPercepcion.EditValue = TBPercepciones.Rows(0).Item("porc_percepcion_normal")
                base_percepcion = CDec(TBPercepciones.Rows(0).Item("base_percepcion"))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads a sheet of product code (column A) and quantity (column B) and sets the quantity to serve on
    ''' the matching lines of the loaded order; codes that are not products or not in the order are reported.
    ''' </summary>
    Private Sub btnImportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        If Not PedidoElegido() Then Exit Sub
        Dim f As New DetalleProductosImportar
        f.Entity = "Detalle Productos"
        f.ShowDialog()
        If f.Tag <> "1" OrElse f.Tabla Is Nothing Then Exit Sub
        Dim faltan As New List(Of String)
        For Each r As DataRow In f.Tabla.Rows
            Dim codigo As String = Trim(r(0).ToString)
            If codigo = "" Then Continue For
            BEProducto = Producto_BL.ObtenerLight(codigo)
            Dim filas As DataRow() = TBDet.Select("codigo_producto='" & codigo.Replace("'", "''") & "'")
            If BEProducto Is Nothing OrElse String.IsNullOrEmpty(BEProducto.Codigo_Producto) OrElse filas.Length = 0 Then
                faltan.Add(codigo)
                Continue For
            End If
            Dim cantidad As Decimal = If(f.Tabla.Columns.Count > 1, CDec(Val(r(1).ToString)), CDec(filas(0)("cantidad")))
            filas(0)("atender_ahora") = Math.Min(cantidad, CDec(filas(0)("cantidad")))
        Next
        TBDet.AcceptChanges()
        gvDetalle.RefreshData()
        actualizaLabels()
        If faltan.Count > 0 Then
            AlertControl1.Show(Me, "Advertencia", "No estan en el Pedido: " & String.Join(", ", faltan), "", My.Resources.warning)
        End If
    End Sub

End Class
