' Manages an order edit form: it checks the header fields and stock, copies the form into the
' order entity BE, and saves it through BLPedido as a new order or an update. guardar sets the
' sequence: validar, then recalcular_stock, then validar_stock_grabar, then preparar, then the
' insert or update, an optional queue message, and closing the form. The detail grid is backed by
' the shared DataTable TB. producto adds rows to TB from a product picker, eliminar removes rows
' by product code, and recalcular_stock writes StockDisponible into each row from TBStock. validar
' reports its problem through the shared mensajeError field, which the caller then displays.
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports Mantenimientos.PosDT
Imports System.Linq

Partial Public Class PedidosEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True when the header is incomplete, meaning no client, payment form or seller. Each
    ''' missing field raises its own alert and takes focus, so when several are missing the last one
    ''' checked (the seller) ends with focus.
    ''' </summary>
    Function validar_cabecera() As Boolean
        validar_cabecera = False

        If cboAuxiliar.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Cliente.", "", My.Resources.problema)
            cboAuxiliar.Focus()
            validar_cabecera = True
        End If

        If cbFormaPago.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar una Forma de Pago.", "", My.Resources.problema)
            cbFormaPago.Focus()
            validar_cabecera = True
        End If

        If cboVendedor.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Vendedor.", "", My.Resources.problema)
            cboVendedor.Focus()
            validar_cabecera = True
        End If
    End Function

    ''' <summary>
    ''' Copies the header editors into BE and builds the detail list from TB. It may exit before the
    ''' client flag and local sequence are set, and guardar re-checks that same condition before
    ''' saving.
    ''' </summary>
    Public Sub preparar()
        Dim detalle As Pedidos_BE.DetalleBE
        Dim listaDetalle = New List(Of Pedidos_BE.DetalleBE)()
        Dim importeNeto As Decimal
        BE.FECHA = deFechaInicio.EditValue
        BE.CODIGO_MONEDA = cbMoneda.EditValue
        BE.IDPERSONA = cboAuxiliar.Codigo
        BE.COMENTARIO = txtObs.EditValue
        BE.CODIGO_FORPAG = cbFormaPago.EditValue
        BE.IDALMACEN = cbAlmacen.EditValue

        ' Index 1 stores the person from cboVendedor as the buyer code, with IDVENDEDOR 0 and flag
        ' "N". Any other index stores that person as the seller with flag "S".
        If rgComprador.SelectedIndex = 1 Then
            BE.CODIGO_COMPRADOR = cboVendedor.Codigo
            BE.IDVENDEDOR = 0
            BE.FLAG_VENDEDOR = "N"
        Else
            BE.IDVENDEDOR = cboVendedor.Codigo
            BE.FLAG_VENDEDOR = "S"
        End If

        If cboAuxiliar.Codigo = Nothing Then
            BE.IDLISTA = 0
        Else
            ' The price list comes from the first row of the client's lookup table, so that table
            ' must hold at least one row once a client is chosen.
            BE.IDLISTA = cboAuxiliar.Tabla.Rows(0).Item("idlista")
        End If
        BE.FLAG_COLA = cbPedidoTipo.GetColumnValue("flag_cola")
        BE.IDPERSONA_CAJERO = cboCajero.Codigo
        BE.NUMERO_SERIE = 1
        BE.ORDEN_CLIENTE = txtOrdenCliente.EditValue
        importeNeto = 0
        BE.IDLOCAL = cboLocalCliente.EditValue
        BE.FECHA_VENCIMIENTO = deFechaFin.EditValue
        BE.FLAG_PRECIO_IMPONIBLE = chIncluyeIGV.EditValue
        BE.TIPO_CAMBIO = txtTipoCambio.EditValue
        movimientoDocumento()

        For Each row As DataRow In TB.Rows
            ' Rows with quantity 0 produce no detail entry. For example, a grid with quantities 3,
            ' 0 and 2 yields two details.
            If row("cantidad") = 0 Then
            Else
                detalle = New Pedidos_BE.DetalleBE()
                detalle.CANTIDAD = row("cantidad")
                detalle.PRECIO_UNITARIO = row("precio_unitario")
                importeNeto += row("precio_unitario") * row("cantidad")
                detalle.PRECIO_PUBLICO = row("precio_publico")
                detalle.CODIGO_PRODUCTO = row("codigo_producto")
                detalle.CODIGO_ESTADO = "01"
                detalle.IMPORTE = row("importe")
                detalle.PORCENTAJE_DESCUENTO = row("porcentaje_descuento")
                detalle.DESCUENTO = row("descuento")
                detalle.IMPORTE_TOTAL = row("importe_total")
                detalle.SKU_CLIENTE = row("sku_cliente")
                detalle.CANTIDAD_ATENDIDA = row("cantidad_atendida")
                ' idempresa is DBNull unless producto ran under a consolidated credential, so it
                ' falls back to 0 here.
                detalle.IDEMPRESA = IIf(IsDBNull(row("idempresa")) = True, 0, row("idempresa"))
                detalle.flag_titulo = row("flag_titulo")
                detalle.idoferta = row("idoferta")
                detalle.precio_titulo = row("precio_titulo")
                detalle.obs = row("obs")
                ' CODIGO_PADRE is copied only when present; otherwise the detail keeps its
                ' default.
                If Not IsDBNull(row("CODIGO_PADRE")) Then
                    detalle.CODIGO_PADRE = row("CODIGO_PADRE")
                End If
                listaDetalle.Add(detalle)
            End If
        Next

        ' Header totals are taken from the summary editors, not summed from the rows gathered
        ' above.
        BE.DESCUENTO_IMPORTE = txtDescuentoGlobal.EditValue
        BE.IMPORTE_NETO = txtImporteNeto.EditValue
        BE.IMPORTE_IMPUESTO = txtImporteImpuesto.EditValue
        BE.IMPORTE_TOTAL = txtImporteTotal.EditValue
        BE.PORCENTAJE_IMPUESTO = IGV
        BE.Detalles = listaDetalle
        BE.UBIGEO_TORBETOR = cboUbigeo.Codigo
        BE.IDAGENCIA = cboAgencia.Codigo
        BE.IDPEDIDO_TIPO = cbPedidoTipo.EditValue
        BE.IDINTERFACE_PEDIDO = cboTRF.EditValue

        ' Option 0 is a client order and requires a delivery address. Without one, the method
        ' alerts and leaves before FLAG_CLIENTE and IDPERSONA_LOCAL are assigned.
        If rgCliente.SelectedIndex = 0 Then
            If cboAgencia3.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Debe seleccionar Dir. Entrega.", "", My.Resources.problema)
                Exit Sub
            End If
            BuscarValores(cboAgencia3.EditValue)
            BE.FLAG_CLIENTE = "S"
        Else
            BE.FLAG_CLIENTE = "N"
        End If

        BE.IDPERSONA_LOCAL = Secuencia

        ' Interface 3 forces transfer type 33; no other interface value changes
        ' IDTIPO_TRANSFERENCIA here.
        If BE.IDINTERFACE_PEDIDO = 3 Then
            BE.IDTIPO_TRANSFERENCIA = 33
        End If

    End Sub

    ''' <summary>
    ''' Reloads TBStock, using mode "M" when an order id is given and an empty mode otherwise. It
    ''' then sets each grid row's StockDisponible to the stock quantity plus that row's own
    ''' quantity. Example: stock 4 and row quantity 2 give 6. Rows with no match in TBStock keep
    ''' their previous value, and if several stock rows match, the last one wins.
    ''' </summary>
    Public Sub recalcular_stock(ByVal IDORDER As Integer)
        TBStock = Nothing
        If IDORDER <> 0 Then
            TBStock = BLKardex.StockActual("M", 0)
        Else
            TBStock = BLKardex.StockActual("", 0)
        End If

        For Each r As Object In TB.Rows
            For Each row As DataRow In TBStock.Select("codigo_producto='" & r("codigo_producto") & "'")
                r("StockDisponible") = row.Item("cantidad") + r("cantidad")
            Next
        Next
    End Sub

    ''' <summary>
    ''' Returns True, which blocks saving, only for a new order (IDORDER 0) whose type is neither 6
    ''' nor 4, and only when some row has StockDisponible of 0 or less. Existing orders are never
    ''' blocked here.
    ''' </summary>
    Public Function validar_stock_grabar() As Boolean
        validar_stock_grabar = False

        If BE.IDORDER = 0 And (cbPedidoTipo.EditValue <> 6 And cbPedidoTipo.EditValue <> 4) Then 'no hay transf. entre sucursales, ni para reserva
            For Each m As Object In TB.Rows
                If m("StockDisponible") <= 0 Then
                    validar_stock_grabar = True
                    Exit For
                End If
            Next
        End If


    End Function

    Public Sub guardar()
        Try
            ' On invalid input this shows mensajeError and returns. The delivery-address check
            ' also alerts on its own.
            If validar() Then : AlertControl1.Show(Me, "Denegado", mensajeError, "", My.Resources.problema) : Exit Sub : End If

            ' Must run before the stock check, because validar_stock_grabar reads the
            ' StockDisponible values written here.
            recalcular_stock(BE.IDORDER)

            If validar_stock_grabar() Then
                AlertControl1.Show(Me, "Stock", "No hay stock de algunas prendas.", "", My.Resources.problema)
                Exit Sub
            End If

            ' preparar fills BE. The next line repeats its delivery-address condition so that an
            ' early exit inside preparar also stops the save.
            preparar()
            If rgCliente.SelectedIndex = 0 And cboAgencia3.EditValue = Nothing Then : Exit Sub : End If

            ' An Idpedido of 0 means a new order and calls nuevo; any other value calls
            ' actualizar.
            If Idpedido = 0 Then
                If BLPedido.nuevo(BE) Then

                    If EnviarRabbit Then
                        'colas para notificaciones oportunas

                        Dim objRabbit As New RabbitMQ.EnviarColaMQ

                        ' Overwrites both dates on the shared queue payload, moving them back five
                        ' hours before sending. Every send shifts the same object again.
                        General.ListaDetMQ_Pedido.FECHA = General.ListaDetMQ_Pedido.FECHA.AddHours(-5)
                        General.ListaDetMQ_Pedido.FECHA_VENCIMIENTO = General.ListaDetMQ_Pedido.FECHA_VENCIMIENTO.AddHours(-5)

                        objRabbit.sendQueue("pedidos_up" & General.PrefijoColas, General.ListaDetMQ_Pedido, "", General.ConexionMQ, General.ConexionMQSQLCompact, Definiciones.Maquina)

                    End If
                    AlertControl1.Show(Me, "Éxito", "Se grabaron los datos.", "", My.Resources.accept)
                    ' After an insert, the form refreshes Padre when it is set and PadreComercial
                    ' otherwise. The update path below closes without refreshing either.
                    If Padre Is Nothing Then
                        PadreComercial.actualizar()
                    Else
                        Padre.actualizar()
                    End If

                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Problemas", "No se grabaron los datos.", "", My.Resources.problema)
                End If

            Else
                If BLPedido.actualizar(BE) Then

                    If EnviarRabbit Then
                        'colas para notificaciones oportunas

                        Dim objRabbit As New RabbitMQ.EnviarColaMQ

                        General.ListaDetMQ_Pedido.FECHA = General.ListaDetMQ_Pedido.FECHA.AddHours(-5)
                        General.ListaDetMQ_Pedido.FECHA_VENCIMIENTO = General.ListaDetMQ_Pedido.FECHA_VENCIMIENTO.AddHours(-5)

                        objRabbit.sendQueue("pedidos_up" & General.PrefijoColas, General.ListaDetMQ_Pedido, "", General.ConexionMQ, General.ConexionMQSQLCompact, Definiciones.Maquina)

                    End If

                    AlertControl1.Show(Me, "Éxito", "Se actualizaron los datos.", "", My.Resources.accept)
                    Me.Close()
                Else
                    AlertControl1.Show(Me, "Problemas", "No se actualizaron los datos.", "", My.Resources.problema)

                End If
            End If
        Catch ex As Exception
            ' Any exception in the save sequence is reported with a support message, with
            ' ex.Message shown as the detail text.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when any check fails. Each failing check overwrites mensajeError, so the caller
    ''' shows only the last one. Example: with no client and no order type, the order-type message
    ''' is shown.
    ''' </summary>
    Public Function validar() As Boolean
        validar = False

        If cbAlmacen.EditValue = Nothing Then
            validar = True
            mensajeError = "Debe seleccionar un tipo de Transferencia."
        End If

        If cbFormaPago.EditValue = Nothing Then
            validar = True
            mensajeError = "Debe seleccionar la forma de pago."
        End If

        If cboAuxiliar.Codigo = Nothing Then
            validar = True
            mensajeError = "Debe seleccionar el cliente."
        End If

        ' The ubigeo is required only for client orders (option 0), and never for order type 7.
        If cboUbigeo.Codigo = Nothing And rgCliente.SelectedIndex = 0 And cbPedidoTipo.EditValue <> 7 Then
            validar = True
            mensajeError = "Debe seleccionar el ubigeo."
        End If

        If cbPedidoTipo.EditValue = Nothing Then
            validar = True
            mensajeError = "Debe seleccionar el tipo de pedido."
        End If

        If cboAgencia3.EditValue = Nothing And cbPedidoTipo.EditValue = 1 Then
            validar = True
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar Dir. Entrega.", "", My.Resources.problema)
        End If

        ' This repeats the warehouse check from the top for option 1 and replaces its message. The
        ' result is "Destino" for type 6 and "Almacén" otherwise, while option 0 keeps the
        ' transfer-type text.
        If cbAlmacen.EditValue = Nothing And rgCliente.SelectedIndex = 1 Then
            validar = True

            If cbPedidoTipo.EditValue = 6 Then
                mensajeError = "Debe seleccionar Destino."
            Else
                mensajeError = "Debe seleccionar Almacén."
            End If

        End If

    End Function

    ''' <summary>
    ''' Loads the tax rate for the given year and month into IGV, which preparar later stores as
    ''' PORCENTAJE_IMPUESTO. If the lookup throws, IGV keeps its previous value.
    ''' </summary>
    Public Sub Tasa_IGV(Anio As Integer, Mes As Integer)

        Try
            IGV = Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    ''' <summary>
    ''' After confirmation, deletes every TB row with the focused product code, not only the focused
    ''' row. For example, two rows sharing a code both disappear.
    ''' </summary>
    Public Sub eliminar()
        If gvPedido.GetFocusedRowCellValue("codigo_producto") <> "" Then

            Dim frm As New Mensaje_Confirmacion
            frm.Titulo = "Pedido"
            frm.Mensaje = "¿Esta seguro de eliminar el código " & gvPedido.GetFocusedRowCellValue("codigo_producto") & "?"
            frm.ShowDialog()

            If frm.Respuesta Then
                Dim fi() As DataRow = TB.Select("codigo_producto='" & gvPedido.GetFocusedRowCellValue("codigo_producto") & "'")
                For Each row As DataRow In fi
                    TB.Rows.Remove(row)
                Next
                TB.AcceptChanges()
                gcPedido.Refresh()
                gvPedido.BestFitColumns()
            End If

        Else
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Products can be added only once the same header checks used for saving pass.
    ''' </summary>
    Private Sub btnAgregar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregar.ItemClick
        If validar() Then
            AlertControl1.Show(Me, "Denegado", mensajeError, "", My.Resources.problema)
        Else
            producto()
        End If
    End Sub

    ''' <summary>
    ''' Opens the product picker with the price list, price id, warehouse and TBStock, then appends
    ''' each chosen product to TB as a new detail row.
    ''' </summary>
    Public Sub producto()

        Dim producto As New ListaProductosComercial
        producto.flag_txd = cbPedidoTipo.GetColumnValue("flag_txd")
        producto.idTipoPedido = cbPedidoTipo.EditValue
        ' With no client, or with option 1, the price list and price id are both 0. Option 0 takes
        ' them from the first row of the client's lookup table.
        If cboAuxiliar.Codigo = Nothing Then
            producto.idlista = 0
            producto.idprecio = 0
            producto.idalmacen = cbAlmacen.EditValue
            producto.TBStock = TBStock
        Else
            If rgCliente.SelectedIndex = 1 Then
                producto.idlista = 0
                producto.idprecio = 0
            End If
            If rgCliente.SelectedIndex = 0 Then
                producto.idlista = cboAuxiliar.Tabla.Rows(0).Item("idlista")
                producto.idprecio = cboAuxiliar.Tabla.Rows(0).Item("idprecio")
            End If
            producto.idalmacen = cbAlmacen.EditValue
            producto.TBStock = TBStock
        End If

        producto.ShowDialog()
        ' A Tag of "1" marks a confirmed selection; any other value adds nothing.
        If producto.Tag = "1" Then
            Dim cantidad, precio_unitario As Decimal
            For Each rowProducto As DataRow In producto.Filas
                Dim row As DataRow = TB.NewRow()
                row("codigo_producto") = rowProducto.Item("codigo_producto")
                row("precio_unitario") = rowProducto.Item("precio")
                row("precio_publico") = rowProducto.Item("precio")
                cantidad = rowProducto.Item("cantidad")
                row("cantidad") = cantidad
                row("codigo_estado") = "01"
                precio_unitario = rowProducto.Item("precio")
                ' Amounts are derived from the picker's price. Example: price 50, quantity 3 and
                ' 10% discount give importe 150 and descuento 15.
                row("importe") = precio_unitario * cantidad
                row("sku_cliente") = rowProducto.Item("codigo_barras")
                row("producto") = rowProducto.Item("producto")
                row("cantidad_atendida") = 0

                row("flag_inafecto") = rowProducto.Item("flag_inafecto")
                row("porcentaje_descuento") = rowProducto.Item("porc_descuento")
                row("descuento") = (precio_unitario * cantidad) * (rowProducto.Item("porc_descuento") / 100)

                ' Fixed defaults are filled in because preparar reads these columns for every row.
                row("flag_titulo") = "N"
                row("idoferta") = 1
                row("precio_titulo") = 0

                row("obs") = ""

                ' StockDisponible starts from the picker's stock figure until recalcular_stock
                ' overwrites it during the save.
                row("StockDisponible") = rowProducto.Item("stock_fecha")
                row("CODIGO_PADRE") = rowProducto.Item("CODIGO_PADRE")

                ' idempresa is set only under the two consolidated credentials and otherwise stays
                ' DBNull, which preparar turns into 0.
                Select Case General.CredencialSistema
                    Case General.eCredencial.pedidoConsolidados, General.eCredencial.pedidoConsolidadosComercial
                        row("idempresa") = rowProducto.Item("idempresa")
                End Select

                TB.Rows.Add(row)
                TB.AcceptChanges()

            Next

            ' Rebinds the grid and refreshes the summary labels after the new rows are added.
            gcPedido.DataSource = TB
            gvPedido.BestFitColumns()
            actualizaLabels()
        End If
    End Sub

End Class
