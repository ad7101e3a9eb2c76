' Handles the payment options of the quick retail sale form: loyalty points, vouchers, discount
' coupons, agreement discounts, and posting referenced payment rows to a central cash ledger.
' Event handlers for radio groups and toolbar toggles change shared form state such as total_vale,
' TBValesAplicados, the vale_prom_* coupon fields and puntos_consumidos. They then run Actualizar
' for every product code in Tabla and redraw totals through Actualizar_Labels. rgPagaCon picks the
' mode: "P" enables promotions, discounts and points, and "V" hides them and offers vouchers.
' Grabar_Movimiento_Central reads Tabla_FPV and posts through the connection and exchange-rate
' settings in the application config.
Imports TelviZo.BusinessLogic 'Capa de acceso a datos
Imports TelviZo.BusinessEntities 'Entidades del sistema
Imports System.Configuration
Imports DevExpress.XtraBars


Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' For each payment row with a positive codigo_transaccion_ref and a nonzero importe_total,
    ''' builds a one-item movement list and sends it through NuevoMovimiento_Venta on the central
    ''' connection. BE_Central and BECierreCaja are shared fields, so each pass overwrites
    ''' Codigo_Transaccion and Movimientos before its call. doc is the key used to look up the local
    ''' cash movement.
    ''' </summary>
    Public Sub Grabar_Movimiento_Central(ByVal doc As String)
        '--------- BCP COBRO VENTAS ----------
        Dim Filas_BCP() = Tabla_FPV.Select("codigo_transaccion_ref>0")
        If Filas_BCP.Length > 0 Then
            For Each row_foma_pago In Filas_BCP
                ' The zero check uses importe_total, while the amounts posted below come from the
                ' importe column.
                If row_foma_pago("importe_total") <> 0.0 Then
                    'grabar en central
                    BE_Central.Codigo_Transaccion = row_foma_pago("codigo_transaccion_ref") 'importante

                    Dim lista_mov As New List(Of Documento_Caja_Sede_Central_BE.MovimientoBE)
                    Dim mov As New Documento_Caja_Sede_Central_BE.MovimientoBE()
                    mov.Movimiento = 1
                    mov.Fecha = BE.Fecha
                    mov.Importe = row_foma_pago("importe") 'Todo en soles
                    mov.Importe_MN = row_foma_pago("importe") 'Importe que cancela en soles

                    ' Worked example: importe 100 with tipo_cambio_pos 3.5 gives Importe_ME of
                    ' about 28.57. The setting is a string converted implicitly, so a missing or
                    ' non-numeric value fails here.
                    mov.Importe_ME = row_foma_pago("importe") / ConfigurationManager.AppSettings("tipo_cambio_pos") 'Convierto las sole a dolares
                    mov.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio_pos")
                    mov.Codigo_Transaccion_Ref = 0 'Pendiente pero se actualiza luego de grabar el documento

                    ' Rows(0) requires the lookup to return at least one row. When the first
                    ' movement code is zero or negative, the reference stays 0.
                    Dim tabla_central = Documento_Caja_BL.Listar_CodMovCaja(doc, BE.Codigo_Documento, BE.Flag_pos_manual)
                    If tabla_central.Rows(0)("codigo_movimiento_caja") > 0 Then
                        mov.Codigo_Movimiento_Caja_Ref = tabla_central.Rows(0)("codigo_movimiento_caja")
                    Else
                        mov.Codigo_Movimiento_Caja_Ref = 0
                    End If

                    mov.Codigo_Moneda = row_foma_pago("codigo_moneda")
                    mov.Glosa = "CANCELACION POR INTERFASE"
                    ' Every movement gets the fixed payment-method code "006" and this fixed
                    ' gloss, whatever the source row's own payment method was.
                    mov.Codigo_Forma_PagoVenta = "006"
                    lista_mov.Add(mov)
                    ' The emission point comes from the punto_emision_central setting and the date
                    ' from BE, so every iteration sends the same closing values.
                    BECierreCaja.Codigo_Punto_Emision = ConfigurationManager.AppSettings("punto_emision_central")
                    BECierreCaja.Fecha = BE.Fecha
                    BE_Central.Movimientos = lista_mov
                    Dim rspta_movimiento = Documento_Caja_Sede_Central_BL.NuevoMovimiento_Venta(BE_Central, BECierreCaja, ConfigurationManager.AppSettings("conexion_central"))
                End If
            Next
        End If
    End Sub

    ''Data de Vales Automaticos

    ''Data de Promociones

    Private Sub rgMoneda_EditValueChanged(sender As Object, e As EventArgs) Handles rgMoneda.EditValueChanged
        Actualizar_Labels()
    End Sub
    ''' <summary>
    ''' Only runs when flag_pago_puntos is "S". With points selected and a card present, the applied
    ''' points are capped at half of S_Total plus the points already applied. Example: S_Total 80
    ''' with 20 already applied gives SumaMax 100 and MaxPuntos 50, so 30 available points apply 30,
    ''' and 70 available apply 50.
    ''' </summary>
    Sub ActualizaPagoPuntosGaldabex()
        Try
            If ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then
                If rgPuntos.EditValue = "S" Then
                    If S_Total <> 0 And idtarjeta <> 0 Then
                        Dim SumaMax As Decimal = S_Total + Val(txtPuntosAplicados.EditValue)
                        Dim MaxPuntos As Decimal = SumaMax / 2
                        If Val(txtPuntosDisponibles.EditValue) < MaxPuntos Then
                            ' Val returns 0 for non-numeric input. The comparison reads EditValue,
                            ' but the assigned amount reads Text.
                            puntos_consumidos = Val(txtPuntosDisponibles.Text)
                            txtPuntosAplicados.EditValue = puntos_consumidos
                            BE.PuntosAplicados = txtPuntosAplicados.EditValue
                            Actualizar_Labels()
                        Else
                            puntos_consumidos = MaxPuntos
                            txtPuntosAplicados.EditValue = puntos_consumidos
                            BE.PuntosAplicados = txtPuntosAplicados.EditValue
                            Actualizar_Labels()
                        End If
                    End If
                Else
                    ' Choosing no points resets the applied amount and puntos_consumidos to zero
                    ' before the totals are redrawn.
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

    Private Sub rgPagaCon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgPagaCon.SelectedIndexChanged
        ' "P" mode resets promotions, global discounts and agreements to zero and shows them,
        ' hides the voucher button, and zeroes total_vale before recalculating rows. Points are
        ' switched on only when a card is known (idtarjeta > 0).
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

            total_vale = 0
            For Each Ok As DataRow In Tabla.Rows
                Actualizar(Ok("codigo_producto"))
            Next
            Actualizar_Labels()

            If idtarjeta > 0 Then
                rgPuntos.EditValue = "S"
                labelsPuntos(True)
            End If

        ElseIf rgPagaCon.EditValue = "V" Then
            ' "V" mode disables promotions, hides and zeroes the discount controls, turns points
            ' off and hides them, and shows the voucher button. total_vale is left as it was.
            RadioGroupPromociones.SelectedIndex = 0
            RadioGroupPromociones.Enabled = False
            cbDescuentosGlobales.EditValue = 0
            cbDescuentosGlobales.Visible = False
            cbConvenios.EditValue = 0
            cbConvenios.Visible = False
            txtDsctoPorc.EditValue = 0
            txtDsctoPrecio.EditValue = 0

            btnPorcDescuento.Visibility = BarItemVisibility.Never
            rgPuntos.EditValue = "N"

            labelsPuntos(False)

            btnVale.Visibility = BarItemVisibility.Always

            For Each Ok As DataRow In Tabla.Rows
                Actualizar(Ok("codigo_producto"))
            Next
            Actualizar_Labels()
        End If
    End Sub
    ''' <summary>
    ''' Shows or hides the five points controls together, so they always share the same visibility.
    ''' </summary>
    Sub labelsPuntos(ByVal sw As Boolean)
        lblPuntosDisponibles.Visible = sw
        txtPuntosDisponibles.Visible = sw
        rgPuntos.Visible = sw
        lblPuntosAplicados.Visible = sw
        txtPuntosAplicados.Visible = sw

    End Sub


    ''' <summary>
    ''' Does nothing in "P" mode or when the toggle is being unchecked. Otherwise it unchecks the
    ''' other toolbar toggles and requires a client other than the codigo_auxiliar_pos default, plus
    ''' at least one product.
    ''' </summary>
    Private Sub btnVale_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVale.CheckedChanged
        If rgPagaCon.EditValue = "P" Then
            Exit Sub
        End If

        If Not btnVale.Checked Then
            Exit Sub
        End If

        btnProducto.Checked = False
        btnVendedor.Checked = False
        btnCliente.Checked = False
        btnCupon.Checked = False
        btnEliminarCupon.Checked = False

        If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
            'Debe ingresar primero el cliente'
            AlertControl1.Show(Me, "Denegado", "Debe ingresar al cliente", "", My.Resources.problema)
            Exit Sub
        End If

        If Tabla.Rows.Count = 0 Then
            'Debe ingresar primero a los productos'
            AlertControl1.Show(Me, "Denegado", "Debe ingresar productos", "", My.Resources.problema)
            Exit Sub
        End If

        ' The summed quantity over all rows in Tabla is converted to Integer for the rule check
        ' below.
        Dim cantidad As Integer = Tabla.Compute("sum(cantidad)", "")

        ' Every automatic voucher rule must be met. Example: 3 items against rules needing 2 and 5
        ' are refused on the second row.
        For Each ok As DataRow In TBValesAutomaticos.Rows
            If cantidad < ok("cant_min_siembra") Then
                AlertControl1.Show(Me, "Denegado", "No cumple requisito", "", My.Resources.problema)
                Exit Sub
            End If
        Next

        If CBool(ConfigurationManager.AppSettings("pc_flag_entre_empresas")) Then
        End If

        Dim Formu As New VentaRapidaVale()

        ' FlagInicio is "N" when a voucher amount already exists and "S" otherwise. The dialog
        ' also receives the client identity, the clothing subtotal and the current applied-voucher
        ' table.
        If total_vale > 0 Then
            Formu.FlagInicio = "N"
        Else
            Formu.FlagInicio = "S"
        End If

        Formu.idPersona = Aux_Identidad
        Formu.importe_documento = S_Total_Prendas_Vestir
        Formu.TBValesAplicados = TBValesAplicados
        Formu.ShowDialog()

        ' Tag "1" marks confirmation. Any other close clears total_vale and TBValesAplicados,
        ' which discards vouchers applied earlier.
        If Formu.Tag = "1" Then
            total_vale = Formu.total_vale
            TBValesAplicados = Formu.TBValesAplicados
            Actualizar_Labels()
        Else
            total_vale = 0
            TBValesAplicados = Nothing
            Actualizar_Labels()
        End If
    End Sub

    ''' <summary>
    ''' On confirmation, stores the coupon id, percentage and code and marks the coupon active but
    ''' not yet applied. It then recalculates rows, swaps the coupon button for the remove button
    ''' and shows the code in lblCupon.
    ''' </summary>
    Private Sub btnCupon_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCupon.CheckedChanged
        If btnCupon.Checked Then
            btnProducto.Checked = False
            btnVendedor.Checked = False
            btnCliente.Checked = False
            btnVale.Checked = False
            btnEliminarCupon.Checked = False

            Dim Formu As New Cupon()
            Formu.ShowDialog()

            If Formu.Tag = "1" Then
                vale_prom_id = Formu.vale_prom_id
                vale_prom_porc = Formu.vale_prom_porc
                vale_prom_activo = True
                vale_prom_aplicado = False
                vale_prom_cupon = Formu.vale_prom_cupon

                For Each Ok As DataRow In Tabla.Rows
                    Actualizar(Ok("codigo_producto"))
                Next
                Actualizar_Labels()
                btnEliminarCupon.Visibility = BarItemVisibility.Always
                btnCupon.Visibility = BarItemVisibility.Never
                lblCupon.Text = "Cupón: " & vale_prom_cupon
                lblCupon.Visible = True
            End If

            ' Unchecking the toggle here lets the next click fire CheckedChanged again, whether or
            ' not a coupon was accepted.
            btnCupon.Checked = False


        End If
    End Sub

    Private Sub btnEliminarCupon_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminarCupon.CheckedChanged
        If btnEliminarCupon.Checked Then
            btnProducto.Checked = False
            btnVendedor.Checked = False
            btnCliente.Checked = False
            btnCupon.Checked = False
            btnVale.Checked = False

            ' The confirmation dialog appears only when a coupon is active. Removal needs both Tag
            ' "1" and a true Respuesta.
            If vale_prom_activo = True Then
                Dim Formuu As New Mensaje_Confirmacion()

                Formuu.Titulo = "Eliminar Cupón"
                Formuu.Mensaje = "¿Esta seguro que desea eliminar el cupón registrado??"
                Formuu.ShowDialog()
                If Formuu.Tag = "1" Then
                    If Formuu.Respuesta = True Then
                        ' Only the active and applied flags are cleared. The coupon id, percentage
                        ' and code fields keep their values.
                        vale_prom_activo = False
                        vale_prom_aplicado = False

                        For Each Ok As DataRow In Tabla.Rows
                            Actualizar(Ok("codigo_producto"))
                        Next
                        Actualizar_Labels()


                        btnEliminarCupon.Visibility = BarItemVisibility.Never
                        btnCupon.Visibility = BarItemVisibility.Always
                        lblCupon.Text = ""
                        lblCupon.Visible = False

                        Dim Formuu2 As New MensajeSimple()

                        Formuu2.Titulo = "Eliminar Cupón"
                        Formuu2.Mensaje = "Se ha quitado el cupón en la venta"
                        Formuu2.ShowDialog()
                    End If
                End If

            End If
            ' Resetting the toggle lets it be clicked again whether or not the removal went ahead.
            btnEliminarCupon.Checked = False
        End If
    End Sub

    Private Sub cbConvenios_EditValueChanged(sender As Object, e As EventArgs) Handles cbConvenios.EditValueChanged
        ' For this literal client code, a nonzero agreement only shows a message. cbConvenios
        ' keeps its value, and the global-discount reset below still runs.
        If Aux_Codigo = "79637" Then  'PUBLICO

            If cbConvenios.EditValue <> 0 Then
                Dim Formuu As New MensajeSimple()
                Formuu.Titulo = "DESCUENTO NO APLICABLE"
                Formuu.Mensaje = "El descuento por Convenio solamente aplica para clientes registrados"
                Formuu.ShowDialog()
            End If

            ' For DataTables this is a reference assignment, so Tabla and TablaAgrupada name the
            ' same table. Global discount tables are cleared before rows are recalculated, then
            ' PromocionesMxN runs and the grid is rebound.
            Tabla = TablaAgrupada
            estadoDsctGlobal = True
            txtDsctoPrecio.EditValue = 0
            txtDsctoPorc.EditValue = 0
            TBDsctoGlobal.Clear()
            tmpTBDsctoGlobal.Clear()
            For Each Ok As DataRow In Tabla.Rows
                Actualizar(Ok("codigo_producto"))
            Next

            TablaAgrupada = Tabla

            'PromocionesN
            PromocionesMxN()

            GridControl1.DataSource = Tabla
            GridView2.RefreshData()
            GridView2.BestFitColumns()
            Validar_Panel_Producto(False, 0)

        Else 'Si es cliente de una empresa
            ' A MaxCantidad of 0 means no limit. Example: Cantidad 4 with MaxCantidad 3 reverts
            ' the agreement to 0 and exits before any reset, while MaxCantidad 0 lets it pass.
            If CantidadTickes.Any(Function(x) x.Cantidad > x.MaxCantidad And Not x.MaxCantidad = 0) Then
                Dim frm As MensajeSimple = New MensajeSimple()
                frm.Titulo = ""
                frm.Mensaje = "La cantidad de Tickets excede la cantidad máxima de la promoción de descuento: " & cbConvenios.Text
                frm.ShowDialog()
                cbConvenios.EditValue = 0
                Exit Sub
            End If

            ' Only this branch sets porc_descuento_editado to -1. The rest of the reset matches
            ' the branch above.
            porc_descuento_editado = -1
            Tabla = TablaAgrupada
            estadoDsctGlobal = True
            txtDsctoPrecio.EditValue = 0
            txtDsctoPorc.EditValue = 0
            TBDsctoGlobal.Clear()
            tmpTBDsctoGlobal.Clear()
            For Each Ok As DataRow In Tabla.Rows
                Actualizar(Ok("codigo_producto"))
            Next

            TablaAgrupada = Tabla

            'PromocionesN
            PromocionesMxN()

            GridControl1.DataSource = Tabla
            GridView2.RefreshData()
            GridView2.BestFitColumns()
            Validar_Panel_Producto(False, 0)

        End If

        ' Both branches end by returning promotions to the first option. The early exit above
        ' skips this step.
        RadioGroupPromociones.SelectedIndex = 0
    End Sub

End Class
