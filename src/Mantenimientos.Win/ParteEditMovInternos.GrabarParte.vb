' Builds a stock movement record in BE from the form's controls and the grid table TB, with one
' detail per grid row, and fills BE_OC with the quantities each row serves against a purchase
' order. Actualizar can first reprice grid rows from their unit's package factors. Grabar_Parte
' fills the header and then calls Grabar_Orden_Compra and Grabar_Requerimiento before its detail
' loop, because that loop reads TB_OC and TB_Req to cap served quantities. For inverse movements
' it sets the destination warehouse last and then calls movimientoInverso on the finished BE.
Imports DevExpress.XtraEditors.Controls
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Detraccion_BE
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports RabbitMQ
Imports RabbitMQ.Client
Imports RabbitMQ.Client.Events
Imports System.IO.Compression
Imports Newtonsoft.Json
Imports PlantillaReportes.Win
Imports System.Linq
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class ParteEditMovInternos
    Inherits XtraForm

    ''' <summary>
    ''' Reprices rows with a positive quantity, but only under credential 111 and for units other
    ''' than "04". Each non-default presentation adds quantity divided by its factor to the package
    ''' count. For example, 12 units with factors 12 and 6 give 1 + 2 = 3 packages.
    ''' </summary>
    Sub Actualizar(codigo_producto As String)
        ' An empty code walks every row, and any other code filters rows by product. IIf evaluates
        ' both branches, so Select runs in either case.
        For Each IT As DataRow In IIf(codigo_producto = "", TB.Rows, TB.Select("codigo_producto='" & codigo_producto & "'"))
            If IT!cantidad > 0 Then
                If General.CredencialSistema = 111 Then
                    Dim total_cantidad As Decimal = 0
                    Dim resta As Decimal = 0
                    If IT!codigo_unimed <> "04" Then
                        ' The shared TBPresentaciones field is overwritten for each row, so after
                        ' the loop it holds the last row's presentations.
                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(IT!codigo_unimed)
                        If TBPresentaciones.Rows.Count > 0 Then
                            For Each fila As DataRow In TBPresentaciones.Rows
                                ' The default presentation is left out of the package count.
                                If fila!flag_predeterminado <> "S" Then
                                    total_cantidad = total_cantidad + (IT!cantidad / fila!factor_alm_multiplica_por)
                                    resta = IT!cantidad Mod fila!factor_alm_multiplica_por
                                End If
                            Next
                            ' A zero cost gives a zero price whatever the package count.
                            If IT!costo_movimiento = 0 Then
                                IT!precio_unitario = 0
                            Else
                                ' Fix drops the fraction of a package. With a cost of 100 and 2
                                ' packages the price is 50. With 18 units and a factor of 12, 1.5
                                ' packages truncates to 1, so the price equals the cost.
                                If Fix(total_cantidad) >= 1 Then
                                    IT!precio_unitario = IT!costo_movimiento / Fix(total_cantidad)
                                Else
                                    ' Less than one whole package leaves the price at zero instead
                                    ' of dividing by a fraction.
                                    IT!precio_unitario = 0
                                End If
                            End If

                        End If
                    End If
                End If
            End If
        Next

        ' Commits the price edits, so the rows no longer report them as modified.
        TB.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Copies header fields from the controls into BE and rebuilds BE.Details from TB in grid
    ''' order.
    ''' </summary>
    Sub Grabar_Parte()
        BE.IdKardex = _IdRegistro
        BE.IdAlmacen = CInt(cbAlmacen.EditValue)
        ' An empty number or series is stored as 0.
        BE.Numero_Documento = CInt(IIf(txtNumero_documento.EditValue = Nothing, 0, txtNumero_documento.EditValue))
        BE.Numero_Serie = CInt(IIf(cboSeries.EditValue = Nothing, 0, cboSeries.EditValue))
        BE.IdAuditoria = IdAuditoria
        BE.Codigo_Documento = _Codigo_Documento
        BE.Fecha = deFechaEmision.EditValue
        BE.Tipo_Cambio_Almacen = txtTipoCambio.EditValue
        BE.Tipo_Persona = CInt(rgTPersona.EditValue)
        BE.IdPersona = busAuxiliar.Codigo
        BE.folio = txtFolio.EditValue
        ' The name comes from the first row of the auxiliary search table when that table exists;
        ' otherwise it is empty.
        If Not IsNothing(busAuxiliar.Tabla) Then
            BE.Nombre = busAuxiliar.Tabla.Rows(0)!persona
        Else
            BE.Nombre = ""
        End If
        BE.Glosa = txtObs.EditValue
        BE.IdMovimiento = cbMovimiento.EditValue
        BE.Direccion_entrega = txtDireccionEntrega.EditValue
        BE.Codigo_Moneda = cbMoneda.EditValue
        BE.Idobra = Val(cboObra.Codigo)
        BE.Idsucursal_referencia = Val(cboSucursal.Codigo)
        BE.Codigo_Transportista = Val(busTransportista.Codigo)
        ' A print mode that is already set is kept, and only zero becomes Tributario.
        BE.Modo_impresion = IIf(BE.Modo_impresion = 0, Definiciones.eModoImpresion.Tributario, BE.Modo_impresion)
        BE.Idpersona_referencia = cboUsuarioReferencia.Codigo
        BE.idpersona_referencia2 = cboUsuarioReferencia2.Codigo
        BE.Fecha_traslado = deFechaTraslado.EditValue
        BE.idlocal = cboEstablecimientos.Codigo
        BE.IDOT = CInt(txtOT.EditValue)

        ' The emission point is read only when a branch is chosen, and DBNull becomes 0.
        If Val(cboSucursal.Codigo) > 0 Then
            BE.Codigo_punto_emision = IIf(IsDBNull(cboSucursal.Tabla.Rows(0)!codigo_punto_emision), 0, cboSucursal.Tabla.Rows(0)!codigo_punto_emision)
        End If
        ' The box holds an order (OD) for this credential, or where the itinerant movement made it the OD finder.
        If General.CredencialSistema = 111 OrElse cboGeneral.TipoBusqueda = General.eBusqueda_Nuevo.OrdenDespacho Then
            ' An empty code is stored as 0.
            BE.Iddistribucion = IIf(cboGeneral.Codigo = "", 0, cboGeneral.Codigo)
        End If
        BE.Codigo_Documento_Factura = busDocumentoFactura.Codigo
        ' A series joins the number with a dash, so series F001 and number 123 give "F001-123".
        ' Without a series the number stands alone.
        BE.Numero_Documento_Factura = IIf(txtSerieDocumentoFactura.EditValue = "", txtNumeroDocumentoFactura.EditValue, txtSerieDocumentoFactura.Text & "-" & txtNumeroDocumentoFactura.EditValue)

        ' The counter gives each detail a 1-based Secuencia in TB row order.
        Dim i As Integer = 0
        Dim be_det As Kardex_BE.DetalleBE

        Dim detallesKardex As New List(Of Kardex_BE.DetalleBE)

        ' These calls must run before the loop, because it reads TB_OC and TB_Req.
        Grabar_Orden_Compra()
        Grabar_Requerimiento()
        For Each It As DataRow In TB.Rows
            Dim cant_result As Decimal = 0
            be_det = New Kardex_BE.DetalleBE
            i = i + 1
            be_det.Secuencia = i
            be_det.Codigo_Producto = It!codigo_producto
            ' A conversion code is only sent when FlagCambioCodigo is set, and DBNull becomes
            ' empty.
            If FlagCambioCodigo Then
                be_det.Codigo_producto_conversion = IIf(IsDBNull(It!codigo_producto_conversion), "", It!codigo_producto_conversion)
            Else
                be_det.Codigo_producto_conversion = ""
            End If
            Dim precio_unitario As Decimal
            be_det.Valor_manual = IIf(requiere_costo, "S", "N")
            precio_unitario = IIf(IsDBNull(It!precio_unitario), 0, It!precio_unitario)

            be_det.Precio_Unitario = precio_unitario

            ' For currency "01", the local cost is taken as is and the other currency is cost
            ' divided by the exchange rate, so 370 at 3.7 gives 100. For "02", the other-currency
            ' cost is multiplied instead. Any other code leaves both costs unset.
            Select Case cbMoneda.EditValue
                Case "01"
                    be_det.Costo_Movimiento = Format(IIf(IsDBNull(It!costo_movimiento), 0, It!costo_movimiento), "")
                    be_det.Costo_MovimientoD = Format(IIf(IsDBNull(It!costo_movimiento), 0, It!costo_movimiento), "") / Convert.ToDouble(BE.Tipo_Cambio_Almacen)
                Case "02"
                    be_det.Costo_Movimiento = Format(IIf(IsDBNull(It!costo_movimientod), 0, It!costo_movimientod), "") * Convert.ToDouble(BE.Tipo_Cambio_Almacen)
                    be_det.Costo_MovimientoD = Format(IIf(IsDBNull(It!costo_movimientod), 0, It!costo_movimientod), "")
            End Select

            Dim cantidad = It!cantidad
            cant_result = cantidad
            ' Movement types flagged flag_cero record zero quantity and also zero the grid row
            ' itself.
            If cbMovimiento.GetColumnValue("flag_cero") = "S" Then
                be_det.Cantidad = Format(0, "n4")
                It!cantidad = 0
            Else
                be_det.Cantidad = Format(cant_result, "n4")
            End If

            ' A missing unit defaults to "01", and this is written back to the grid row.
            If IsDBNull(It!codigo_unimed) Then
                It!codigo_unimed = "01"
            End If
            be_det.Codigo_UniMed = Trim(It!codigo_unimed)
            be_det.Precio_venta = IIf(IsDBNull(It!precio_venta), 0, It!precio_venta)
            be_det.Idmaquinaria = IIf(IsDBNull(It!idmaquinaria), 0, It!idmaquinaria)
            be_det.IdOrden = It!idorden
            be_det.Glosa_detalle = IIf(IsDBNull(It!glosa_detalle), "", It!glosa_detalle)
            be_det.Flag_inafecto = IIf(IsDBNull(It!flag_inafecto), "N", It!flag_inafecto)
            be_det.Idsolicitud = IIf(IsDBNull(It!idsolicitud), 0, It!idsolicitud)
            be_det.idpedido = IIf(IsDBNull(It!idpedido), 0, It!idpedido)
            be_det.iditem_frente = IIf(IsDBNull(It!iditem_frente), 0, It!iditem_frente)
            be_det.numero_lote = IIf(IsDBNull(It!numero_lote), "", It!numero_lote)
            ' Credential 111 always sends an empty partida.
            If Not (General.CredencialSistema = 111) Then
                be_det.Partida = Trim(IIf(IsDBNull(It!partida), "", It!partida))
            Else
                be_det.Partida = ""
            End If

            ' Served quantity against the order applies only to rows linked to an order whose
            ' product appears in TB_OC. When editing, it is capped at the row's stored served
            ' quantity. When new, it is capped at the pending amount of the first matching order
            ' line. For example, ordered 10, served 7 and row 5 give 3. A flag_cero row was zeroed
            ' above, so it serves 0.
            If It!idorden > 0 Then
                Dim aFilas_Ord() As DataRow
                aFilas_Ord = TB_OC.Select("codigo_producto='" & It!codigo_producto & "'")
                If aFilas_Ord.Length > 0 Then
                    If _IdRegistro > 0 Then
                        be_det.Cantidad_Atendida_Orden_Compra = Format(IIf(It!Cantidad > It!cantidad_atendida_orden_compra, It!cantidad_atendida_orden_compra, It!Cantidad), "n4")
                    Else
                        be_det.Cantidad_Atendida_Orden_Compra = Format(IIf(It!Cantidad > aFilas_Ord(0)!cantidad - aFilas_Ord(0)!cantidad_atendida, aFilas_Ord(0)!cantidad - aFilas_Ord(0)!cantidad_atendida, It!Cantidad), "n4")
                    End If
                Else
                    be_det.Cantidad_Atendida_Orden_Compra = 0
                End If
            Else
                be_det.Cantidad_Atendida_Orden_Compra = 0
            End If

            be_det.IdRequerimiento = It!idrequerimiento
            ' Requirement quantities follow the same capping rules, using TB_Req.
            If It!idrequerimiento > 0 Then
                Dim aFila_Req() As DataRow
                aFila_Req = TB_Req.Select("codigo_producto='" & It!codigo_producto & "'")
                If aFila_Req.Length > 0 Then
                    If _IdRegistro > 0 Then
                        be_det.Cantidad_Atendida_Requerimiento = Format(IIf(It!Cantidad > It!cantidad_atendida_requerimiento, It!cantidad_atendida_requerimiento, It!Cantidad), "n4")
                    Else
                        be_det.Cantidad_Atendida_Requerimiento = Format(IIf(It!Cantidad > aFila_Req(0)!cantidad - aFila_Req(0)!cantidad_atendida, aFila_Req(0)!cantidad - aFila_Req(0)!cantidad_atendida, It!Cantidad), "n4")
                    End If
                Else
                    be_det.Cantidad_Atendida_Requerimiento = 0
                End If
            Else
                be_det.Cantidad_Atendida_Requerimiento = 0
            End If
            detallesKardex.Add(be_det)
        Next

        BE.Detalles = detallesKardex

        ' The state defaults to "10". It becomes "09" only for warehouse transfers whose movement
        ' type requires approval.
        BE.Codigo_Estado = "10"

        ' Warehouse transfers take the destination from cboAlmacenDestino, and branch transfers
        ' reuse the source warehouse. movimientoInverso runs after BE is complete.
        If flagMovInverso Then
            Select Case TipoMovimientoInverso
                Case General.eTipoTransferencia.TransfAlmacen
                    BE.Idalmacen_destino = CInt(cboAlmacenDestino.EditValue)
                    If cbMovimiento.GetColumnValue("flag_requiere_aprobacion") = "S" Then
                        BE.Codigo_Estado = "09"
                    End If
                Case General.eTipoTransferencia.TransfSucursal
                    BE.Idalmacen_destino = CInt(cbAlmacen.EditValue)
            End Select
            movimientoInverso()
        End If

    End Sub


    ''' <summary>
    ''' Chooses the order, then builds one BE_OC detail per grid row whose product appears in TB_OC.
    ''' </summary>
    Sub Grabar_Orden_Compra()
        ' Without a form order, the first grid row with an order id picks the order and reloads
        ' TB_OC. With a form order, the existing TB_OC is used.
        If _IdOrden = 0 Then
            Dim aFilas_Ord() As DataRow
            aFilas_Ord = TB.Select("idorden>0")
            If aFilas_Ord.Length > 0 Then
                BE_OC.IdOrden = aFilas_Ord(0)!idorden
                TB_OC = Compra_Orden_BL.Listar_Todos_Detalles(aFilas_Ord(0)!idorden)
            Else
                BE_OC.IdOrden = 0
                BE_OC.IdAuditoria = 0
            End If
        Else
            BE_OC.IdOrden = _IdOrden
            BE_OC.IdAuditoria = IdAuditoria_Orden
        End If

        Dim be_det As Compra_Orden_BE.DetalleBE

        Dim detallesOrden As New List(Of Compra_Orden_BE.DetalleBE)


        For Each It As DataRow In TB.Rows
            ' With no order, the loop adds nothing, and Detalles ends up as an empty list.
            If BE_OC.IdOrden > 0 Then
                Dim aFilas_OC() As DataRow
                aFilas_OC = TB_OC.Select("codigo_producto='" & It!codigo_producto & "'")
                If aFilas_OC.Length > 0 Then
                    be_det = New Compra_Orden_BE.DetalleBE
                    be_det.Codigo_Producto = It!codigo_producto
                    If _IdRegistro > 0 Then
                        ' The capping matches the Kardex detail in Grabar_Parte, so both records
                        ' carry the same served quantity. A product repeated in TB produces one
                        ' detail per row, and every one is checked against the first matching
                        ' order line.
                        be_det.Cantidad_Atendida = Format(IIf(It!Cantidad > It!cantidad_atendida_orden_compra, It!cantidad_atendida_orden_compra, It!Cantidad), "n4")
                    Else
                        be_det.Cantidad_Atendida = Format(IIf(It!Cantidad > aFilas_OC(0)!cantidad - aFilas_OC(0)!cantidad_atendida, aFilas_OC(0)!cantidad - aFilas_OC(0)!cantidad_atendida, It!Cantidad), "n4")
                    End If
                    detallesOrden.Add(be_det)
                End If
            End If
        Next
        ' The list replaces any earlier details on each call.
        BE_OC.Detalles = detallesOrden

    End Sub


End Class
