' Computes line and document totals for the consignment grid table TB, checks the header and
' lines, then saves the document as a new or updated consignment. Grabar drives the flow: it
' commits the grid edit, runs Actualizar_Labels, runs Validar_Cabecera, checks each line, asks for
' confirmation, and then calls Grabar_Venta, which calls Grabar_Kardex to fill the shared
' BE_Kardex. BE_Kardex then goes to Kardex_BL.NuevaConsignacion when _Id_Registro is 0, and to
' ActualizaConsignacion otherwise. Actualizar_Labels writes the amounts back into TB's rows, and
' Grabar_Kardex copies them from there, so it must run first.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid

Partial Public Class ConsignacionEdit
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Declaracion de variables "

#End Region

#Region " Actualizar Labels "

    ''' <summary>
    ''' Recomputes every row's subtotal, discount, tax and total in TB. It also rebuilds the
    ''' form-level SubTotal, TotalPU, Impuesto, Descuento and Inafecto accumulators and shows them
    ''' in the summary editors.
    ''' </summary>
    Sub Actualizar_Labels()
        ' Declared once, outside the row loop, so a row whose unit has no non-default presentation
        ' keeps the factor left by an earlier row.
        Dim conversion As Integer

        ' The accumulators are reset on each call, so the method can be rerun after any edit
        ' without counting rows twice.
        SubTotal = 0
        TotalPU = 0
        Impuesto = 0
        Descuento = 0
        Inafecto = 0
        Total = 0

        Dim drRow2 As DataRow
        For Each drRow2 In TB.Rows

            If General.CredencialSistema = 111 Then

                TBPresentaciones = TelviZo.BusinessLogic.Unidad_Medida_BL.ListaDetalles(drRow2("codigo_unimed"))
                If TBPresentaciones.Rows.Count > 0 Then
                    Dim drRow3 As DataRow
                    For Each drRow3 In TBPresentaciones.Rows
                        If drRow3("flag_predeterminado") <> "S" Then
                            ' When several presentations are not marked as default, the last one
                            ' read wins.
                            conversion = drRow3("factor_alm_multiplica_por")
                        End If
                    Next
                End If

                ' Under credential 111 the price is divided by the presentation factor first.
                ' Example: quantity 10, price 50, factor 5 and 10% discount give a unit price of
                ' 10 less 1, so the subtotal is 90 and the discount is 10.
                drRow2("importe_subtotal") = drRow2("cantidad") * ((drRow2("precio_unitario") / conversion) - ((drRow2("porc_descuento") / 100) * (drRow2("precio_unitario") / conversion)))
                drRow2("descuento") = drRow2("cantidad") * ((drRow2("porc_descuento") / 100) * (drRow2("precio_unitario") / conversion))
            Else

                ' Example: quantity 2, price 100 and 10% discount give a subtotal of 200 - 20 =
                ' 180 and a discount of 20.
                drRow2("importe_subtotal") = (drRow2("cantidad") * drRow2("precio_unitario")) - ((drRow2("porc_descuento") / 100) * (drRow2("cantidad") * drRow2("precio_unitario")))
                drRow2("descuento") = ((drRow2("porc_descuento") / 100) * (drRow2("cantidad") * drRow2("precio_unitario")))
            End If


            ' Exempt rows carry no tax, and their total equals their subtotal.
            If drRow2("flag_inafecto") = "S" Then
                drRow2("importe_impuesto") = 0.0
                drRow2("importe_total") = drRow2("importe_subtotal")
            Else
                If chIncluyeIGV.Checked Then
                    ' The price already includes tax, so the tax is taken out of it. At 18%, a
                    ' subtotal of 118 becomes 100 with a tax of 18 and a total of 118.
                    drRow2("importe_impuesto") = drRow2("importe_subtotal") - (drRow2("importe_subtotal") / (1 + (cbIGV.EditValue / 100)))
                    drRow2("importe_subtotal") = drRow2("importe_subtotal") / (1 + (cbIGV.EditValue / 100))
                    drRow2("importe_total") = drRow2("importe_subtotal") + drRow2("importe_impuesto")
                Else
                    ' The price excludes tax, so the tax is added on top. At 18%, a subtotal of
                    ' 100 gets a tax of 18 and a total of 118.
                    drRow2("importe_impuesto") = (drRow2("importe_subtotal") * (1 + (cbIGV.EditValue / 100))) - drRow2("importe_subtotal")
                    drRow2("importe_total") = drRow2("importe_subtotal") + drRow2("importe_impuesto")
                End If

            End If


            SubTotal = SubTotal + drRow2("importe_subtotal")
            ' TotalPU is the gross amount, quantity times price, before any discount, presentation
            ' factor or tax.
            TotalPU = TotalPU + (drRow2("cantidad") * drRow2("precio_unitario"))
            Descuento = Descuento + drRow2("descuento")
            If drRow2("flag_inafecto") = "S" Then
                Impuesto = Impuesto + 0.0
                ' Exempt subtotals are summed apart so they can be left out of the taxable base
                ' below.
                Inafecto = Inafecto + drRow2("importe_subtotal")
            Else
                If chIncluyeIGV.Checked Then
                    Impuesto = Impuesto + (drRow2("importe_subtotal") - (drRow2("importe_subtotal") / (1 + (cbIGV.EditValue / 100))))
                Else
                    Impuesto = Impuesto + ((drRow2("importe_subtotal") * (1 + (cbIGV.EditValue / 100))) - drRow2("importe_subtotal"))
                End If

                Inafecto = Inafecto + 0.0
            End If

        Next

        ' The tax shown is recomputed here from the taxed SubTotal (less the exempt rows) less the global
        ' discount, replacing the per-row sum built in the loop. Example: 1000 less 100 at 18% gives 162.
        Impuesto = (SubTotal - Inafecto - txtDescuentoGlobal.EditValue) * (cbIGV.EditValue / 100)

        If chIncluyeIGV.Checked Then
            ' The shown subtotal drops both the global discount and the exempt amount, while the
            ' total keeps the exempt amount. Example: SubTotal 1000, exempt 100, no global
            ' discount, 18%: the shown subtotal is 900, the tax is 162 and the total is 1162.
            txtSubTotal.EditValue = SubTotal - txtDescuentoGlobal.EditValue - Inafecto
            txtTotal.EditValue = (SubTotal - txtDescuentoGlobal.EditValue) + Impuesto
        Else
            txtSubTotal.EditValue = SubTotal - txtDescuentoGlobal.EditValue - Inafecto
            txtTotal.EditValue = (SubTotal - txtDescuentoGlobal.EditValue) + Impuesto
        End If

        txtInafecto.EditValue = Inafecto
        txtDescuento.EditValue = Descuento
        txtImpuesto.EditValue = Impuesto

    End Sub

#End Region

#Region " Grabar Documento "

    ''' <summary>
    ''' Only delegates to Grabar_Kardex, which leaves the document in BE_Kardex for Grabar to send.
    ''' </summary>
    Sub Grabar_Venta()
        Grabar_Kardex()
    End Sub

    ''' <summary>
    ''' Fills the header of the shared BE_Kardex from the form controls and fixes the document code
    ''' at "008". It then rebuilds its detail list from TB, so TB's amounts must already be
    ''' computed.
    ''' </summary>
    Sub Grabar_Kardex()
        BE_Kardex.IdKardex = IdKardex
        BE_Kardex.IdAlmacen = busAlmacen.EditValue
        ' The audit id is looked up from the current IdKardex, so updating an existing record
        ' keeps its audit link.
        BE_Kardex.IdAuditoria = Kardex_BL.Obtener_IdAuditoria(IdKardex)
        BE_Kardex.Codigo_forpag = cbFormaPago.EditValue
        BE_Kardex.Codigo_Documento = "008"
        BE_Kardex.Fecha = deFechaEmision.EditValue
        BE_Kardex.Fecha_traslado = deFechaEmision.EditValue
        BE_Kardex.Tipo_Cambio_Almacen = txtTipoCambio.EditValue
        BE_Kardex.Tipo_Persona = 1
        BE_Kardex.IdPersona = busCliente.Codigo
        BE_Kardex.Nombre = ""
        BE_Kardex.Glosa = txtObs.EditValue
        BE_Kardex.IdMovimiento = Almacen_Movimiento_BL.buscaMovimento("flag_consignacion", "S", "S")
        BE_Kardex.Codigo_Moneda = cbMoneda.EditValue
        BE_Kardex.Codigo_Documento_Factura = ""
        BE_Kardex.Numero_Documento_Factura = ""
        BE_Kardex.Codigo_Transportista = 0
        BE_Kardex.Idvendedor = cboVendedor.Codigo
        BE_Kardex.flag_precio_imponible = chIncluyeIGV.EditValue
        ' The distribution order chosen (under SysJalneLin the finder asks for one), by which the order lists the consignment.
        If busProyecto.TipoBusqueda = General.eBusqueda_Nuevo.orden_distribucion Then BE_Kardex.Iddistribucion = busProyecto.Codigo

        Dim i As Integer = 0
        ' Rows with an empty product code, such as a blank grid line, are left out of the saved
        ' details.
        Dim drRows() As DataRow = TB.Select("codigo_producto<>''")
        Dim _detalle_be As Kardex_BE.DetalleBE
        Dim _detalles As New List(Of Kardex_BE.DetalleBE)
        For Each drRow2 As DataRow In drRows
            _detalle_be = New Kardex_BE.DetalleBE()
            ' Sequence numbers run 1, 2, 3 in the order the rows are selected, with no gaps from
            ' skipped rows.
            i = i + 1
            _detalle_be.Secuencia = i
            _detalle_be.Codigo_Producto = drRow2("codigo_producto")
            ' Quantity and price pass through Format with five decimals before they are stored.
            _detalle_be.Cantidad = Format(drRow2("cantidad"), "n5")
            _detalle_be.Precio_Unitario = Format(drRow2("precio_unitario"), "n5")
            _detalle_be.Porc_descuento = drRow2("porc_descuento")
            _detalle_be.Importe_subtotal = drRow2("importe_subtotal")
            _detalle_be.Importe_impuesto = drRow2("importe_impuesto")
            _detalle_be.Importe_total = drRow2("importe_total")
            _detalle_be.Flag_inafecto = drRow2("flag_inafecto")
            ' The goods leave at their average cost in the warehouse, in soles and in dollars, as a parte's lines do.
            _detalle_be.Costo_Movimiento = Kardex_BL.buscarCostoPorProducto(drRow2("codigo_producto"), busAlmacen.EditValue) * _detalle_be.Cantidad
            ' Each cost is a unit cost for the product in the chosen warehouse times the quantity,
            ' so quantity 4 at a cost of 2.5 gives 10.
            _detalle_be.Costo_MovimientoD = Kardex_BL.buscarCostoPorProductoMoneda(drRow2("codigo_producto"), busAlmacen.EditValue, "002") * _detalle_be.Cantidad
            _detalle_be.Codigo_UniMed = Trim(drRow2("codigo_unimed"))
            _detalle_be.Partida = ""
            _detalle_be.IdOrden = 0
            _detalle_be.Cantidad_Atendida_Orden_Compra = 0
            _detalle_be.IdRequerimiento = 0
            _detalle_be.Cantidad_Atendida_Requerimiento = 0
            ' A line not tied to a guide has a null idguia, which is stored as 0.
            _detalle_be.Idguia = IIf(IsDBNull(drRow2("idguia")), 0, drRow2("idguia"))

            _detalles.Add(_detalle_be)
        Next
        BE_Kardex.Detalles = _detalles
    End Sub

    ''' <summary>
    ''' Checks the header fields in a fixed order and stops at the first failure. It shows an alert
    ''' and moves focus to the offending control, returning True only when all checks pass.
    ''' </summary>
    Function Validar_Cabecera() As Boolean
        txtObs.Focus()
        If busCliente.Codigo = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Falta elegir el Cliente", "", My.Resources.problema)
            busCliente.Focus()
            Return False
        End If
        If cbMoneda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Falta elegir la Moneda", "", My.Resources.problema)
            cbMoneda.Focus()
            Return False
        End If
        If txtNumero.EditValue = 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Falta ingresar el Numero del Documento", "", My.Resources.problema)
            txtNumero.Focus()
            Return False
        End If
        ' The project or distribution-order finder is required only while it is visible. The
        ' message shown depends on the credential.
        If busProyecto.Visible And busProyecto.Codigo = Nothing Then
            If General.CredencialSistema = 111 Then
                AlertControl1.Show(Me, "Proceso denegado", "Falta elegir una OD.", "", My.Resources.problema)
            Else
                AlertControl1.Show(Me, "Proceso denegado", "Falta elegir el Proyecto", "", My.Resources.problema)
            End If
            busProyecto.Focus()
            Return False
        End If

        If cbFormaPago.EditValue = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Falta elegir la Forma de Pago", "", My.Resources.problema)
            cbFormaPago.Focus()
            Return False
        End If
        ' The due date may equal the issue date, but it may not fall before it. Times of day are
        ' ignored.
        If CDate(deFechaVencimiento.EditValue).Date < CDate(deFechaEmision.EditValue).Date Then
            AlertControl1.Show(Me, "Proceso denegado", "La Fecha de Vencimiento no puede ser menor a la Fecha de Emision", "", My.Resources.problema)
            deFechaVencimiento.Focus()
            Return False
        End If
        If txtTipoCambio.EditValue = Nothing Then
            AlertControl1.Show(Me, "Proceso denegado", "Falta ingresar el Tipo de Cambio", "", My.Resources.problema)
            txtTipoCambio.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' The entry point for saving. Any exception along the way ends in one generic alert that
    ''' carries the exception message.
    ''' </summary>
    Sub Grabar()

        Try
            ' Commits the grid's pending cell edit so the recomputed totals and the checks see it.
            gvPrincipal.UpdateCurrentRow()
            Actualizar_Labels()
            txtObs.Focus()
            If Not Validar_Cabecera() Then
                Return
            End If

            ' With no rows at all, nothing is saved. A line with zero quantity or zero price also
            ' stops the save at that line.
            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los detalles para realizar el Doc. Venta", "error", My.Resources.problema)
                Return
            End If

            For Each row As DataRow In TB.Rows
                If row("cantidad") = 0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese la Cantidad", "error", My.Resources.problema)
                    Return
                End If

                If row("precio_unitario") = 0 Then
                    AlertControl1.Show(Me, "Error", "Ingrese el Precio Unitario", "error", My.Resources.problema)
                    Return
                End If
            Next

            Dim Msgbox As New Mensaje_Confirmacion
            Msgbox.Titulo = "Doc. Consignación"
            Msgbox.Mensaje = "¿Desea grabar la Consignación?"
            Msgbox.ShowDialog()
            ' The save runs only when the confirmation dialog's Tag is "1" and its answer is yes.
            ' Any other result leaves the form unchanged.
            If Msgbox.Tag = "1" Then
                If Msgbox.Respuesta = True Then

                    Grabar_Venta()

                    If _Id_Registro = 0 Then
                        Dim idRegistro As Integer = Kardex_BL.NuevaConsignacion(BE_Kardex)
                        If idRegistro > 0 Then
                            AlertControl1.Show(Me, "Nuevo Doc. Venta", "Se grabo la Consignación", "", My.Resources.ok)
                            ' Keeping the returned id means that a later save on the same form
                            ' takes the update path.
                            _Id_Registro = idRegistro

                            ' Inicio runs only after a successful insert or update. A failed save
                            ' leaves the entered data in place.
                            Inicio()
                        Else
                            AlertControl1.Show(Me, "Error", "No se grabo el Doc. Venta", "error", My.Resources.problema)
                        End If
                    Else
                        If Kardex_BL.ActualizaConsignacion(BE_Kardex) Then
                            AlertControl1.Show(Me, "Doc. Venta Actualizada", "Se actualizo el Doc. Venta", "Ok", My.Resources.ok)

                            Inicio()
                        Else
                            AlertControl1.Show(Me, "Error", "No se actualizo el Doc. Venta", "error", My.Resources.problema)
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Fills txtNumero with the next warehouse number, but only for a new record. Code "007" asks
    ''' with "E" and "008" asks with "S", while "005" leaves the number as it is.
    ''' </summary>
    Sub buscaCorrelativo()

        Select Case _codigo_documento
            Case "005"
            Case "007"
                If Id_Registro = 0 Then
                    txtNumero.EditValue = Almacen_BL.Obtener_Numero_Documento("E", busAlmacen.EditValue)
                End If
            Case "008"
                If Id_Registro = 0 Then
                    txtNumero.EditValue = Almacen_BL.Obtener_Numero_Documento("S", busAlmacen.EditValue)
                End If
        End Select

    End Sub

#End Region

#Region " Grabar Voucher "

    Sub Grabar_Voucher()
    End Sub

#End Region


End Class
