' Sets up an inventory movement edit form for the current system credential, fills in the exchange
' rate, and loads the pending lines of a requirement into the grid's table TB. personaliza shows
' or hides grid columns and edit controls per credential, and for one credential adds four columns
' to TB. Cargar_Requerimiento reads the requirement header and details. For each line not yet
' fully served, it appends a row to TB with a quantity capped by the warehouse stock. Load errors
' are caught and shown through AlertControl1 instead of being raised.
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic

Imports Utilitarios
Partial Public Class ParteEditMovInternos_BK
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub personaliza()
        Dim dc As DataColumn
        ' Each credential gets its own layout, and any credential not listed changes nothing.
        Select Case CredencialSistema
            Case eCredencial.TalveTroTH
                btnAgregarVarios.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                ColCantidad.Visible = False

                ColCajas.Visible = True
                ColBotellas.Visible = True
                colCodigoCompra.Visible = False
                colCodigoBotella.Visible = True
                colCodigoCaja.Visible = True
                colStock.Visible = False
                colObservaciones.Visible = False

                ' DataTable.Columns.Add throws on a duplicate column name, so this branch can run
                ' only once for a given TB. AcceptChanges commits any pending row edits in TB
                ' after each added column.
                dc = New DataColumn
                dc.DataType = Type.GetType("System.Int32")
                dc.ColumnName = "cajas"
                TB.Columns.Add(dc)
                TB.AcceptChanges()

                dc = New DataColumn
                dc.DataType = Type.GetType("System.Int32")
                dc.ColumnName = "botellas"
                TB.Columns.Add(dc)
                TB.AcceptChanges()

                dc = New DataColumn
                dc.DataType = Type.GetType("System.String")
                dc.ColumnName = "codigo_botella"
                TB.Columns.Add(dc)
                TB.AcceptChanges()

                dc = New DataColumn
                dc.DataType = Type.GetType("System.String")
                dc.ColumnName = "codigo_caja"
                TB.Columns.Add(dc)
                TB.AcceptChanges()


                ' The box and bottle stock columns appear only for document code "005" when
                ' IdRegistro is 0.
                If (Codigo_Documento = "005" And IdRegistro = 0) Then
                    colStockCajas.Visible = True
                    colStoclBotellas.Visible = True
                End If

            Case eCredencial.WellaNex, eCredencial.TalveTro, eCredencial.TaltaRiaTH, eCredencial.TaltaRia
                GridView1.FormatConditions(0).Appearance.BackColor = Color.LightYellow
                colPrecioPublico.Visible = True
                colCodigoCompra.Visible = False
                cbMoneda.EditValue = "02"
            Case eCredencial.Quanoria
                cbAlmacen.EditValue = 1
            Case eCredencial.RenreNia
                txtNumero_documento.Enabled = True
                colCodigoBarras.Caption = "Código Alterno"
                colCodigoBarras.Visible = True
                deFechaEmision.Enabled = True
            Case eCredencial.AltaTro
                deFechaEmision.Enabled = False
            Case eCredencial.RestauranteDraleNor
                colTotalDolares.Visible = False
                colTotalSoles.Visible = False

                colPU.Visible = False
            Case eCredencial.WWW_GARMETEC_COM
                colSecuencia.Visible = True
                colSecuencia.VisibleIndex = 0
                colCodigoBarras.Visible = True
                colCodigoBarras.VisibleIndex = 100
            Case Else

        End Select

        ' This runs after the Select, so it shows colTotalSoles even for credentials that hid it
        ' above.
        If requiere_costo_kardex Then
            colTotalSoles.Visible = True
        End If

    End Sub
    Public Sub tipoCambio()
        ' Takes the sale rate for currency "02" at the current time. If that rate is 0, it uses
        ' the commercial rate from Obtener for the same currency and time.
        txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
        If (txtTipoCambio.EditValue = 0) Then
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener("02", Now).Tipo_Cambio_Comercial
        End If
    End Sub
    Public Sub Cargar_Orden_Compra()
        Try


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Cargar_Requerimiento()
        Try
            BE_Req = Requerimiento_Kardex_BL.Obtener_Cabecera(_IdRequerimiento)


            ' For example, series 1 and number 123 give "REQ 001-0000123", which is also reused in
            ' the observation text.
            Me.Documento_Referencia = "REQ " & BE_Req.Numero_Serie.ToString("000") & "-" & BE_Req.Numero_Documento.ToString("0000000")
            IdAuditoria_Requerimiento = BE_Req.IdAuditoria
            cbAlmacen.EditValue = BE_Req.IdAlmacen
            txtObs.EditValue = "GENERAR PARTE DE SALIDA DEL REQUERIMIENTO N° " & Me.Documento_Referencia

            TB_Req = Requerimiento_Kardex_BL.Listar_Todos_Detalles(_IdRequerimiento)
            Dim dr As DataRow
            Dim drmov As DataRow
            For Each dr In TB_Req.Rows
                ' Only detail lines whose served quantity differs from the requested one are
                ' copied. Fully served lines are skipped.
                If (dr("cantidad") <> dr("cantidad_atendida")) Then
                    drmov = TB.NewRow
                    drmov("codigo_producto") = dr("codigo_producto")
                    drmov("producto") = dr("producto")
                    drmov("codigo_unimed") = dr("codigo_unimed")

                    drmov("stock_fecha") = Almancen_Saldo_BL.Obtener_Stock_Fecha(dr("codigo_producto"), BE_Req.IdAlmacen)
                    ' The quantity is the pending amount, capped by the stock on hand and zero
                    ' when that stock is zero or negative. For example, requested 10 with 4 served
                    ' leaves 6 pending: stock 5 gives 5, stock 8 gives 6, and stock -2 gives 0.
                    ' IIf evaluates every argument before choosing one.
                    drmov("cantidad") = IIf(drmov("stock_fecha") <= 0, 0, _
                                                IIf((dr("cantidad") - dr("cantidad_atendida")) > drmov("stock_fecha"), drmov("stock_fecha"), _
                                                (dr("cantidad") - dr("cantidad_atendida"))))
                    drmov("cantidad_oc") = 0.0
                    drmov("cantidad_atendida_orden_compra") = 0.0
                    ' Both requirement fields keep the full pending amount, not the stock-capped
                    ' quantity set above.
                    drmov("cantidad_req") = (dr("cantidad") - dr("cantidad_atendida"))
                    drmov("cantidad_atendida_requerimiento") = (dr("cantidad") - dr("cantidad_atendida"))

                    drmov("precio_unitario") = 0.0
                    drmov("costo_movimiento") = 0.0
                    drmov("idorden") = 0
                    drmov("idrequerimiento") = Me._IdRequerimiento
                    drmov("partida") = dr("partida")

                    drmov("codigo_compra") = dr("codigo_compra")

                    TB.Rows.Add(drmov)
                End If
            Next
            ' The rows were added straight to TB, so the grid is refreshed and its columns resized
            ' to the new contents.
            GridView1.RefreshData()
            GridView1.BestFitColumns()
        Catch ex As Exception
            ' Rows appended before a failure stay in TB, since nothing removes them here.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
