' Fills the sales entity BE from the form's controls and lookup tables, and fills the inventory
' entity BE_Kardex when the sale affects stock. Grabar_Venta sets the header fields first, then
' calls Grabar_Kardex, clears BE_Vou and calls movimientoDocumento, and last turns each row of TB
' into a sale detail line. Both methods read the same form state and the shared TB grid table.
' Grabar_Kardex depends on chAfectaInventario in the same way as the header's IdAlmacen.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class Tran_Documento_Venta_Edit
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Copies every header field into BE. Several values come from row 0 of a lookup's Tabla, so a
    ''' document, a customer and, when one is used, a reference document must already be selected.
    ''' </summary>
    Public Sub Grabar_Venta()
        BE.IdTransaccion = _Id_Registro
        BE.IdAuditoria = IdAuditoria
        BE.IdVoucher = IdVoucher

        BE.Codigo_Documento = busDocumento.Codigo
        BE.Codigo_Documento_SUNAT = busDocumento.Tabla.Rows(0).Item("codigo_sunat")
        BE.Numero_Serie = cbSerie.EditValue
        BE.Numero_Establecimiento = 0
        BE.Numero_Punto_Emision = 0
        BE.Autorizacion = ""

        BE.Numero_Documento = txtNumero.EditValue
        BE.Fecha_Documento = deFechaEmision.EditValue
        BE.Tipo_Persona = 1
        BE.IdPersona = busCliente.Codigo
        BE.Fecha_Vencimiento = deFechaVencimiento.EditValue
        BE.Fecha_Entrega = deFechaEmision.EditValue
        BE.Codigo_ForPag = cbFormaPago.EditValue
        BE.Codigo_Moneda = cbMoneda.EditValue
        ' Finds the chosen currency's row in TBMonedas to get its SUNAT code. Codigo_Moneda_SUNAT
        ' is only assigned when that column has a value, so otherwise it keeps whatever BE already
        ' held.
        Dim rowoneda = TBMonedas.Select("codigo_moneda='" & cbMoneda.EditValue & "'").FirstOrDefault
        If (rowoneda("codigo_sunat") <> Nothing) Then
            BE.Codigo_Moneda_SUNAT = rowoneda("codigo_sunat").ToString()
        End If
        BE.Glosa = txtObs.EditValue
        BE.Importe_Descuento = txtDescuentoGlobal.EditValue
        BE.Flag_consignacion = chkConsignacion.EditValue
        BE.FlagVentaInafecta = chkVentaInafecta.EditValue
        BE.FlagTransferenciaGratuita = chkTransferenciaGratuita.EditValue
        BE.IdDistribucion = cboOrdenDistribucion.Codigo
        BE.IdProyecto = busProyecto.Codigo
        BE.Codigo_motivo = cboMotivo.EditValue
        BE.flag_contra_guia = cboMotivo.GetColumnValue("FLAG_CONTRA_GUIA")
        ' When the selected motive has no IDTIPOVENTA, the sale type falls back to 1.
        BE.idtipoventa = IIf(cboMotivo.GetColumnValue("IDTIPOVENTA") = Nothing, 1, cboMotivo.GetColumnValue("IDTIPOVENTA"))
        BE.Idmovimiento = cbMovimiento.EditValue
        BE.idpromocion = rgPromociones.EditValue
        ' The branch comes from the application config key "idsucursal", not from the form.
        BE.IdSucursal = System.Configuration.ConfigurationManager.AppSettings("idsucursal")

        ' Called before the amounts below are read, so the totals copied into BE are the values
        ' after this call.
        Actualizar_Labels()

        BE.Tipo_Cambio = txtTipoCambio.EditValue
        BE.Porc_Impuesto = cbIGV.EditValue
        ' Format with "n" gives a culture-formatted string with group separators and, by default,
        ' two decimals. For example, 1234.567 becomes "1,234.57" in an en-US culture. That string
        ' is then converted back to the property's type.
        BE.Importe_SubTotal = Format(txtSubTotal.EditValue, "n")
        BE.Importe_Inafecto = Format(txtInafecto.EditValue, "n")
        BE.Importe_Descuento = txtDescuentoGlobal.EditValue
        BE.Importe_IGV = Format(txtImpuesto.EditValue, "n")
        BE.Importe_Total = Format(txtTotal.EditValue, "n")

        ' Fixed values for a normal sale that is not a POS or staff sale.
        BE.Flag_Venta_Personal = "N"
        BE.Flag_Pos = "N"
        BE.Flag_Pos_Manual = "N"
        BE.Codigo_Documento_Pos = ""

        ' Customer data comes from row 0 of the customer lookup. The same address fills both
        ' Direccion and Direccion_Entrega, and numero_identidad fills both Identidad and
        ' RucCliente.
        BE.Nombre = busCliente.Descripcion
        BE.Identidad = busCliente.Tabla.Rows(0).Item("numero_identidad")
        BE.Tipo_Identidad_Sunat = busCliente.Tabla.Rows(0).Item("codigo_sunat")
        BE.Telefono = busCliente.Tabla.Rows(0).Item("telefono")
        BE.Correo_Electronico = busCliente.Tabla.Rows(0).Item("email1")
        BE.Direccion = busCliente.Tabla.Rows(0).Item("direccion")
        BE.Direccion_Entrega = busCliente.Tabla.Rows(0).Item("direccion")
        BE.RucCliente = busCliente.Tabla.Rows(0).Item("numero_identidad")
        BE.Flag_Precio_Imponible = chIncluyeIGV.EditValue
        BE.Flag_Afecta_Inventario = chAfectaInventario.EditValue

        BE.modo_impresion = rgImpresion.EditValue
        BE.Referencia = Trim(txtOC.EditValue)

        'Valor del almacen debe adecuarse para pasar un detalle por documento pues , no es lo mismo que se afecte o no
        If chAfectaInventario.EditValue = "S" Then
            BE.IdAlmacen = busAlmacen.EditValue
        Else
            ' With stock not affected, the header carries warehouse 0, which matches Grabar_Kardex
            ' leaving BE_Kardex unfilled.
            BE.IdAlmacen = 0
        End If
        BE.Flag_IGV_Diferido = chIgvDiferido.EditValue
        ' Empty perception fields become 0.0.
        BE.porc_percepcion = IIf(txtPorcPercepcion.EditValue = Nothing, 0.0, txtPorcPercepcion.EditValue)
        BE.importe_percepcion = IIf(txtImportePercepcion.EditValue = Nothing, 0.0, txtImportePercepcion.EditValue)

        ' A reference document is kept only for credit or debit note types that have a reference
        ' code. A code of "0" also counts as no reference. For example, flag_notacredito "S" with
        ' Codigo "0" leaves Documento_Referencia as "" and IdTransaccion_Origen as 0.
        If (busDocumento.Tabla.Rows(0).Item("flag_notacredito") = "S" Or busDocumento.Tabla.Rows(0).Item("flag_notadebito") = "S") And busDocRef.Codigo <> Nothing Then

            If busDocRef.Codigo = Nothing Or busDocRef.Codigo = "0" Then
                BE.Documento_Referencia = ""
                BE.IdTransaccion_Origen = 0
            Else
                BE.Documento_Referencia = busDocRef.Tabla.Rows(0).Item("doc")
                BE.IdTransaccion_Origen = busDocRef.Tabla.Rows(0).Item("idtransaccion")
                BE.Codigo_Documento_Referencia_SUNAT = busDocRef.Tabla.Rows(0).Item("codigo_sunat")
            End If

        Else
            BE.Documento_Referencia = ""
            BE.IdTransaccion_Origen = 0
        End If

        BE.IdVendedor = cboVendedor.Codigo
        ' The kardex entity is filled before the sale details are built, and BE_Vou is cleared
        ' right before movimientoDocumento runs.
        Grabar_Kardex()
        BE_Vou = Nothing : movimientoDocumento()

        Dim i As Integer = 0

        Dim listaDetalles As New List(Of Documento_Transaccion_BE.DetalleBE)

        ' Every TB row becomes a detail, including rows with a blank product code. Sequences run
        ' 1, 2, 3 and so on in table order.
        For Each row As DataRow In TB.Rows
            Dim det As New Documento_Transaccion_BE.DetalleBE

            i += 1
            det.Secuencia = i
            det.Codigo_Producto = Trim(row.Item("codigo_producto"))
            det.Cantidad = Format(row.Item("cantidad"), "n4")
            ' DBNull price, discount and flag columns fall back to 0 or "N".
            det.Precio_Unitario = IIf(IsDBNull(row.Item("precio_unitario")), 0, row.Item("precio_unitario"))
            det.Porc_Descuento = IIf(IsDBNull(row.Item("porc_descuento")), 0, row.Item("porc_descuento"))
            det.Codigo_UniMed = row.Item("codigo_unimed")
            det.Codigo_UniMed_SUNAT = row.Item("codigo_unimed_sunat")
            det.Producto = row.Item("producto")
            det.Flag_Inafecto = IIf(IsDBNull(row.Item("flag_inafecto")), "N", row.Item("flag_inafecto"))
            det.Anio_Afiliado = 0
            det.Mes_Afiliado = 0
            det.Placa_Afiliado = ""
            det.Cuenta = Trim(row.Item("cuenta"))
            det.Partida = Trim(row.Item("partida"))
            det.Codigo_Concepto = row.Item("codigo_concepto")
            det.Cantidad_Regalo = 0.0
            ' The report quantity repeats the quantity, and both the public and gross prices
            ' repeat the unit price.
            det.Cantidad_Reporte = Format(row.Item("cantidad"), "n4")
            det.Precio_Publico = Format(row.Item("precio_unitario"), "n")
            det.Precio_Bruto = Format(row.Item("precio_unitario"), "n")
            ' Val turns a blank or non-numeric warehouse into 0. Each line takes the selected
            ' warehouse even when the header's IdAlmacen was set to 0.
            det.IdAlmacen = Val(busAlmacen.EditValue)
            det.Porc_Impuesto = cbIGV.EditValue
            det.Importe_SubTotal = Format(row.Item("importe_subtotal"), "n")
            det.Descuento = Format(row.Item("descuento"), "n")
            det.Importe_Impuesto = Format(row.Item("importe_impuesto"), "n")
            det.Importe_Total = Format(row.Item("importe_total"), "n")
            det.Glosa = row.Item("glosa")
            det.idkardex = IIf(IsDBNull(row.Item("idkardex")), 0, row.Item("idkardex"))
            det.Flag_Titulo = IIf(IsDBNull(row.Item("flag_titulo")), "N", row.Item("flag_titulo"))
            det.Precio_Titulo = IIf(IsDBNull(row.Item("precio_titulo")), 0, row.Item("precio_titulo"))
            det.flag_promocion = IIf(IsDBNull(row.Item("flag_promocion")), "N", row.Item("flag_promocion"))

            listaDetalles.Add(det)
        Next row

        ' Assigns the list of detail lines to BE as a whole, replacing any earlier details.
        BE.Detalles = listaDetalles

    End Sub

    ''' <summary>
    ''' Does work only when chAfectaInventario is "S". Otherwise BE_Kardex is left exactly as it
    ''' was.
    ''' </summary>
    Public Sub Grabar_Kardex()
        If chAfectaInventario.EditValue = "S" Then
            BE_Kardex.IdKardex = IdKardex

            BE_Kardex.IdAlmacen = busAlmacen.EditValue
            ' The audit id is read back through Kardex_BL for the current IdKardex, not taken from
            ' the form.
            BE_Kardex.IdAuditoria = Kardex_BL.Obtener_IdAuditoria(IdKardex)
            BE_Kardex.Codigo_Documento = rgDocumentoAlmacen.EditValue
            BE_Kardex.Numero_Documento = txtNumeroDocumentoAlmacen.EditValue
            ' A series is sent only for warehouse document "005". Every other document type gets
            ' series 0.
            BE_Kardex.Numero_Serie = IIf(rgDocumentoAlmacen.EditValue = "005", cboSeriesAlmacen.EditValue, 0)
            BE_Kardex.Fecha = deFechaEmision.EditValue
            BE_Kardex.Tipo_Cambio_Almacen = txtTipoCambio.EditValue
            BE_Kardex.Tipo_Persona = 1
            BE_Kardex.IdPersona = busCliente.Codigo
            BE_Kardex.Nombre = ""
            BE_Kardex.Glosa = txtObs.EditValue
            BE_Kardex.IdMovimiento = cbMovimiento.EditValue
            BE_Kardex.Codigo_Moneda = cbMoneda.EditValue
            BE_Kardex.Codigo_Documento_Factura = ""
            BE_Kardex.Numero_Documento_Factura = ""
            BE_Kardex.Codigo_Transportista = 0
            BE_Kardex.Fecha_traslado = deFechaEmision.EditValue

            Dim i As Integer = 0
            Dim listaDetalles As New List(Of Kardex_BE.DetalleBE)

            ' Only rows with a product code go to the kardex, and the numbering restarts here. For
            ' example, rows A, blank, B get sale sequences 1, 2, 3 but kardex sequences 1, 2.
            Dim rows() As DataRow = TB.Select("codigo_producto<>''")

            For Each row As DataRow In rows
                Dim det As New Kardex_BE.DetalleBE

                i += 1
                det.Secuencia = i
                det.Codigo_Producto = row.Item("codigo_producto")
                det.Cantidad = Format(row.Item("cantidad"), "n4")
                det.Precio_Unitario = Format(row.Item("precio_unitario"), "n")
                ' Costs and the purchase order and requirement links are all sent as zero.
                det.Costo_Movimiento = 0.0
                det.Costo_MovimientoD = 0.0
                det.Codigo_UniMed = Trim(row.Item("codigo_unimed"))
                det.Partida = ""
                det.IdOrden = 0
                det.Cantidad_Atendida_Orden_Compra = 0.0
                det.IdRequerimiento = 0
                det.Cantidad_Atendida_Requerimiento = 0.0
                listaDetalles.Add(det)
            Next row
            BE_Kardex.Detalles = listaDetalles

        End If
    End Sub


End Class
