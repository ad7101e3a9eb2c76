' Handles the payment options of the quick retail sale form: loyalty points, vouchers (vales),
' coupons and agreement (convenio) discounts, plus posting settlement movements to the central
' office. Most option handlers first uncheck or reset competing controls and then update shared
' form state such as total_vale, puntos_consumidos, TBValesAplicados and the vale_prom_* coupon
' fields. They then re-run Actualizar for each product code in Tabla and usually finish with
' Actualizar_Labels, so line amounts and totals reflect the new state. Vouchers, coupons and
' confirmations are collected through modal dialogs, and a Tag of "1" means the dialog was
' accepted.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Posts one central cash movement for each payment row in Tabla_FPV that references a
    ''' transaction and has a nonzero importe_total. doc is passed to
    ''' Documento_Caja_BL.Listar_CodMovCaja so the movement can point back to the local cash
    ''' movement.
    ''' </summary>
    Public Sub Grabar_Movimiento_Central(doc As String)
        ' The filter keeps only payment rows whose codigo_transaccion_ref is positive; rows with 0
        ' (no referenced transaction) are never posted.
        Dim ctas_x_pagar() As System.Data.DataRow = Tabla_FPV.Select("codigo_transaccion_ref>0")
        If ctas_x_pagar.Length > 0 Then
            For Each row As DataRow In ctas_x_pagar
                If row("importe_total") <> 0 Then
                    ' BE_Central and BECierreCaja are form-level objects reused on every
                    ' iteration, so each pass overwrites the transaction code and the movement
                    ' list before calling NuevoMovimiento_Venta.
                    BE_Central.Codigo_Transaccion = row("codigo_transaccion_ref")
                    Dim Movimientos As New List(Of Documento_Caja_Sede_Central_BE.MovimientoBE)
                    Dim BE_Mov As New Documento_Caja_Sede_Central_BE.MovimientoBE
                    BE_Mov.Movimiento = 1
                    BE_Mov.Fecha = BE.Fecha
                    BE_Mov.Importe = CDec(row("importe"))
                    BE_Mov.Importe_MN = CDec(row("importe"))
                    ' The foreign-currency amount is the local amount divided by the configured
                    ' rate, e.g. importe 370 with tipo_cambio_pos 3.70 gives Importe_ME 100.
                    BE_Mov.Importe_ME = CDec(row("importe") / ConfigurationManager.AppSettings("tipo_cambio_pos"))
                    BE_Mov.Tipo_Cambio = CDec(ConfigurationManager.AppSettings("tipo_cambio_pos"))
                    BE_Mov.Codigo_Transaccion_Ref = 0
                    ' The arguments do not depend on the current row, so every movement posted by
                    ' one call gets the same cash-movement reference. Only the first returned row
                    ' is read.
                    Dim _tabla_cod_caja = Documento_Caja_BL.Listar_CodMovCaja(doc, BE.Codigo_Documento, BE.Flag_pos_manual)
                    ' A positive code links the movement to that local cash movement; anything
                    ' else leaves the reference at 0.
                    If _tabla_cod_caja.Rows(0).Item("codigo_movimiento_caja") > 0 Then
                        BE_Mov.Codigo_Movimiento_Caja_Ref = CInt(_tabla_cod_caja.Rows(0).Item("codigo_movimiento_caja"))
                    Else
                        BE_Mov.Codigo_Movimiento_Caja_Ref = 0
                    End If
                    BE_Mov.Codigo_Moneda = row("codigo_moneda")
                    BE_Mov.Glosa = "CANCELACION POR INTERFASE"
                    BE_Mov.Codigo_Forma_PagoVenta = "006"
                    Movimientos.Add(BE_Mov)
                    ' The closing data is pointed at the central emission point from
                    ' configuration, and its date is taken from the current document.
                    BECierreCaja.Codigo_Punto_Emision = ConfigurationManager.AppSettings("punto_emision_central")
                    BECierreCaja.Fecha = BE.Fecha
                    BE_Central.Movimientos = Movimientos
                    ' The connection string comes from configuration, so the movement is written
                    ' to the central database rather than the local one.
                    Dim flag As Boolean = Documento_Caja_Sede_Central_BL.NuevoMovimiento_Venta(BE_Central, BECierreCaja, ConfigurationManager.AppSettings("conexion_central"))
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Switching currency only changes how totals are displayed, so no line recalculation is
    ''' needed.
    ''' </summary>
    Private Sub rgMoneda_EditValueChanged(sender As Object, e As EventArgs) Handles rgMoneda.EditValueChanged
        Actualizar_Labels()
    End Sub
    ''' <summary>
    ''' Recomputes how many loyalty points to apply when points payment is enabled in configuration
    ''' (flag_pago_puntos = "S"). Any exception is swallowed, so a failed recalculation leaves the
    ''' previous values in place.
    ''' </summary>
    Public Sub ActualizaPagoPuntosGaldabex()
        Try
            If ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then
                If rgPuntos.EditValue = "S" Then
                    ' Requires both a nonzero sale total and an identified card; otherwise the
                    ' applied points are left untouched.
                    If S_Total <> 0 And idtarjeta <> 0 Then
                        Dim valorSumaPuntos As Decimal
                        ' The points already applied are added back to S_Total before halving. For
                        ' example, S_Total 80 with 20 applied gives 100, and half of that is 50.
                        valorSumaPuntos = S_Total + Val(txtPuntosAplicados.EditValue)
                        Dim valorPuntosConDescuento As Decimal
                        valorPuntosConDescuento = (valorSumaPuntos) / 2
                        ' The half-amount is capped at the available points: with 30 available, 30
                        ' are applied; with 60 available, the full 50 are applied.
                        If valorPuntosConDescuento > Val(txtPuntosDisponibles.EditValue) Then
                            puntos_consumidos = Val(txtPuntosDisponibles.Text)
                            txtPuntosAplicados.EditValue = puntos_consumidos
                            BE.PuntosAplicados = txtPuntosAplicados.EditValue
                            Actualizar_Labels()
                        Else
                            puntos_consumidos = valorPuntosConDescuento
                            txtPuntosAplicados.EditValue = puntos_consumidos
                            BE.PuntosAplicados = txtPuntosAplicados.EditValue
                            Actualizar_Labels()
                        End If
                    End If
                Else
                    ' Turning points off clears both the text box and puntos_consumidos before
                    ' totals are redrawn.
                    txtPuntosAplicados.EditValue = 0
                    puntos_consumidos = 0
                    Actualizar_Labels()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub rgPuntos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgPuntos.SelectedIndexChanged
        ActualizaPagoPuntosGaldabex()
    End Sub

    ''' <summary>
    ''' Switches between points mode ("P") and voucher mode ("V"). Each mode resets the manual,
    ''' global and agreement discounts to 0 and recalculates every line.
    ''' </summary>
    Private Sub rgPagaCon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgPagaCon.SelectedIndexChanged
        If rgPagaCon.EditValue = "P" Then
            RadioGroupPromociones.SelectedIndex = 0
            RadioGroupPromociones.Enabled = True
            cbDescuentosGlobales.EditValue = 0
            cbDescuentosGlobales.Visible = True
            cbConvenios.EditValue = 0
            cbConvenios.Visible = True
            txtDsctoPorc.EditValue = 0
            txtDsctoPrecio.EditValue = 0
            RadioGroupPromociones.SelectedIndex = 0
            txtDsctoPrecio.EditValue = 0
            txtDsctoPorc.EditValue = 0
            btnPorcDescuento.Visibility = BarItemVisibility.Always
            btnVale.Visibility = BarItemVisibility.Never

            ' Vouchers do not apply in points mode, so any voucher amount is dropped before lines
            ' are recalculated.
            total_vale = 0
            For Each row As DataRow In Tabla.Rows
                Actualizar(row("codigo_producto"))
            Next
            Actualizar_Labels()

            ' Points are turned on automatically only when a card is identified. If that changes
            ' the selection, rgPuntos_SelectedIndexChanged recalculates the applied points.
            If idtarjeta > 0 Then
                rgPuntos.EditValue = "S"
                labelsPuntos(True)
            End If

        ElseIf rgPagaCon.EditValue = "V" Then
            RadioGroupPromociones.SelectedIndex = 0
            RadioGroupPromociones.Enabled = False
            cbDescuentosGlobales.EditValue = 0
            cbDescuentosGlobales.Visible = False
            cbConvenios.EditValue = 0
            cbConvenios.Visible = False
            txtDsctoPorc.EditValue = 0
            txtDsctoPrecio.EditValue = 0
            btnPorcDescuento.Visibility = BarItemVisibility.Never
            ' In voucher mode points are switched off and hidden. total_vale is kept, so vouchers
            ' chosen earlier still count.
            rgPuntos.EditValue = "N"
            labelsPuntos(False)
            btnVale.Visibility = BarItemVisibility.Always
            For Each row As DataRow In Tabla.Rows
                Actualizar(row("codigo_producto"))
            Next
            Actualizar_Labels()

        End If
    End Sub

    Public Sub labelsPuntos(ByVal sw As Boolean)
        lblPuntosDisponibles.Visible = sw
        txtPuntosDisponibles.Visible = sw
        rgPuntos.Visible = sw
        lblPuntosAplicados.Visible = sw
        txtPuntosAplicados.Visible = sw
    End Sub

    ''' <summary>
    ''' Opens the voucher dialog after checking that a customer other than the configured default
    ''' POS auxiliary is set, that the cart has products and that the product quantity is high
    ''' enough.
    ''' </summary>
    Private Sub btnVale_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles btnVale.CheckedChanged
        ' Vouchers are ignored in points mode and when the item is unchecked.
        If rgPagaCon.EditValue = "P" OrElse Not btnVale.Checked Then
        Else
            btnProducto.Checked = False
            btnVendedor.Checked = False
            btnCliente.Checked = False
            btnCupon.Checked = False
            btnEliminarCupon.Checked = False
            If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar al cliente", "", My.Resources.problema)
                Exit Sub
            End If
            If Tabla.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe ingresar productos", "", My.Resources.problema)
                Exit Sub
            End If
            ' Summing cantidad is safe here because the empty-cart case has already returned.
            Dim cant_prod As Integer = CInt(Tabla.Compute("sum(cantidad)", ""))
            ' Every automatic voucher rule must be met, so the largest cant_min_siembra decides.
            ' With 3 items and minimums of 2 and 5, the sale is denied.
            For Each row As DataRow In TBValesAutomaticos.Rows
                If cant_prod < row.Item("cant_min_siembra") Then
                    AlertControl1.Show(Me, "Denegado", "No cumple requisito", "", My.Resources.problema)
                    Exit Sub
                End If
            Next
            If ConfigurationManager.AppSettings("pc_flag_entre_empresas") Then
            End If

            Dim formulario As New VentaRapidaVale

            ' FlagInicio "N" tells the dialog that vouchers were already applied in this sale.
            If total_vale > 0 Then
                formulario.FlagInicio = "N"
            Else
                formulario.FlagInicio = "S"
            End If
            formulario.idPersona = Aux_Codigo
            ' The voucher amount already applied is added back so the dialog sees the full base,
            ' e.g. 150 plus an applied 50 gives 200.
            formulario.importe_documento = S_Total_Prendas_Vestir + total_vale
            formulario.TBValesAplicados = TBValesAplicados
            formulario.ShowDialog()

            If formulario.Tag = "1" Then
                total_vale = formulario.total_vale
                TBValesAplicados = formulario.TBValesAplicados
                Actualizar_Labels()
            Else
                total_vale = 0
                TBValesAplicados = Nothing
                Actualizar_Labels()
            End If

        End If

    End Sub
    ''' <summary>
    ''' Captures a promotional coupon through the Cupon dialog. The coupon is stored as active but
    ''' not yet applied (vale_prom_aplicado False) before every line is recalculated.
    ''' </summary>
    Private Sub btnCupon_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles btnCupon.CheckedChanged
        If btnCupon.Checked Then
            btnProducto.Checked = False
            btnVendedor.Checked = False
            btnCliente.Checked = False
            btnVale.Checked = False
            btnEliminarCupon.Checked = False
            Dim form As New Cupon()
            form.ShowDialog()
            If form.Tag = "1" Then

                vale_prom_id = form.vale_prom_id
                vale_prom_porc = form.vale_prom_porc
                vale_prom_activo = True
                vale_prom_aplicado = False
                vale_prom_cupon = form.vale_prom_cupon
                For Each row As DataRow In Tabla.Rows
                    Actualizar(row("codigo_producto"))
                Next
                Actualizar_Labels()

                ' Only one coupon can be held at a time: the add button is hidden and the remove
                ' button is shown until the coupon is removed.
                btnEliminarCupon.Visibility = BarItemVisibility.Always
                btnCupon.Visibility = BarItemVisibility.Never

                lblCupon.Text = "Cupón: " + vale_prom_cupon
                lblCupon.Visible = True
            End If
            ' The item works as a push button: unchecking it fires this handler again with Checked
            ' False, which the outer If ignores.
            btnCupon.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Removes the active coupon only after the user confirms. It then clears the active and
    ''' applied flags, recalculates the lines and restores the add-coupon button.
    ''' </summary>
    Private Sub btnEliminarCupon_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles btnEliminarCupon.CheckedChanged
        If btnEliminarCupon.Checked Then
            btnProducto.Checked = False
            btnVendedor.Checked = False
            btnCliente.Checked = False
            btnCupon.Checked = False
            btnVale.Checked = False

            If vale_prom_activo Then
                Dim formconfirmacion As New Mensaje_Confirmacion()
                formconfirmacion.Titulo = "Eliminar Cupón"
                formconfirmacion.Mensaje = "¿Esta seguro que desea eliminar el cupón registrado??"
                formconfirmacion.ShowDialog()
                If formconfirmacion.Tag = "1" Then
                    If formconfirmacion.Respuesta Then
                        vale_prom_activo = False
                        vale_prom_aplicado = False

                        For Each row As DataRow In Tabla.Rows
                            Actualizar(row("codigo_producto"))
                        Next
                        Actualizar_Labels()

                        btnEliminarCupon.Visibility = BarItemVisibility.Never
                        btnCupon.Visibility = BarItemVisibility.Always

                        lblCupon.Text = ""
                        lblCupon.Visible = False

                        Dim mensaje As New MensajeSimple

                        mensaje.Titulo = "Eliminar Cupón"
                        mensaje.Mensaje = "Se ha quitado el cupón en la venta"
                        mensaje.ShowDialog()
                    End If
                End If
            End If
            ' As with btnCupon, the item is unchecked so the next click fires the handler again.
            btnEliminarCupon.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Reapplies the agreement discount chosen in cbConvenios. It first restores the grouped table
    ''' and clears the manual and global discounts, then recalculates each line and rebinds the
    ''' grid.
    ''' </summary>
    Private Sub cbConvenios_EditValueChanged(sender As Object, e As EventArgs) Handles cbConvenios.EditValueChanged
        If Aux_Codigo = "79637" Then
            If cbConvenios.EditValue <> 0 Then
                Dim advertencia As New MensajeSimple

                advertencia.Titulo = "DESCUENTO NO APLICABLE"
                advertencia.Mensaje = "El descuento por Convenio solamente aplica para clientes registrados"
                advertencia.ShowDialog()
            End If

                ' Starts again from TablaAgrupada so earlier discount edits do not carry over,
                ' then writes the recalculated table back to it.
                Tabla = TablaAgrupada
                estadoDsctGlobal = True

                txtDsctoPrecio.EditValue = 0
                txtDsctoPorc.EditValue = 0
                TBDsctoGlobal.Clear()
                tmpTBDsctoGlobal.Clear()
                For Each row As DataRow In Tabla.Rows
                    Actualizar(row("codigo_producto"))
                Next
                TablaAgrupada = Tabla
                GridControl1.DataSource = Tabla
                GridView2.RefreshData()
                GridView2.BestFitColumns()
                Validar_Panel_Producto(False, 0)
        Else

        ' If any ticket count exceeds the promotion maximum, the agreement is reset to 0 and
        ' nothing is recalculated.
        If CantidadTickes.Any(AddressOf ExcedeMaximoTickets) Then

            Dim Mensaje As New MensajeSimple()
            Mensaje.Titulo = ""
            Mensaje.Mensaje = "La cantidad de Tickets excede la cantidad máxima de la promoción de descuento: " & cbConvenios.Text
            Mensaje.ShowDialog()
            cbConvenios.EditValue = 0
            Exit Sub
        End If

        ' A value of -1 marks the percentage discount as not edited by hand, so Actualizar can use
        ' the agreement percentage.
        porc_descuento_editado = -1

            Tabla = TablaAgrupada
            estadoDsctGlobal = True

            txtDsctoPrecio.EditValue = 0
            txtDsctoPorc.EditValue = 0
            TBDsctoGlobal.Clear()
            tmpTBDsctoGlobal.Clear()
            For Each row As DataRow In Tabla.Rows
                Actualizar(row("codigo_producto"))
            Next
            TablaAgrupada = Tabla
            ' M-for-N promotions are applied after the per-line recalculation and before the grid
            ' is rebound, so the grid shows their result.
            PromocionesMxN()
            GridControl1.DataSource = Tabla
            GridView2.RefreshData()
            GridView2.BestFitColumns()
            Validar_Panel_Producto(False, 0)

        End If

        ' Each agreement change leaves the promotions selector on its first option.
        RadioGroupPromociones.SelectedIndex = 0
    End Sub

End Class
