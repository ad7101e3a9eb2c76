' Builds the warehouse kardex entry and the payment movement for an invoice made from the focused
' order, and keeps the totals and correlatives on the form in step with the grids. Grabar_Kardex
' and movimientoDocumento read the focused row of gvPrincipal and the header controls, and fill
' the shared BE_Kardex and BEmovimiento fields from the transaction passed in. actualizaLabels
' recomputes each detail row of TBDet and writes the header totals. The detail grid's edit handler
' calls it after checking quantities. A company change refilters the details and reloads the
' series lists, and SerieGuias and buscaCorrelativo set the next warehouse document number.
Imports Utilitarios
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Reportes.Win
Imports System.Configuration
Imports DevExpress.XtraEditors.Controls
Imports Newtonsoft.Json

Partial Public Class FacturarPedidos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Does nothing unless the inventory flag is "S", so BE_Kardex then keeps whatever it held
    ''' before. The document reference comes from the form's BE field, while the detail lines come
    ''' from BEx.
    ''' </summary>
    Public Sub Grabar_Kardex(ByVal BEx As Documento_Transaccion_BE)
        If chAfectaInventario.EditValue = "S" Then
            Dim CorrPed As String
            If (gvPrincipal.GetFocusedRowCellValue("IDORDER").ToString <> "") Then
                ' Builds a reference such as " | F 001-000042" for series 1 and number 42: the
                ' series is padded to 3 digits and the number to 6.
                CorrPed = " | " & BE.Abreviado_documento & " " & BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("000000")
            Else
                CorrPed = " | " & BE.Abreviado_documento & " " & BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("000000")
            End If

            BE_Kardex.Glosa += CorrPed

            Dim glosaDoc As String = String.Empty

            ' With an empty observation the text is the movement name plus the reference;
            ' otherwise it is the observation, " | ", the movement name and the reference.
            If (txtObs.EditValue = "") Then
                glosaDoc = cbMovimiento.Text + CorrPed
            Else
                glosaDoc = txtObs.EditValue & " | " & cbMovimiento.Text & CorrPed

            End If


            BE_Kardex.IdKardex = 0
            BE_Kardex.IdAlmacen = busAlmacen.EditValue
            BE_Kardex.Numero_Serie = cboSeriesAlmacen.EditValue
            BE_Kardex.Numero_Documento = txtNumeroDocumentoAlmacen.EditValue
            BE_Kardex.IdAuditoria = 0
            BE_Kardex.Codigo_Documento = rgDocumentoAlmacen.EditValue
            BE_Kardex.Fecha = deFechaEmision.EditValue
            BE_Kardex.Tipo_Cambio_Almacen = txtTipoCambio.EditValue
            BE_Kardex.Tipo_Persona = 1
            BE_Kardex.IdPersona = busCliente.Codigo
            BE_Kardex.Nombre = BE.Nombre
            BE_Kardex.IDORDER = gvPrincipal.GetFocusedRowCellValue("IDORDER")
            BE_Kardex.Glosa = glosaDoc
            BE_Kardex.IdMovimiento = cbMovimiento.EditValue
            BE_Kardex.Codigo_Moneda = cbMoneda.EditValue
            BE_Kardex.Codigo_Documento_Factura = ""
            BE_Kardex.Numero_Documento_Factura = ""
            BE_Kardex.Codigo_Transportista = 0
            BE_Kardex.Fecha_traslado = deFechaEmision.EditValue
            ' Reads the first row of the customer lookup's table, so a customer must be loaded or
            ' Rows(0) throws.
            BE_Kardex.Direccion_entrega = busCliente.Tabla.Rows(0).Item("direccion_entrega_cliente")

            Dim iSecuencia As Integer = 0

            Dim lstDetallesKardex As New List(Of Kardex_BE.DetalleBE)

            Dim det As New Documento_Transaccion_BE.DetalleBE
            Dim detKardex As Kardex_BE.DetalleBE

            ' InStr returning 1 means the product text starts with "GASTOS ENVIO". Such lines are
            ' skipped before the counter moves, so Secuencia stays contiguous (1, 2, 3) over the
            ' kept lines. Each kept line gets zero cost, no order or requirement link, and the
            ' focused order's idpedido.
            For Each det In BEx.Detalles
                detKardex = New Kardex_BE.DetalleBE
                If (InStr(det.Producto, "GASTOS ENVIO") = 1) Then
                Else
                    iSecuencia += 1
                    detKardex.Secuencia = iSecuencia
                    detKardex.Codigo_Producto = det.Codigo_Producto
                    detKardex.Cantidad = det.Cantidad
                    detKardex.Precio_Unitario = det.Precio_Unitario
                    detKardex.Costo_Movimiento = 0.00
                    detKardex.Codigo_UniMed = det.Codigo_UniMed
                    detKardex.Partida = ""
                    detKardex.IdOrden = 0
                    detKardex.Cantidad_Atendida_Orden_Compra = 0.00
                    detKardex.IdRequerimiento = 0
                    detKardex.Cantidad_Atendida_Requerimiento = 0.00
                    detKardex.idpedido = gvPrincipal.GetFocusedRowCellValue("idpedido")
                    lstDetallesKardex.Add(detKardex)
                End If
            Next
            BE_Kardex.Detalles = lstDetallesKardex
        End If
    End Sub
    ''' <summary>
    ''' Always replaces BEmovimiento with a new list. It adds a single movement only when the
    ''' focused order's payment_gateway, uppercased, is "MERCADO_PAGO"; otherwise the list stays
    ''' empty.
    ''' </summary>
    Public Sub movimientoDocumento(ByVal BEx As Documento_Transaccion_BE)
        Dim MODOPAGO As String = gvPrincipal.GetFocusedRowCellValue("payment_gateway").ToString.ToUpper
        If MODOPAGO = "MERCADO_PAGO" Then
            Dim movBE As New Documento_Transaccion_BE.MovimientoBE
            ' Takes the first bank account of the branch named in the idsucursal app setting. With
            ' no rows, the bank and account codes stay empty strings.
            Dim dtBanco As DataTable = Cuenta_Banco_BL.Listar_Todos("a.idsucursal=" & CInt(ConfigurationManager.AppSettings("idsucursal")))

            Dim codBanco As String = String.Empty
            Dim codCuenta As String = String.Empty

            If dtBanco.Rows.Count > 0 Then
                codBanco = dtBanco.Rows(0).Item("codigo_banco")
                codCuenta = dtBanco.Rows(0).Item("cuenta_banco")
            End If


            BEmovimiento = New List(Of Documento_Transaccion_BE.MovimientoBE)
            movBE.codigo_banco = codBanco
            movBE.codigo_moneda = cbMoneda.EditValue
            movBE.cuenta_banco = codCuenta
            movBE.importe = BEx.Importe_Total
            movBE.iddistribucion = 0
            movBE.fecha = Now.Date
            movBE.idtransaccion = 0
            movBE.tipo_cambio = txtTipoCambio.EditValue
            movBE.codigo_estado = "01"
            movBE.flag_cancelacion_auto = "S"
            movBE.flag_pos = "N"
            movBE.idauditoria = 0
            ' Currency "01" is taken as the national amount and "02" as the foreign one. For a
            ' total of 100 at an exchange rate of 3.50, "01" gives 100 national and about 28.57
            ' foreign, and "02" gives 350 national and 100 foreign. Any other code leaves both
            ' amounts unset.
            If cbMoneda.EditValue = "01" Then
                movBE.importe_mn = BEx.Importe_Total
                movBE.importe_me = BEx.Importe_Total / txtTipoCambio.EditValue
            ElseIf cbMoneda.EditValue = "02" Then
                movBE.importe_mn = BEx.Importe_Total * txtTipoCambio.EditValue
                movBE.importe_me = BEx.Importe_Total
            End If
            movBE.codigo_forma_pagoventa = "019"
            movBE.flag_predeterminado = "S"
            BEmovimiento.Add(movBE)

        Else
            BEmovimiento = New List(Of Documento_Transaccion_BE.MovimientoBE)
        End If

    End Sub
    ''' <summary>
    ''' Loads the "005" series for the branches tied to the selected warehouse and company. It picks
    ''' the first series and proposes numero_actual + 1, so 120 becomes 121. With no series it
    ''' clears the list, sets the number to 0 and shows an alert.
    ''' </summary>
    Public Sub SerieGuias()
        TBSeries = Documento_Serie_BL.Lista_CB("005", "a.idsucursal IN ( SELECT IDSUCURSAL FROM M_SUCURSALES WITH (NOLOCK) WHERE IDALMACEN = " & CInt(busAlmacen.EditValue) & ")", cboEmpresas.EditValue)

        If TBSeries.Rows.Count > 0 Then
            cboSeriesAlmacen.Properties.DataSource = TBSeries
            cboSeriesAlmacen.ItemIndex = 0
            txtNumeroDocumentoAlmacen.EditValue = Val(TBSeries.Rows(0).Item("numero_actual")) + 1
        Else
            cboSeriesAlmacen.Properties.DataSource = Nothing
            txtNumeroDocumentoAlmacen.EditValue = 0

            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
        End If

    End Sub
    ''' <summary>
    ''' For "005" the next number comes from the series and company, and the number is left
    ''' unchanged when no row is found. For "008" the warehouse supplies its next exit ("S") number.
    ''' Other codes change nothing.
    ''' </summary>
    Public Sub buscaCorrelativo()
        Select Case rgDocumentoAlmacen.EditValue
            Case "005"
                TBDocumento = SeriesDocumento_BL.buscaCorrelativoPorDocumentoPorSerie("005", cboSeriesAlmacen.EditValue, cboEmpresas.EditValue)
                If (TBDocumento.Rows.Count > 0) Then
                    txtNumeroDocumentoAlmacen.EditValue = Val(TBDocumento.Rows(0).Item("numero_actual")) + 1
                End If
            Case "008" 'SALIDA DE MERCADERIA
                txtNumeroDocumentoAlmacen.EditValue = Almacen_BL.Obtener_Numero_Documento("S", Val(busAlmacen.EditValue))
        End Select
    End Sub
    Private Sub cboSeries_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeriesAlmacen.EditValueChanged
        ' Only runs once init is True, so filling the series combo earlier does not trigger a
        ' lookup.
        If init Then buscaCorrelativo()
    End Sub
    ''' <summary>
    ''' Checks the header in a fixed order and stops at the first failure, showing an alert,
    ''' focusing the offending control and returning False.
    ''' </summary>
    Public Function Validar_Cabecera() As Boolean
        txtObs.Focus()

        'PARÁMETROS DE VALIDACIÓN
        If busCliente.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Cliente", "", My.Resources.problema)
            busCliente.Focus()
            Return False
        End If
        If cbMoneda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir la Moneda", "", My.Resources.problema)
            cbMoneda.Focus()
            Return False
        End If

        If busDocumento.Codigo = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Documento", "", My.Resources.problema)
            busDocumento.Focus()
            Return False
        End If
        If cbSerie.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir la Serie del Documento", "", My.Resources.problema)
            cbSerie.Focus()
            Return False
        End If
        ' A number of 0 counts as missing.
        If txtNumero.EditValue = 0 Then
            AlertControl1.Show(Me, "Denegado", "Falta ingresar el Numero del Documento", "", My.Resources.problema)
            txtNumero.Focus()
            Return False
        End If
        'PARÁMETROS DE FORMA PAGO
        If cbFormaPago.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir la Forma de Pago", "", My.Resources.problema)
            cbFormaPago.Focus()
            Return False
        End If
        'PARÁMETROS DE INVENTARIO
        If chAfectaInventario.EditValue = "S" Then
            If busAlmacen.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Falta elegir el Almacen", "", My.Resources.problema)
                busAlmacen.Focus()
                Return False
            End If
        End If

        'PARÁMETROS DE EMISIÓN
        If CDate(deFechaVencimiento.EditValue).Date < CDate(deFechaEmision.EditValue).Date Then
            AlertControl1.Show(Me, "Denegado", "La Fecha de Vencimiento no puede ser menor a la Fecha de Emisión.", "", My.Resources.problema)
            deFechaVencimiento.Focus()
            Return False
        End If
        If txtTipoCambio.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta ingresar el Tipo de Cambio.", "", My.Resources.problema)
            txtTipoCambio.Focus()
            Return False
        End If

        ' For a credit-note document (flag "S") the second customer lookup is disabled here, even
        ' if a later check fails.
        If (busDocumento.Tabla.Rows(0).Item("flag_notacredito") = "S") Then busCliente2.Enabled = False

        If (cboMotivo.EditValue = Nothing) Then
            AlertControl1.Show(Me, "Denegado", "Debe indicar el Motivo.", "", My.Resources.problema)
            cboMotivo.Focus()
            Return False
        End If

        ' Motive "01" also requires a warehouse document number.
        If (cboMotivo.EditValue = "01" AndAlso (txtNumeroDocumentoAlmacen.EditValue Is Nothing OrElse txtNumeroDocumentoAlmacen.EditValue.ToString = "")) Then
            AlertControl1.Show(Me, "Denegado", "Debe indicar Nro Serie.", "", My.Resources.problema)
            txtNumeroDocumentoAlmacen.Focus()
            Return False
        End If

        Return True
    End Function
    Public Sub actualizaLabels()
        Dim impLinea As Decimal = 0
        Dim P_INAFECTO As Decimal = 0
        Dim P_DSCTO As Decimal = 0
        Dim P_NETO As Decimal = 0
        Dim P_IGV As Decimal = 0
        Dim P_TOTAL As Decimal = 0
        txtImporteNeto.EditValue = 0.0
        txtImporteDescuento.EditValue = 0.0
        txtImporteImpuesto.EditValue = 0.0
        txtImportePercepcion.EditValue = 0.0
        txtImporteTotal.EditValue = 0.0


        For Each ROW As DataRow In TBDet.Rows

            Dim impDet As Decimal = 0
            Dim dsctoDet As Decimal = 0

            ' For 2 units at 50 with 10% off, the gross is 100, the discount 10 and the row amount
            ' 90. Both values are written back into the row.
            impDet = ROW.Item("atender_ahora") * ROW.Item("precio_publico")
            dsctoDet = impDet * (ROW.Item("porcentaje_descuento") / 100)

            ROW.Item("descuento") = dsctoDet
            impDet = impDet - dsctoDet
            ROW.Item("importe") = impDet

            P_DSCTO += dsctoDet

            ' Rows flagged "S" are summed apart and never get IGV.
            If ROW.Item("flag_inafecto") = "S" Then
                P_INAFECTO += impDet
            Else
                P_NETO += impDet
            End If
        Next
        ' Commits the written discount and amount values so the rows do not stay marked as
        ' modified.
        TBDet.AcceptChanges()

        P_NETO = P_NETO
        ' IGV is a percentage: at 18, a net of 90 gives 16.20 tax and a total of 106.20.
        P_IGV = P_NETO * (IGV / 100)
        P_TOTAL = P_NETO + P_IGV

        ' The order's global discount with IGV, as Nuevo takes it from the focused order: shown in the discount, and taken off a
        ' total with IGV ("N"), so an order of 567.70 with 23.60 off shows 544.10, the total saved.
        Dim descuento_pedido As Decimal = If(TBDet.Rows.Count = 0, 0D, CDec(gvPrincipal.GetFocusedRowCellValue("importe_descuento")))
        P_DSCTO += descuento_pedido

        ' In this branch the summed amounts are taken as already carrying IGV and the tax is
        ' backed out. At 18%, 118 gives a net of 100 and a tax of 18, while the total stays 118
        ' plus exempt amounts.
        If chIncluyeIGV.EditValue = "N" Then
            P_NETO -= descuento_pedido
            txtImporteDescuento.EditValue = P_DSCTO
            txtImporteNeto.EditValue = P_NETO / (1 + (IGV / 100))
            txtImporteImpuesto.EditValue = txtImporteNeto.EditValue * (IGV / 100)
            txtImporteNeto.EditValue = txtImporteNeto.EditValue + P_INAFECTO
            txtImporteTotal.EditValue = P_NETO + P_INAFECTO
        Else
            ' Here the order discount only adds to the shown discount; net and total are not
            ' reduced by it.
            txtImporteDescuento.EditValue = P_DSCTO
            txtImporteNeto.EditValue = P_NETO + P_INAFECTO
            txtImporteImpuesto.EditValue = P_IGV
            txtImporteTotal.EditValue = P_TOTAL + P_INAFECTO
        End If

        ' PERCEPCION
        If (IsNothing(TBPercepciones) = False AndAlso TBPercepciones.Rows.Count > 0) Then
            Select Case busDocumento.Codigo
                Case "001"      ' Factura
                    If txtPorcPercepcion.EditValue > 0 Then
                        txtImportePercepcion.EditValue = txtImporteTotal.EditValue * (txtPorcPercepcion.EditValue / 100)
                        txtImporteTotal.EditValue += txtImportePercepcion.EditValue
                    Else
                        txtImportePercepcion.EditValue = 0
                    End If

                Case "002"      ' Boleta
                    If P_TOTAL > base_percepcion Then
                        If txtPorcPercepcion.EditValue > 0 Then
                            txtImportePercepcion.EditValue = txtImporteTotal.EditValue * (txtPorcPercepcion.EditValue / 100)
                            txtImporteTotal.EditValue += txtImportePercepcion.EditValue
                        End If
                    Else
                        txtImportePercepcion.EditValue = 0
                    End If
            End Select
        End If
    End Sub
    Private Sub gvDetalle_CellValueChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvDetalle.CellValueChanged
        ' Rejects an amount when what is to be served now, plus what was already served, plus
        ' atendido_almacen, exceeds the ordered quantity. Ordered 10 with 6 served and 5 entered
        ' gives 11, so the focused cell is reset to 0. Totals are recomputed in either case.
        Dim cant_pedida As Decimal = CType(gvDetalle.GetFocusedRowCellValue("atender_ahora"), Decimal)
        Dim cant_atendi As Decimal = CType(gvDetalle.GetFocusedRowCellValue("cantidad_atendida"), Decimal)
        Dim cant_devuelta As Decimal = CType(gvDetalle.GetFocusedRowCellValue("atendido_almacen"), Decimal)
        Dim cantidad_real As Decimal = CType(gvDetalle.GetFocusedRowCellValue("cantidad"), Decimal)

        If cantidad_real < cant_pedida + cant_atendi + cant_devuelta Then
            gvDetalle.SetFocusedValue(0)
            AlertControl1.Show(Me, "Denegado", "No puedo ingresar una cantidad mayor al Pedido.", "", My.Resources.problema)
        End If
        actualizaLabels()
    End Sub
    Private Sub cboEmpresas_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboEmpresas.EditValueChanged
        ' Filters the detail grid to the selected company with a custom "[idempresa]=" expression.
        Dim stringBusqueda As String = "[idempresa]=" & cboEmpresas.EditValue
        gvDetalle.Columns("idempresa").FilterInfo = New ColumnFilterInfo(ColumnFilterType.Custom, Nothing, stringBusqueda, cboEmpresas.Text)

        ' The perception flag and perceptions reload only when the company row has a non-null
        ' flag; otherwise the previous flag stays.
        If Not IsDBNull(cboEmpresas.GetColumnValue("flag_agente_percepcion")) Then
            If cboEmpresas.GetColumnValue("flag_agente_percepcion") = "S" Then
                flag_agente_percepcion = True
            Else
                flag_agente_percepcion = False
            End If
            Percepciones()
        End If

        ' Reloads the document series and then the warehouse guide series for the new company.
        Serie()

        SerieGuias()

    End Sub
End Class
