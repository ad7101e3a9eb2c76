' Loads a sales document into the form, lets the user add or edit its detail lines through a
' dialog, and recomputes line amounts and document totals. Inicio must run first, because it fills
' the shared table TB, the tax rate IVA and the header controls. No_Registrado writes into TB from
' the dialog and then calls Actualizar_Labels. Actualizar_Labels rewrites every row's amounts from
' quantity, price and discount, using IVA, chIncluyeIGV and txtTransporte. A zero _Id_Registro
' starts a new document; any other value loads a saved one and may lock editing.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Views.Base
Partial Public Class Tran_Documento_Venta_Ecuador_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Sub Inicio()
        Try
            ' Limits the document lookup to types flagged for sales; a null flag counts as 'N', so
            ' those types are excluded.
            busDocumento.Filtro = "ISNULL(flag_venta,'N')='S'"


            TBFormaPago = TelviZo.BusinessLogic.FormaPagoBL.listarTodos()
            cbFormaPago.Properties.DataSource = TBFormaPago
            cbMoneda.Properties.DataSource = TelviZo.BusinessLogic.Varios_BL.ListaCBMonedas("", "")


            ' Zero means a new document; any other value is the id whose header and details are
            ' loaded.
            If _Id_Registro = 0 Then
                deFechaEmision.EditValue = Now
                ' A new document takes the configured "IVA" rate, while a saved one reuses its
                ' stored Porc_Impuesto, so Actualizar_Labels recalculates it with the rate it was
                ' saved with.
                IVA = TelviZo.BusinessLogic.Varios_BL.ObenerIVA("IVA")
                btnImprimir.Enabled = False
                btnVerAsiento.Enabled = False
                ' Preselects the first payment method in the list and currency code "01".
                cbFormaPago.ItemIndex = 0
                cbMoneda.EditValue = "01"

                deFechaEntrega.EditValue = Now
                deFechaVencimiento.EditValue = Now
                Me.Text = "Doc. Venta"
                ' Loading details for id 0 still gives TB the detail columns that No_Registrado
                ' and Actualizar_Labels write to.
                TB = TelviZo.BusinessLogic.Documento_Transaccion_BL.Listar_Todos_Detalles(0)
            Else
                btnImprimir.Enabled = True
                btnVerAsiento.Enabled = True
                ' Document type, authorization, warehouse, number and emission date cannot be
                ' changed on a saved document.
                busDocumento.Enabled = False
                cbReferencia.Enabled = False
                busAlmacen.Enabled = False
                txtNumero.Enabled = False
                deFechaEmision.Enabled = False

                BE = TelviZo.BusinessLogic.Documento_Transaccion_BL.Obtener_Cabecera(_Id_Registro)

                btnRetencion.Enabled = True

                IVA = BE.Porc_Impuesto
                IdAuditoria = BE.IdAuditoria
                IdKardex = BE.IdKardex
                IdVoucher = BE.IdVoucher
                IdAuditoria = BE.IdAuditoria
                busDocumento.Codigo = BE.Codigo_Documento
                cboVendedor.Codigo = BE.IdVendedor
                txtTransporte.EditValue = BE.Importe_transporte
                TB_Referencia = SRI_Autorizacion_BL.Lista_CB(BE.Codigo_Documento)
                cbReferencia.Properties.DataSource = TB_Referencia
                cbReferencia.EditValue = BE.Autorizacion
                Dim Rows() As DataRow
                ' Cost center and branch come from the authorization row matching the saved value;
                ' if no row matches, Rows(0) throws and the catch block shows the alert.
                Rows = TB_Referencia.Select("autorizacion='" & cbReferencia.EditValue & "'")
                centro_costo = Rows(0)("centro_costo")
                idSucursal = Rows(0)("idsucursal")

                txtEstablecimiento.EditValue = BE.Numero_Establecimiento
                txtPuntoEmision.EditValue = BE.Numero_Punto_Emision
                txtNumero.EditValue = BE.Numero_Documento
                busCliente.Codigo = BE.IdPersona
                deFechaEmision.EditValue = BE.Fecha_Documento
                deFechaEntrega.EditValue = BE.Fecha_Entrega
                deFechaVencimiento.EditValue = BE.Fecha_Vencimiento
                cbFormaPago.EditValue = BE.Codigo_ForPag
                cbMoneda.EditValue = BE.Codigo_Moneda
                txtObs.EditValue = BE.Glosa
                txtOC.EditValue = BE.Documento_Referencia
                chIncluyeIGV.EditValue = BE.Flag_Precio_Imponible

                ' The voucher number is padded to four digits, so 37 shows as "Doc. Venta (#
                ' 0037)".
                Me.Text = "Doc. Venta (# " & TelviZo.BusinessLogic.Voucher_BL.Obtener_Voucher(IdVoucher).ToString("0000") & ")"

                TB = TelviZo.BusinessLogic.Documento_Transaccion_BL.Listar_Todos_Detalles(_Id_Registro)
                ' The warehouse is read from the first detail row, so a saved document with no
                ' details throws here.
                busAlmacen.Codigo = TB.Rows(0)("idalmacen")

                'Adicion personalizada de la palabra Anulado o Cancelado
                If BE.Codigo_Estado = "13" Then
                    ' Suffixes stack, so a document can read, for example, "Doc. Venta (# 0037) -
                    ' Por Cobrar - Periodo Cerrado".
                    Me.Text &= " - Por Cobrar"
                End If
                If BE.Codigo_Estado = "12" Then
                    Me.Text &= " - Cancelado"
                End If
                ' Any payment movement on the document counts as partial cancellation.
                If TelviZo.BusinessLogic.Documento_Transaccion_BL.Listar_Todos_Movimientos(_Id_Registro).Rows.Count > 0 Then
                    Me.Text &= " - Cancelado Parcialmente"
                End If
                If BE.Codigo_Estado = "05" Then
                    Me.Text &= " - Anulado"
                End If
                ' The period check uses the emission date's year and month and the sales ledger
                ' code from app settings.
                If TelviZo.BusinessLogic.Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month, System.Configuration.ConfigurationManager.AppSettings("codigo_libro_venta")) = "S" Then
                    Me.Text &= " - Periodo Cerrado"
                End If

                'ALERTA estado cancelado, anulado, con movimientos o periodo cerrado
                If BE.Codigo_Estado = "13" Or BE.Codigo_Estado = "12" Or BE.Codigo_Estado = "05" Or TelviZo.BusinessLogic.Documento_Transaccion_BL.Listar_Todos_Movimientos(_Id_Registro).Rows.Count > 0 Or TelviZo.BusinessLogic.Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month, System.Configuration.ConfigurationManager.AppSettings("codigo_libro_venta")) = "S" Then
                    ' The same five conditions that add title suffixes disable saving and line
                    ' editing; the movement and period queries run a second time here.
                    btnGrabar.Enabled = False
                    btnNuevo.Enabled = False
                    btnEditar.Enabled = False
                    btnEliminar.Enabled = False
                    btnCliente.Enabled = False
                End If

            End If

            ' Binding happens after either branch, and Actualizar_Labels then overwrites the
            ' stored line amounts with recomputed ones.
            GridControl1.DataSource = TB
            GridView2.BestFitColumns()
            Actualizar_Labels()

            busCliente.Focus()
        Catch ex As Exception
            ' Any failure while loading only shows the alert, so the form stays open as far as it
            ' got.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Editar True edits the focused grid row and False appends a new one; the dialog signals
    ''' acceptance by setting its Tag to "1".
    ''' </summary>
    Sub No_Registrado(ByVal Editar As Boolean)
        Dim f As New Tran_Documento_Venta_No_Registrado_ecuador

        f.Anio = CDate(deFechaEmision.EditValue).Year
        f.IGV = IVA
        f.Incluye = IIf(chIncluyeIGV.Checked, "S", "N")
        f.cliente = busCliente.Codigo
        f.Filtro_almacen = "idalmacen=" & busAlmacen.Codigo


        ' The decision uses the reference's displayed text: for "URDESA" the dialog grows taller
        ' and shows its history grid.
        If cbReferencia.Text = "URDESA" Then
            f.Height = 443
            f.grdHistorico.Visible = True

        Else
            f.Height = 234
            f.grdHistorico.Visible = False

        End If

        If Editar Then
            ' The focused row's values are copied into the dialog, with text fields trimmed.
            f.BE.Cuenta = Trim(GridView2.GetFocusedRowCellValue("cuenta"))
            f.BE.Partida = Trim(GridView2.GetFocusedRowCellValue("partida"))
            f.BE.Codigo_Concepto = GridView2.GetFocusedRowCellValue("codigo_concepto")
            f.BE.Codigo_Producto = Trim(GridView2.GetFocusedRowCellValue("codigo_producto"))
            f.BE.Producto = Trim(GridView2.GetFocusedRowCellValue("descripcion"))
            f.BE.Cantidad = GridView2.GetFocusedRowCellValue("cantidad")
            f.BE.Precio_Unitario = GridView2.GetFocusedRowCellValue("precio_unitario")
            f.BE.Porc_Descuento = GridView2.GetFocusedRowCellValue("porc_descuento")
            f.BE.Descuento = GridView2.GetFocusedRowCellValue("descuento")
            f.BE.Importe_Impuesto = GridView2.GetFocusedRowCellValue("importe_impuesto")
            f.BE.Importe_SubTotal = GridView2.GetFocusedRowCellValue("importe_subtotal")
            f.BE.Importe_Total = GridView2.GetFocusedRowCellValue("importe_total")
            f.BE.Codigo_UniMed = Trim(GridView2.GetFocusedRowCellValue("codigo_unimed"))
            f.BE.Flag_Inafecto = GridView2.GetFocusedRowCellValue("flag_inafecto")

            f.ShowDialog()
            If f.Tag = "1" Then
                Dim rows() As DataRow
                ' Rows are matched on their secuencia value, and every match gets the edited
                ' values.
                rows = TB.Select("secuencia='" & GridView2.GetFocusedRowCellValue("secuencia") & "'")

                For Each row As DataRow In rows
                    ' Code, description and type follow one priority: product, then account, then
                    ' partida, then concept. For example, an empty product and account "1101" give
                    ' codigo "1101" and tipo "CUENTA".
                    row("codigo") = IIf(f.BE.Codigo_Producto <> "", f.BE.Codigo_Producto, IIf(f.BE.Cuenta <> "", f.BE.Cuenta, IIf(f.BE.Partida <> "", f.BE.Partida, f.BE.Codigo_Concepto)))
                    row("descripcion") = IIf(f.BE.Codigo_Producto <> "", f.BE.Producto, IIf(f.BE.Cuenta <> "", f.BE.Cuenta_Nombre, IIf(f.BE.Partida <> "", f.BE.Partida_Nombre, f.BE.Concepto_Nombre)))
                    row("tipo") = IIf(f.BE.Codigo_Producto <> "", "PRODUCTO", IIf(f.BE.Cuenta <> "", "CUENTA", IIf(f.BE.Partida <> "", "PARTIDA", "CONCEPTO")))
                    row("cuenta") = f.BE.Cuenta
                    row("partida") = f.BE.Partida
                    row("codigo_concepto") = f.BE.Codigo_Concepto
                    row("codigo_producto") = f.BE.Codigo_Producto

                    row("cantidad") = f.BE.Cantidad
                    row("precio_unitario") = f.BE.Precio_Unitario
                    row("porc_descuento") = f.BE.Porc_Descuento
                    row("descuento") = f.BE.Descuento
                    row("importe_impuesto") = f.BE.Importe_Impuesto
                    row("importe_subtotal") = f.BE.Importe_SubTotal
                    row("importe_total") = f.BE.Importe_Total
                    row("codigo_unimed") = f.BE.Codigo_UniMed
                    row("flag_inafecto") = f.BE.Flag_Inafecto
                Next
            End If


        Else
            ' Blank keys make the dialog start with no item chosen, and the priority chain then
            ' falls through to the concept.
            f.BE.Cuenta = ""
            f.BE.Partida = ""
            f.BE.Codigo_Concepto = 0
            f.BE.Codigo_Producto = ""
            f.ShowDialog()
            If f.Tag = "1" Then
                Dim newRow As DataRow = TB.NewRow()
                ' The new sequence is the row count plus one, so three rows give 4.
                newRow("secuencia") = TB.Rows.Count + 1
                newRow("codigo") = IIf(f.BE.Codigo_Producto <> "", f.BE.Codigo_Producto, IIf(f.BE.Cuenta <> "", f.BE.Cuenta, IIf(f.BE.Partida <> "", f.BE.Partida, f.BE.Codigo_Concepto)))
                newRow("descripcion") = IIf(f.BE.Codigo_Producto <> "", f.BE.Producto, IIf(f.BE.Cuenta <> "", f.BE.Cuenta_Nombre, IIf(f.BE.Partida <> "", f.BE.Partida_Nombre, f.BE.Concepto_Nombre)))
                newRow("tipo") = IIf(f.BE.Codigo_Producto <> "", "PRODUCTO", IIf(f.BE.Cuenta <> "", "CUENTA", IIf(f.BE.Partida <> "", "PARTIDA", "CONCEPTO")))
                newRow("cuenta") = f.BE.Cuenta
                newRow("partida") = f.BE.Partida
                newRow("codigo_concepto") = f.BE.Codigo_Concepto
                newRow("codigo_producto") = f.BE.Codigo_Producto
                newRow("cantidad") = f.BE.Cantidad
                newRow("precio_unitario") = f.BE.Precio_Unitario
                newRow("porc_descuento") = f.BE.Porc_Descuento
                newRow("descuento") = f.BE.Descuento
                newRow("importe_impuesto") = f.BE.Importe_Impuesto
                newRow("importe_subtotal") = f.BE.Importe_SubTotal
                newRow("importe_total") = f.BE.Importe_Total
                newRow("codigo_unimed") = f.BE.Codigo_UniMed
                newRow("flag_inafecto") = f.BE.Flag_Inafecto

                ' The affiliate columns get blank or zero defaults because the dialog does not
                ' supply them.
                newRow("mensualidad") = ""
                newRow("anio_afiliado") = 0
                newRow("mes_afiliado") = 0
                newRow("placa_afiliado") = ""

                TB.Rows.Add(newRow)

            End If

        End If

        ' AcceptChanges marks every row unchanged, so row states no longer tell added lines from
        ' edited ones.
        TB.AcceptChanges()
        GridView2.RefreshData()
        GridView2.BestFitColumns()
        ' Totals are recomputed on every exit, including when the dialog was cancelled.
        Actualizar_Labels()
        ' The dialog is disposed only after its values have been copied into TB.
        f.Dispose()


    End Sub

    ''' <summary>
    ''' Rewrites each row's subtotal, discount, tax and total, then fills the total boxes. IVA and
    ''' chIncluyeIGV must already be set.
    ''' </summary>
    Sub Actualizar_Labels()
        ' Setting the numeric accumulators to Nothing resets them to zero before summing.
        SubTotal = Nothing : TotalPU = Nothing : Impuesto = Nothing : Descuento = Nothing : Inafecto = Nothing : Total = Nothing
        For Each fila As DataRow In TB.Rows
            ' Net subtotal is quantity × discounted price: 2 units at 10 with 15% discount give 2
            ' × (10 − 1.5) = 17, and the discount is 3.
            fila("importe_subtotal") = fila("cantidad") * (fila("precio_unitario") - ((fila("porc_descuento") / 100) * fila("precio_unitario")))
            fila("descuento") = (fila("cantidad") * ((fila("porc_descuento") / 100) * fila("precio_unitario")))
            ' A null exempt flag is treated as "N", meaning taxable.
            If IIf(IsDBNull(fila("flag_inafecto")), "N", fila("flag_inafecto")) = "S" Then
                fila("importe_impuesto") = 0.0
                fila("importe_total") = fila("importe_subtotal")
            Else
                If chIncluyeIGV.Checked Then
                    ' With tax included, the tax is extracted from the subtotal: at IVA 12, 17 −
                    ' 17/1.12 ≈ 1.8214, and the total stays 17.
                    fila("importe_impuesto") = fila("importe_subtotal") - (fila("importe_subtotal") / (1 + (IVA / 100)))
                    fila("importe_total") = fila("importe_subtotal")
                Else
                    ' Without tax included, the tax is added on top: 17 × 0.12 = 2.04, for a total
                    ' of 19.04.
                    fila("importe_impuesto") = ((fila("importe_subtotal") * (1 + (IVA / 100))) - fila("importe_subtotal"))
                    fila("importe_total") = fila("importe_subtotal") + fila("importe_impuesto")
                End If
            End If
            SubTotal += fila("importe_subtotal")
            ' TotalPU sums gross amounts before discount and is used only to derive the document
            ' discount.
            TotalPU += (fila("cantidad") * fila("precio_unitario"))

            ' The tax total repeats the per-row formula, and exempt subtotals go to Inafecto.
            If IIf(IsDBNull(fila("flag_inafecto")), "N", fila("flag_inafecto")) = "S" Then
                Impuesto += 0.0
                Inafecto += fila("importe_subtotal")
            Else
                If chIncluyeIGV.Checked Then
                    Impuesto += fila("importe_subtotal") - (fila("importe_subtotal") / (1 + (IVA / 100)))

                Else
                    Impuesto += ((fila("importe_subtotal") * (1 + (IVA / 100))) - fila("importe_subtotal"))
                End If

                Inafecto += 0.0
            End If

        Next
        ' The document discount is gross minus net, so 20 − 17 gives 3.
        Descuento = TotalPU - SubTotal

        If chIncluyeIGV.Checked Then
            ' With tax included, the shown subtotal removes both the tax and the exempt part: a
            ' taxable 17 gives 17 − 1.8214 = 15.1786, with a total of 17.
            txtSubTotal.EditValue = (SubTotal - Impuesto) - Inafecto
            txtTotal.EditValue = SubTotal
        Else
            ' Without tax included, the subtotal excludes exempt amounts and the total adds the
            ' tax.
            txtSubTotal.EditValue = SubTotal - Inafecto
            txtTotal.EditValue = SubTotal + Impuesto
        End If

        txtInafecto.EditValue = Inafecto
        txtDescuento.EditValue = Descuento
        txtImpuesto.EditValue = Impuesto

        ' Transport is added only to the final total, after the subtotal and tax are set; Val
        ' reads the leading numeric part of its text.
        txtTotal.EditValue += Val(txtTransporte.EditValue)


    End Sub
End Class
