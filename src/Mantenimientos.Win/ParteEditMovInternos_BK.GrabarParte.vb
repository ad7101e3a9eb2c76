' Turns the movement form's editors and its item table TB into the entities that get saved: a
' Kardex header with one detail per row, plus attended-quantity lines for a linked purchase order
' and a linked requirement. Grabar_Parte drives the flow. It fills the header, then calls
' Grabar_Orden_Compra and Grabar_Requerimiento, which resolve the linked ids and may load TB_OC
' and TB_Req. It then walks TB and reads those tables to cap each row's attended quantities.
' Actualizar works apart from this flow: it recomputes unit prices in TB from store-unit
' presentations and commits the row changes.
Imports DevExpress.XtraTreeList.Columns
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class ParteEditMovInternos_BK
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Recomputes precio_unitario for the rows of one product, or for every row of TB when
    ''' codigo_producto is empty. Only rows with a positive quantity are touched, and only when
    ''' CredencialSistema is 111 and the unit is not "04".
    ''' </summary>
    Public Sub Actualizar(ByVal codigo_producto As String)
        Dim ListRows() As DataRow = TB.Select("codigo_producto='" & codigo_producto & "'")
        ' IIf evaluates both arguments, so ListRows is always built. It is only used when a
        ' product code is given.
        For Each row As DataRow In IIf(codigo_producto = "", TB.Rows, ListRows)
            If row("cantidad") > 0 Then
                If TelviZo.BusinessEntities.General.CredencialSistema = 111 Then
                    Dim UnidadMedidaAlmacen As Decimal = 0
                    Dim CantidadDUM As Decimal = 0
                    If row("codigo_unimed") <> "04" Then
                        ' Loads the presentations of the row's unit into the shared
                        ' TBPresentaciones table, replacing what it held before.
                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(row("codigo_unimed"))
                        If TBPresentaciones.Rows.Count > 0 Then
                            For Each rowP As DataRow In TBPresentaciones.Rows
                                If rowP("flag_predeterminado") <> "S" Then
                                    ' Adds the quantity expressed in each non-default
                                    ' presentation. Example: quantity 30 with factor 12 adds 2.5,
                                    ' which Fix later cuts to 2 whole units.
                                    UnidadMedidaAlmacen += (row("cantidad") / rowP("factor_alm_multiplica_por"))
                                    ' Holds the remainder against the last non-default
                                    ' presentation, since each pass overwrites it.
                                    CantidadDUM = (row("cantidad") Mod rowP("factor_alm_multiplica_por"))
                                End If
                            Next
                            ' Single-line If: the price is 0 when the cost is 0 or there is no whole
                            ' store unit. Otherwise cost ÷ whole units. Example: cost 120, quantity
                            ' 36, factor 12 gives 3 units and a price of 40. Quantity 12 gives 1 unit
                            ' and a price of 120.
                            If row("costo_movimiento") = 0 Then row("precio_unitario") = 0 Else If Fix(UnidadMedidaAlmacen) >= 1 Then row("precio_unitario") = row("costo_movimiento") / Fix(UnidadMedidaAlmacen) Else row("precio_unitario") = 0
                        End If
                    End If
                Else

                End If
            End If
        Next
        ' Marks the recomputed prices as unchanged, so they no longer show as pending row
        ' modifications.
        TB.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Builds BE from the form and TB. It must run the two linked-document builders before the
    ''' detail loop, because that loop looks up products in TB_OC and TB_Req.
    ''' </summary>
    Public Sub Grabar_Parte()
        BE.IdKardex = _IdRegistro
        BE.IdAlmacen = cbAlmacen.EditValue
        ' Saves 0 while the editor has no value, otherwise the current number.
        BE.Numero_Documento = IIf(txtNumero_documento.EditValue = Nothing, 0, txtNumero_documento.EditValue)
        BE.Numero_Serie = IIf(cboSeries.EditValue = Nothing, 0, cboSeries.EditValue)
        BE.IdAuditoria = IdAuditoria
        BE.Codigo_Documento = _Codigo_Documento
        BE.Fecha = deFechaEmision.EditValue
        BE.Tipo_Cambio_Almacen = txtTipoCambio.EditValue
        BE.folio = txtFolio.EditValue
        BE.Nombre = "LA CAJA"
        BE.Glosa = txtObs.EditValue
        BE.IdMovimiento = cbMovimiento.EditValue
        BE.Codigo_Moneda = cbMoneda.EditValue
        ' Keeps an already chosen print mode and falls back to Normal only while it is still 0.
        BE.Modo_impresion = IIf(BE.Modo_impresion = 0, TelviZo.BusinessEntities.Definiciones.eModoImpresion.Normal, BE.Modo_impresion)
        BE.Fecha_traslado = deFechaTraslado.EditValue
        ' When _IdOrden is 0, this call loads TB_OC from the first row that references an order.
        Grabar_Orden_Compra()
        Grabar_Requerimiento()
        Dim secuencia As Integer = 0
        Dim oDetalleBE As Kardex_BE.DetalleBE
        Dim LisoDetalleBE As New List(Of Kardex_BE.DetalleBE)
        Dim pprecio_unitario, cantidad_mov As Decimal

        ' Each TB row becomes one detail, numbered 1, 2, 3… in table order.
        For Each row As DataRow In TB.Rows
            cantidad_mov = 0

            oDetalleBE = New Kardex_BE.DetalleBE
            secuencia += 1
            oDetalleBE.Secuencia = secuencia

            oDetalleBE.Codigo_Producto = row("codigo_producto")
            If FlagCambioCodigo Then
                ' The conversion code is only sent when FlagCambioCodigo is set, and null becomes
                ' an empty string.
                oDetalleBE.Codigo_producto_conversion = IIf(IsDBNull(row("codigo_producto_conversion")), "", row("codigo_producto_conversion"))
            Else
                oDetalleBE.Codigo_producto_conversion = ""
            End If

            oDetalleBE.Valor_manual = IIf(requiere_costo, "S", "N")
            pprecio_unitario = IIf(IsDBNull(row("precio_unitario")), 0, row("precio_unitario"))
            oDetalleBE.Precio_Unitario = pprecio_unitario

            ' The local and dollar costs are derived from whichever column matches the document
            ' currency. Example: with a rate of 3.5, a cost of 70 in "01" gives 20 dollars, and a
            ' costo_movimientod of 20 in "02" gives 70 local. Any other code leaves both costs
            ' unset.
            Select Case cbMoneda.EditValue
                Case "01"
                    oDetalleBE.Costo_Movimiento = Format(IIf(IsDBNull(row("costo_movimiento")), 0, row("costo_movimiento")), "")
                    oDetalleBE.Costo_MovimientoD = Format(IIf(IsDBNull(row("costo_movimiento")), 0, row("costo_movimiento")), "") / BE.Tipo_Cambio_Almacen
                Case "02"
                    oDetalleBE.Costo_Movimiento = Format(IIf(IsDBNull(row("costo_movimientod")), 0, row("costo_movimientod")), "") * BE.Tipo_Cambio_Almacen
                    oDetalleBE.Costo_MovimientoD = Format(IIf(IsDBNull(row("costo_movimientod")), 0, row("costo_movimientod")), "")
            End Select

            cantidad_mov = row("cantidad")

            ' Movements flagged flag_cero save a zero quantity and also zero the row. The
            ' attended-quantity caps below then read 0 for this row.
            If cbMovimiento.GetColumnValue("flag_cero") = "S" Then
                oDetalleBE.Cantidad = Format(0, "n4")
                row("cantidad") = 0
            Else
                oDetalleBE.Cantidad = Format(cantidad_mov, "n4")
            End If


            ' Writes the default unit "01" back into the row before it is trimmed into the detail.
            If IsDBNull(row("codigo_unimed")) Then row("codigo_unimed") = "01"
            oDetalleBE.Codigo_UniMed = Trim(row("codigo_unimed"))
            oDetalleBE.Precio_venta = IIf(IsDBNull(row("precio_venta")), 0, row("precio_venta"))
            oDetalleBE.Idmaquinaria = IIf(IsDBNull(row("idmaquinaria")), 0, row("idmaquinaria"))
            oDetalleBE.IdOrden = row("idorden")

            oDetalleBE.Glosa_detalle = IIf(IsDBNull(row("glosa_detalle")), "", row("glosa_detalle"))
            oDetalleBE.Flag_inafecto = IIf(IsDBNull(row("flag_inafecto")), "N", row("flag_inafecto"))
            oDetalleBE.Idsolicitud = IIf(IsDBNull(row("idsolicitud")), 0, row("idsolicitud"))
            oDetalleBE.idpedido = IIf(IsDBNull(row("idpedido")), 0, row("idpedido"))
            oDetalleBE.iditem_frente = IIf(IsDBNull(row("iditem_frente")), 0, row("iditem_frente"))

            oDetalleBE.numero_lote = IIf(IsDBNull(row("numero_lote")), "", row("numero_lote"))
            ' Systems with credential 111 never send a partida.
            If TelviZo.BusinessEntities.General.CredencialSistema <> 111 Then
                oDetalleBE.Partida = Trim(IIf(IsDBNull(row("partida")), "", row("partida")))
            Else
                oDetalleBE.Partida = ""
            End If
            ' Attended order quantity is the row quantity capped by a limit. For an existing
            ' record the limit is the row's cantidad_atendida_orden_compra. For a new record it is
            ' the order line's pending balance, taken from the first TB_OC row with this product.
            ' Example: ordered 100, already attended 70, row 50 gives 30.
            If row("idorden") > 0 Then
                Dim rowsOC As DataRow() = TB_OC.Select("codigo_producto='" & row("codigo_producto") & "'")
                If rowsOC.Length > 0 Then
                    If _IdRegistro > 0 Then
                        oDetalleBE.Cantidad_Atendida_Orden_Compra = Format(IIf(row("cantidad") > row("cantidad_atendida_orden_compra"), row("cantidad_atendida_orden_compra"), row("cantidad")), "n4")
                    Else
                        oDetalleBE.Cantidad_Atendida_Orden_Compra = Format(IIf(row("cantidad") > (rowsOC(0)("cantidad") - rowsOC(0)("cantidad_atendida")), (rowsOC(0)("cantidad") - rowsOC(0)("cantidad_atendida")), row("cantidad")), "n4")
                    End If
                Else
                    oDetalleBE.Cantidad_Atendida_Orden_Compra = 0
                End If
            Else
                oDetalleBE.Cantidad_Atendida_Orden_Compra = 0
            End If

            oDetalleBE.IdRequerimiento = row("idrequerimiento")
            ' Same capping as the order block, against TB_Req and the requirement columns.
            If row("idrequerimiento") > 0 Then
                Dim rowsReq As DataRow() = TB_Req.Select("codigo_producto='" & row("codigo_producto") & "'")
                If rowsReq.Length > 0 Then
                    If _IdRegistro > 0 Then
                        oDetalleBE.Cantidad_Atendida_Requerimiento = Format(IIf(row("cantidad") > row("cantidad_atendida_requerimiento"), row("cantidad_atendida_requerimiento"), row("cantidad")), "n4")
                    Else
                        oDetalleBE.Cantidad_Atendida_Requerimiento = Format(IIf(row("cantidad") > (rowsReq(0)("cantidad") - rowsReq(0)("cantidad_atendida")), (rowsReq(0)("cantidad") - rowsReq(0)("cantidad_atendida")), row("cantidad")), "n4")
                    End If
                Else
                    oDetalleBE.Cantidad_Atendida_Requerimiento = 0
                End If
            Else
                oDetalleBE.Cantidad_Atendida_Requerimiento = 0
            End If

            LisoDetalleBE.Add(oDetalleBE)
        Next
        BE.Detalles = LisoDetalleBE
        BE.Codigo_Estado = "10" '08=Por Aprobar / 09=Aprobado/ 10=Registrado / 49=Anulado

        ' For a reverse movement, type 1 may move the state to "09" when the movement needs
        ' approval. Type 2 sets the destination to the same warehouse. movimientoInverso runs only
        ' after BE and its details are complete.
        If flagMovInverso Then
            Select Case TipoMovimientoInverso
                Case 1
                    If cbMovimiento.GetColumnValue("flag_requiere_aprobacion") = "S" Then BE.Codigo_Estado = "09"
                Case 2 'Conversion
                    BE.Idalmacen_destino = cbAlmacen.EditValue
            End Select
            movimientoInverso()
        End If
    End Sub
    ''' <summary>
    ''' Resolves which purchase order this document serves. It uses _IdOrden when set, otherwise the
    ''' first TB row with idorden &gt; 0. It then fills BE_OC with one attended line per TB product
    ''' found in TB_OC.
    ''' </summary>
    Public Sub Grabar_Orden_Compra()
        If _IdOrden = 0 Then
            Dim rowsP As DataRow() = TB.Select("idorden>0")
            If rowsP.Length > 0 Then
                BE_OC.IdOrden = rowsP(0)("idorden")
                ' In this branch BE_OC.IdAuditoria is not assigned and keeps its previous value.
                TB_OC = Compra_Orden_BL.Listar_Todos_Detalles(rowsP(0)("idorden"))
            Else
                BE_OC.IdOrden = 0
                BE_OC.IdAuditoria = 0
            End If
        Else
            BE_OC.IdOrden = _IdOrden
            BE_OC.IdAuditoria = IdAuditoria_Orden
        End If

        Dim oDetalleBE As Compra_Orden_BE.DetalleBE
        Dim LisoDetalleBE As New List(Of Compra_Orden_BE.DetalleBE)
        For Each row As DataRow In TB.Rows
            ' With no order id the loop adds nothing, so BE_OC.Detalles ends up an empty list.
            If BE_OC.IdOrden > 0 Then
                ' TB rows whose product is not on the order are skipped, and only the first
                ' matching order line sets the pending balance.
                Dim rowsOC As DataRow() = TB_OC.Select("codigo_producto='" & row("codigo_producto") & "'")
                If rowsOC.Length > 0 Then
                    oDetalleBE = New Compra_Orden_BE.DetalleBE
                    oDetalleBE.Codigo_Producto = row("codigo_producto")
                    If _IdRegistro > 0 Then
                        oDetalleBE.Cantidad_Atendida = Format(IIf(row("cantidad") > row("cantidad_atendida_orden_compra"), row("cantidad_atendida_orden_compra"), row("cantidad")), "n4")
                    Else
                        oDetalleBE.Cantidad_Atendida = Format(IIf(row("cantidad") > (rowsOC(0)("cantidad") - rowsOC(0)("cantidad_atendida")), (rowsOC(0)("cantidad") - rowsOC(0)("cantidad_atendida")), row("cantidad")), "n4")
                    End If
                    LisoDetalleBE.Add(oDetalleBE)
                End If
            End If
        Next
        BE_OC.Detalles = LisoDetalleBE
    End Sub

    ''' <summary>
    ''' Mirrors Grabar_Orden_Compra for the requirement, filling BE_Req and, when needed, loading
    ''' TB_Req.
    ''' </summary>
    Public Sub Grabar_Requerimiento()
        If _IdRequerimiento = 0 Then
            Dim rowsP As DataRow() = TB.Select("idrequerimiento>0")
            If rowsP.Length > 0 Then
                BE_Req.IdRequerimiento = rowsP(0)("idrequerimiento")
                TB_Req = Requerimiento_Kardex_BL.Listar_Todos_Detalles(rowsP(0)("idrequerimiento"))
                ' The audit id is read from the first detail row returned for the requirement.
                BE_Req.IdAuditoria = TB_Req.Rows(0)("idauditoria")
            Else
                BE_Req.IdRequerimiento = 0
                BE_Req.IdAuditoria = 0
            End If
        Else
            BE_Req.IdRequerimiento = _IdRequerimiento
            BE_Req.IdAuditoria = IdAuditoria_Requerimiento
        End If

        Dim oDetalleBE As Requerimiento_Kardex_BE.DetalleBE
        Dim LisoDetalleBE As New List(Of Requerimiento_Kardex_BE.DetalleBE)
        For Each row As DataRow In TB.Rows
            If BE_Req.IdRequerimiento > 0 Then
                ' Products absent from the requirement get no line, so BE_Req.Detalles can be
                ' empty even when an id was resolved.
                Dim rowsOC As DataRow() = TB_Req.Select("codigo_producto='" & row("codigo_producto") & "'")
                If rowsOC.Length > 0 Then
                    oDetalleBE = New Requerimiento_Kardex_BE.DetalleBE
                    oDetalleBE.Codigo_Producto = row("codigo_producto")
                    If _IdRegistro > 0 Then
                        oDetalleBE.Cantidad_Atendida = Format(IIf(row("cantidad") > row("cantidad_atendida_requerimiento"), row("cantidad_atendida_requerimiento"), row("cantidad")), "n4")
                    Else
                        oDetalleBE.Cantidad_Atendida = Format(IIf(row("cantidad") > (rowsOC(0)("cantidad") - rowsOC(0)("cantidad_atendida")), (rowsOC(0)("cantidad") - rowsOC(0)("cantidad_atendida")), row("cantidad")), "n4")
                    End If
                    LisoDetalleBE.Add(oDetalleBE)
                End If
            End If
        Next
        BE_Req.Detalles = LisoDetalleBE
    End Sub
End Class
