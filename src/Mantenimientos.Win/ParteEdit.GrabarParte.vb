' Builds a kardex document entity (BE) with its detail list from the form's controls and the grid
' table TB, and recalculates unit prices for rows measured in packages. Actualizar edits TB rows
' in place and then commits them. Grabar_Parte first copies header fields into BE and calls
' Grabar_Orden_Compra and Grabar_Requerimiento. It then turns each TB row into a detail, using
' TB_OC and TB_Req to cap the quantities served against orders and requirements. It ends by
' setting the document state and, for inverse movements, the destination warehouse before calling
' movimientoInverso.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General

Partial Public Class ParteEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' With an empty product code every TB row is processed, otherwise only rows with that code.
    ''' Only rows with a positive quantity, credential SPM_MADERA and a unit other than "04" are
    ''' changed.
    ''' </summary>
    Public Sub Actualizar(codigo_producto As String)
        Dim filtro As DataRow() = TB.Select("codigo_producto='" & codigo_producto & "'")

        For Each r As DataRow In IIf(codigo_producto = "", TB.Rows, filtro)
            If r("cantidad") > 0 AndAlso CredencialSistema = eCredencial.SPM_MADERA Then

                Dim cantidad As Decimal = 0
                Dim resto As Decimal = 0
                If r("codigo_unimed") <> "04" Then
                    ' The shared field TBPresentaciones is overwritten for each qualifying row
                    ' with that unit's presentations.
                    TBPresentaciones = Unidad_Medida_BL.ListaDetalles(r("codigo_unimed"))
                    If TBPresentaciones.Rows.Count > 0 Then
                        ' cantidad adds quantity / factor over every non-default presentation. A
                        ' quantity of 50 with one factor-20 presentation gives 2.5. Two such
                        ' presentations add their quotients. resto keeps only the last
                        ' presentation's remainder.
                        For Each row As DataRow In TBPresentaciones.Rows
                            If row("flag_predeterminado") <> "S" Then
                                cantidad += (r("cantidad") / row("factor_alm_multiplica_por"))
                                resto = r("cantidad") Mod row("factor_alm_multiplica_por")
                            End If
                        Next

                        ' A zero cost clears the price whatever the package count.
                        If r("costo_movimiento") = 0 Then
                            r("precio_unitario") = 0
                        Else
                            ' A price is set only when at least one whole package results, which
                            ' also avoids dividing by zero. With cost 100 and 2.5 packages, Fix
                            ' gives 2 and the price is 50; with exactly one package the price is
                            ' the cost.
                            If Fix(cantidad) >= 1 Then
                                r("precio_unitario") = (r("costo_movimiento") / Fix(cantidad))
                            Else
                                r("precio_unitario") = 0
                            End If
                        End If
                    End If
                End If
            End If
        Next

        ' Commits the edited prices so TB rows show no pending changes afterwards.
        TB.AcceptChanges()
    End Sub

    ''' <summary>
    ''' The detail loop below depends on TB_OC and TB_Req, so Grabar_Orden_Compra and
    ''' Grabar_Requerimiento are called before it.
    ''' </summary>
    Public Sub Grabar_Parte()
        BE.IdKardex = _IdRegistro
        BE.IdAlmacen = CInt(cbAlmacen.EditValue)
        ' An empty number or series control is stored as 0.
        BE.Numero_Documento = CInt(IIf(txtNumero_documento.EditValue = Nothing, 0, txtNumero_documento.EditValue))
        BE.Numero_Serie = CInt(IIf(cboSeries.EditValue = Nothing, 0, cboSeries.EditValue))

        BE.IdAuditoria = IdAuditoria
        BE.Codigo_Documento = _Codigo_Documento
        BE.Fecha = CDate(deFechaEmision.EditValue)
        BE.Tipo_Cambio_Almacen = CDec(txtTipoCambio.EditValue)
        BE.Tipo_Persona = rgTPersona.EditValue
        BE.IdPersona = CInt(busAuxiliar.Codigo)
        BE.folio = CStr(txtFolio.EditValue)
        ' The name comes from the first row of the person finder's table when it has one,
        ' otherwise it is empty.
        If Not IsNothing(busAuxiliar.Tabla) Then BE.Nombre = busAuxiliar.Tabla.Rows(0)("persona") Else BE.Nombre = ""
        BE.Glosa = CStr(txtObs.EditValue)
        BE.IdMovimiento = cbMovimiento.EditValue
        BE.Direccion_entrega = CStr(txtDireccionEntrega.EditValue)
        BE.Codigo_Moneda = cbMoneda.EditValue
        BE.Idobra = Val(cboObra.Codigo)
        BE.Idsucursal_referencia = Val(cboSucursal.Codigo)
        BE.Codigo_Transportista = Val(busTransportista.Codigo)
        ' A print mode already set on BE is kept; only 0 falls back to A4.
        BE.Modo_impresion = IIf(BE.Modo_impresion = 0, Definiciones.eModoImpresion.ModoA4, BE.Modo_impresion)
        BE.Idpersona_referencia = cboUsuarioReferencia.Codigo
        BE.idpersona_referencia2 = cboUsuarioReferencia2.Codigo
        BE.Fecha_traslado = CDate(deFechaTraslado.EditValue)
        BE.idlocal = cboEstablecimientos.Codigo
        BE.IDOT = CInt(txtOT.EditValue)

        ' The emission point is read from the first row of the branch table only when a branch
        ' code above 0 is chosen; DBNull becomes 0.
        If Val(cboSucursal.Codigo) > 0 Then BE.Codigo_punto_emision = IIf(IsDBNull(cboSucursal.Tabla.Rows(0)("codigo_punto_emision")), 0, cboSucursal.Tabla.Rows(0)("codigo_punto_emision"))
        ' The box holds an order (OD) for this credential, or where the itinerant movement made it the OD finder.
        If General.CredencialSistema = eCredencial.SPM_MADERA OrElse cboGeneral.TipoBusqueda = General.eBusqueda_Nuevo.OrdenDespacho Then BE.Iddistribucion = IIf(cboGeneral.Codigo = "", 0, cboGeneral.Codigo)

        BE.Codigo_Documento_Factura = busDocumentoFactura.Codigo
        ' With an empty series only the number is stored; series "1" and number 25 give "1-25".
        BE.Numero_Documento_Factura = IIf(txtSerieDocumentoFactura.EditValue = "", txtNumeroDocumentoFactura.EditValue, txtSerieDocumentoFactura.Text & "-" & txtNumeroDocumentoFactura.EditValue)

        Grabar_Orden_Compra()
        Grabar_Requerimiento()

        Dim i As Integer = 0
        Dim d As Kardex_BE.DetalleBE
        Dim BEDetalles As New List(Of Kardex_BE.DetalleBE)
        ' One detail per TB row, numbered from 1 in grid order.
        For Each row As DataRow In TB.Rows
            Dim cantidad_atendida As Decimal = 0
            d = New Kardex_BE.DetalleBE
            i = i + 1
            d.Secuencia = i
            d.Codigo_Producto = row("codigo_producto")

            ' The conversion code is sent only when FlagCambioCodigo is on; otherwise it is empty.
            If FlagCambioCodigo Then
                d.Codigo_producto_conversion = IIf(IsDBNull(row("codigo_producto_conversion")), "", row("codigo_producto_conversion"))
            Else
                d.Codigo_producto_conversion = ""
            End If

            d.Valor_manual = IIf(requiere_costo, "S", "N")

            Dim Precio_Unitario As Decimal = CDec(IIf(IsDBNull(row("precio_unitario")), 0, row("precio_unitario")))
            d.Precio_Unitario = Precio_Unitario

            ' Both cost columns are filled from the one entered in the chosen currency. For "01"
            ' with cost 380 and rate 3.8, the dollar cost is 100. For "02" the dollar cost is
            ' multiplied by the rate. Other currency codes leave both costs unset.
            Select Case cbMoneda.EditValue
                Case "01"
                    d.Costo_Movimiento = CDec(Format(IIf(IsDBNull(row("costo_movimiento")), 0, row("costo_movimiento")), ""))
                    d.Costo_MovimientoD = CDbl(Format(IIf(IsDBNull(row("costo_movimiento")), 0, row("costo_movimiento")), "")) / CDbl(BE.Tipo_Cambio_Almacen)

                Case "02"
                    d.Costo_Movimiento = CDbl(Format(IIf(IsDBNull(row("costo_movimientod")), 0, row("costo_movimientod")), "")) * CDbl(BE.Tipo_Cambio_Almacen)
                    d.Costo_MovimientoD = CDec(Format(IIf(IsDBNull(row("costo_movimientod")), 0, row("costo_movimientod")), ""))

            End Select

            ' When the movement has flag_cero "S", both the detail and the grid row are zeroed.
            ' The order and requirement caps below then read that zero quantity.
            cantidad_atendida = row("cantidad")
            If cbMovimiento.GetColumnValue("flag_cero") = "S" Then
                d.Cantidad = CDec(Format(0, "n4"))
                row("cantidad") = 0
            Else
                d.Cantidad = CDec(Format(cantidad_atendida, "n4"))
            End If

            ' A missing unit defaults to "01" and is written back into the grid row.
            If IsDBNull(row("codigo_unimed")) Then row("codigo_unimed") = "01"
            d.Codigo_UniMed = Trim(row("codigo_unimed"))

            d.Precio_venta = IIf(IsDBNull(row("precio_venta")), 0, row("precio_venta"))
            d.Idmaquinaria = IIf(IsDBNull(row("idmaquinaria")), 0, row("idmaquinaria"))
            d.IdOrden = CInt(row("idorden"))
            d.Glosa_detalle = IIf(IsDBNull(row("glosa_detalle")), "", row("glosa_detalle"))
            d.Flag_inafecto = CStr(IIf(IsDBNull(row("flag_inafecto")), "N", row("flag_inafecto")))
            d.Idsolicitud = CInt(IIf(IsDBNull(row("idsolicitud")), 0, row("idsolicitud")))
            d.idpedido = CInt(IIf(IsDBNull(row("idpedido")), 0, row("idpedido")))
            d.iditem_frente = CInt(IIf(IsDBNull(row("iditem_frente")), 0, row("iditem_frente")))
            d.numero_lote = CStr(IIf(IsDBNull(row("numero_lote")), "", row("numero_lote")))

            ' The item code (partida) is sent only for credentials other than SPM_MADERA.
            If CredencialSistema <> eCredencial.SPM_MADERA Then
                d.Partida = Trim(IIf(IsDBNull(row("partida")), "", row("partida")))
            Else
                d.Partida = ""
            End If

            ' For a saved document, the served quantity is the lesser of the row quantity and the
            ' row's stored served amount. For a new one, it is the lesser of the row quantity and
            ' what is still pending on the first TB_OC row for the product: ordered 10, served 4,
            ' row 8 gives 6. Rows without an order or a matching TB_OC row get 0.
            If row("idorden") > 0 Then
                Dim fila As DataRow() = TB_OC.Select("codigo_producto='" & row("codigo_producto") & "'")
                If fila.Length > 0 Then
                    If _IdRegistro > 0 Then
                        d.Cantidad_Atendida_Orden_Compra = CDec(Format(IIf(row("cantidad") > row("cantidad_atendida_orden_compra"), row("cantidad_atendida_orden_compra"), row("cantidad")), "n4"))
                    Else
                        d.Cantidad_Atendida_Orden_Compra = CDec(Format(IIf(row("cantidad") > (fila(0)("cantidad") - fila(0)("cantidad_atendida")), (fila(0)("cantidad") - fila(0)("cantidad_atendida")), row("cantidad")), "n4"))
                    End If
                Else
                    d.Cantidad_Atendida_Orden_Compra = 0
                End If
            Else
                d.Cantidad_Atendida_Orden_Compra = 0
            End If

            d.IdRequerimiento = row("idrequerimiento")
            ' Same capping as for orders, using TB_Req and the row's stored requirement-served
            ' amount.
            If row("idrequerimiento") > 0 Then
                Dim fila As DataRow() = TB_Req.Select("codigo_producto='" & row("codigo_producto") & "'")
                If fila.Length > 0 Then
                    If _IdRegistro > 0 Then
                        d.Cantidad_Atendida_Requerimiento = CDec(Format(IIf(row("cantidad") > row("cantidad_atendida_requerimiento"), row("cantidad_atendida_requerimiento"), row("cantidad")), "n4"))
                    Else
                        d.Cantidad_Atendida_Requerimiento = CDec(Format(IIf(row("cantidad") > (fila(0)("cantidad") - fila(0)("cantidad_atendida")), (fila(0)("cantidad") - fila(0)("cantidad_atendida")), row("cantidad")), "n4"))
                    End If
                Else
                    d.Cantidad_Atendida_Requerimiento = 0
                End If
            Else
                d.Cantidad_Atendida_Requerimiento = 0
            End If

            BEDetalles.Add(d)

            ' The balances (almacen_saldo) move as Kardex_BL saves the document: entries add the
            ' row quantity and exits subtract it, for this warehouse and a transfer's destination.
        Next

        BE.Detalles = BEDetalles
        ' "10" is the default state; a type-1 inverse movement whose movement type needs approval
        ' switches it to "09".
        BE.Codigo_Estado = "10"

        ' Type 1 takes the destination from the destination warehouse finder, type 2 uses the
        ' source warehouse itself. movimientoInverso runs only after BE and its details are
        ' complete.
        If flagMovInverso Then
            Select Case TipoMovimientoInverso
                Case 1
                    BE.Idalmacen_destino = CInt(cboAlmacenDestino.Codigo)

                    If cbMovimiento.GetColumnValue("flag_requiere_aprobacion") = "S" Then BE.Codigo_Estado = "09"

                Case 2
                    BE.Idalmacen_destino = CInt(cbAlmacen.EditValue)

            End Select

            movimientoInverso()
        End If

    End Sub

End Class
