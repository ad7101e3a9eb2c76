' Builds the inventory movement and payment records for an invoice created from a marketplace
' order, and keeps the form's numbering, validation and totals up to date while the user edits it.
' Grabar_Kardex and movimientoDocumento do not save anything; they fill the form-level BE_Kardex
' and BEmovimiento fields from the invoice entity passed in, the form's controls, and the order
' row focused in gvPrincipal. SerieGuias and buscaCorrelativo suggest the next warehouse document
' number from the series tables. Changes to the company or to detail quantities reload the series
' and call actualizaLabels, which rewrites each detail row's discount and amount in TBDet and the
' totals shown on the form.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports System.Configuration

Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Design
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraRichEdit

Imports System.Windows.Forms
Imports System.Speech.Synthesis

Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns

Imports DevExpress.XtraGrid
Imports System.Data
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Spreadsheet
Imports Notificaciones.NotificacionEventos

Imports System.ComponentModel.DataAnnotations
Imports Mantenimientos.Win.Library
Imports System.Runtime.InteropServices
Imports Google.Apis.Drive.v3.Data
Imports RabbitMQ.Client
Imports System.Runtime.Serialization.Json


Partial Public Class FacturarPedidosLinio
    Inherits DevExpress.XtraEditors.XtraForm


#Region " Funciones "

    ''' <summary>
    ''' Does nothing unless chAfectaInventario is "S". The header and detail lines come from the
    ''' form controls, and the order and pedido ids come from the row focused in gvPrincipal, so
    ''' that row must be the order being invoiced.
    ''' </summary>
    Public Sub Grabar_Kardex(ByVal BEx As Documento_Transaccion_BE)

        If chAfectaInventario.EditValue = "S" Then

            Dim glosa As String = ""

            If gvPrincipal.GetFocusedRowCellValue("IDORDER").ToString <> "" Then
                ' The reference is padded to three digits for the series and six for the number,
                ' so series 1 and number 42 give "001-000042".
                glosa = " | " & BE.Abreviado_documento & " " & BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("000000")
            Else
                glosa = " | " & BE.Abreviado_documento & " " & BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("000000")

            End If


            BE_Kardex.Glosa &= glosa

            Dim _glosa As String = String.Empty

            ' The final gloss is the movement name plus that reference, with the observation text
            ' put in front of it when one is entered.
            If txtObs.EditValue = "" Then
                _glosa = cbMovimiento.Text & glosa
            Else
                _glosa = txtObs.EditValue & " | " & cbMovimiento.Text & glosa
            End If

            BE_Kardex.IdKardex = 0 ' cuando se inserte, reemplazar con el identity de la cabecera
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
            BE_Kardex.Glosa = _glosa
            BE_Kardex.IdMovimiento = cbMovimiento.EditValue
            BE_Kardex.Codigo_Moneda = cbMoneda.EditValue
            BE_Kardex.Codigo_Documento_Factura = ""
            BE_Kardex.Numero_Documento_Factura = ""
            BE_Kardex.Codigo_Transportista = 0
            BE_Kardex.Fecha_traslado = deFechaEmision.EditValue
            ' The delivery address is taken from the first row of the client lookup's table.
            BE_Kardex.Direccion_entrega = busCliente.Tabla.Rows(0)("direccion_entrega_cliente")

            Dim CorrelativoDetSalidaAlmacen As Integer = 0

            Dim oListadoDetKardex = New List(Of Kardex_BE.DetalleBE)

            Dim BE_Det As New Documento_Transaccion_BE.DetalleBE
            Dim BE_DetalleKardex As Kardex_BE.DetalleBE

            ' Each invoice line becomes one detail line.
            For Each BE_Det In BEx.Detalles
                BE_DetalleKardex = New Kardex_BE.DetalleBE

                ' InStr returning 1 means the product text starts with "GASTOS ENVIO", so those
                ' lines never reach the kardex.
                If InStr(BE_Det.Producto, "GASTOS ENVIO") = 1 Then Continue For

                ' The counter only moves for lines that are kept, so the sequence has no gaps:
                ' lines A, GASTOS ENVIO, B get 1 and 2.
                CorrelativoDetSalidaAlmacen += 1

                BE_DetalleKardex.Secuencia = CorrelativoDetSalidaAlmacen
                BE_DetalleKardex.Codigo_Producto = BE_Det.Codigo_Producto
                BE_DetalleKardex.Cantidad = BE_Det.Cantidad
                BE_DetalleKardex.Precio_Unitario = BE_Det.Precio_Unitario
                BE_DetalleKardex.Costo_Movimiento = 0
                BE_DetalleKardex.Codigo_UniMed = BE_Det.Codigo_UniMed
                BE_DetalleKardex.Partida = ""
                BE_DetalleKardex.IdOrden = 0
                BE_DetalleKardex.Cantidad_Atendida_Orden_Compra = 0
                BE_DetalleKardex.IdRequerimiento = 0
                BE_DetalleKardex.Cantidad_Atendida_Requerimiento = 0
                BE_DetalleKardex.idpedido = gvPrincipal.GetFocusedRowCellValue("idpedido")

                oListadoDetKardex.Add(BE_DetalleKardex)

            Next

            BE_Kardex.Detalles = oListadoDetKardex

        End If

    End Sub

#Region "Movimiento de Facturas"

    Public Sub movimientoDocumento(BEx As Documento_Transaccion_BE)
        ' ToUpper makes the gateway match case-insensitive. For any other gateway, BEmovimiento is
        ' emptied, so that order saves no payment line.
        Dim sMarketplace = gvPrincipal.GetFocusedRowCellValue("payment_gateway").ToString().ToUpper()
        If sMarketplace = "MERCADO_PAGO" Then
            Dim BEmovimiento_ As New Documento_Transaccion_BE.MovimientoBE

            ' Uses the first bank account listed for the branch in the idsucursal app setting.
            ' With no account, the bank and account codes stay empty strings.
            Dim dtCuentaBanco = Cuenta_Banco_BL.Listar_Todos("a.idsucursal=" + ConfigurationManager.AppSettings("idsucursal"))
            Dim gbanco As String = String.Empty
            Dim gcuenta As String = String.Empty

            If dtCuentaBanco.Rows.Count > 0 Then
                gbanco = dtCuentaBanco.Rows(0)("codigo_banco")
                gcuenta = dtCuentaBanco.Rows(0)("cuenta_banco")
            End If

            ' Replaces any earlier list, so after this runs BEmovimiento holds exactly this one
            ' payment line.
            BEmovimiento = New List(Of Documento_Transaccion_BE.MovimientoBE)

            BEmovimiento_.codigo_banco = gbanco
            BEmovimiento_.codigo_moneda = cbMoneda.EditValue
            BEmovimiento_.cuenta_banco = gcuenta
            ' The payment covers the whole invoice total.
            BEmovimiento_.importe = BEx.Importe_Total
            BEmovimiento_.iddistribucion = 0
            BEmovimiento_.fecha = Now.Date
            BEmovimiento_.idtransaccion = 0
            BEmovimiento_.tipo_cambio = txtTipoCambio.EditValue
            BEmovimiento_.codigo_estado = "01"
            BEmovimiento_.flag_cancelacion_auto = "S"
            BEmovimiento_.flag_pos = "N"
            BEmovimiento_.idauditoria = 0

            ' With rate 4 and total 100, code "01" gives importe_mn 100 and importe_me 25, and
            ' code "02" gives importe_mn 400 and importe_me 100. Any other currency code leaves
            ' both amounts unset.
            If cbMoneda.EditValue = "01" Then
                BEmovimiento_.importe_mn = BEx.Importe_Total
                BEmovimiento_.importe_me = BEx.Importe_Total / txtTipoCambio.EditValue
            ElseIf cbMoneda.EditValue = "02" Then
                BEmovimiento_.importe_mn = BEx.Importe_Total * txtTipoCambio.EditValue
                BEmovimiento_.importe_me = BEx.Importe_Total
            End If

            BEmovimiento_.codigo_forma_pagoventa = "019"
            BEmovimiento_.flag_predeterminado = "S"
            BEmovimiento.Add(BEmovimiento_)
        Else
            BEmovimiento = New List(Of Documento_Transaccion_BE.MovimientoBE)
        End If


    End Sub

#End Region

    ''' <summary>
    ''' Fills the series combo with document "005" series from the branches tied to the selected
    ''' warehouse, for the selected company.
    ''' </summary>
    Public Sub SerieGuias()
        ' Val turns an empty or non-numeric warehouse value into 0, so the filter still builds.
        TBSeries = TelviZo.BusinessLogic.Documento_Serie_BL.Lista_CB("005", "a.idsucursal IN ( SELECT IDSUCURSAL FROM M_SUCURSALES WITH (NOLOCK) WHERE IDALMACEN = " & CInt(Val(busAlmacen.EditValue)) & ")", cboEmpresas.EditValue)

        If TBSeries.Rows.Count > 0 Then
            cboSeriesAlmacen.Properties.DataSource = TBSeries
            ' The first series is picked by default, and the suggested number is that series'
            ' numero_actual plus one: 120 gives 121.
            cboSeriesAlmacen.ItemIndex = 0
            txtNumeroDocumentoAlmacen.EditValue = Val(TBSeries.Rows(0)("numero_actual")) + 1
        Else
            ' With no series, the number is reset to 0 and the user is warned.
            cboSeriesAlmacen.Properties.DataSource = Nothing
            txtNumeroDocumentoAlmacen.EditValue = 0
            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
        End If

    End Sub

    ''' <summary>
    ''' Suggests the next number for whichever warehouse document is chosen in rgDocumentoAlmacen.
    ''' Any other value leaves the number as it was.
    ''' </summary>
    Public Sub buscaCorrelativo()

        Select Case rgDocumentoAlmacen.EditValue

            Case "005"

                TBDocumento = TelviZo.BusinessLogic.SeriesDocumento_BL.buscaCorrelativoPorDocumentoPorSerie("005", cboSeriesAlmacen.EditValue, cboEmpresas.EditValue)
                ' If the series is not found, the number keeps its previous value.
                If TBDocumento.Rows.Count > 0 Then
                    txtNumeroDocumentoAlmacen.EditValue = Val(TBDocumento.Rows(0)("numero_actual")) + 1


                End If

            Case "008"

                ' Document "008" takes its number from the warehouse itself rather than from a
                ' series.
                txtNumeroDocumentoAlmacen.EditValue = Almacen_BL.Obtener_Numero_Documento("S", Val(busAlmacen.EditValue))

        End Select


    End Sub


    Private Sub cboSeries_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeriesAlmacen.EditValueChanged

        ' The number is only recalculated once init is True.
        If init Then
            buscaCorrelativo()
        End If


    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure. That failure shows an alert,
    ''' focuses its control and returns False.
    ''' </summary>
    Function Validar_Cabecera() As Boolean
        txtObs.Focus()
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
        If txtNumero.EditValue = 0 Then
            AlertControl1.Show(Me, "Denegado", "Falta ingresar el Numero del Documento", "", My.Resources.problema)
            txtNumero.Focus()
            Return False
        End If
        If cbFormaPago.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir la Forma de Pago", "", My.Resources.problema)
            cbFormaPago.Focus()
            Return False
        End If
        ' A warehouse is required only when the invoice affects inventory.
        If chAfectaInventario.EditValue = "S" Then
            If busAlmacen.EditValue = Nothing Then
                AlertControl1.Show(Me, "Denegado", "Falta elegir el Almacen", "", My.Resources.problema)
                busAlmacen.Focus()
                Return False
            End If
        End If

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

        ' Reads the first row of the document lookup. For a credit note this disables busCliente2
        ' and validation goes on.
        If busDocumento.Tabla.Rows(0)("flag_notacredito") = "S" Then
            busCliente2.Enabled = False
        End If

        If cboMotivo.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe indicar el Motivo.", "", My.Resources.problema)
            cboMotivo.Focus()
            Return False
        End If

        ' Motive "01" also needs a warehouse document number; Nothing and an empty string both
        ' count as missing.
        If cboMotivo.EditValue = "01" AndAlso (txtNumeroDocumentoAlmacen.EditValue Is Nothing OrElse txtNumeroDocumentoAlmacen.EditValue.ToString = "") Then
            AlertControl1.Show(Me, "Denegado", "Debe indicar Nro Serie.", "", My.Resources.problema)
            txtNumeroDocumentoAlmacen.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Recomputes every detail row and the form totals from TBDet. It is called after edits to
    ''' quantities and can be called again at any time, because all totals start again from zero.
    ''' </summary>
    Public Sub actualizaLabels()
        Dim base_total, igv_total, impuesto_total, base_preimpuesto As Decimal
        base_total = 0
        base_preimpuesto = 0
        igv_total = 0
        impuesto_total = 0
        Dim base_inafecto As Decimal
        base_inafecto = 0
        Dim descuento_total As Decimal
        descuento_total = 0

        txtImporteNeto.EditValue = 0.0
        txtImporteDescuento.EditValue = 0.0
        txtImporteImpuesto.EditValue = 0.0
        txtImportePercepcion.EditValue = 0.0
        txtImporteTotal.EditValue = 0.0

        For Each row As DataRow In TBDet.Rows
            Dim preimpuesto, descuento As Decimal
            preimpuesto = 0
            descuento = 0

            ' Example: 2 units at 59 give 118. At 10% the discount is 11.8 and the row importe is
            ' 106.2, both written back into the row.
            preimpuesto = row("atender_ahora") * row("precio_publico")
            descuento = preimpuesto * (row("porcentaje_descuento") / 100)
            row("descuento") = descuento
            preimpuesto = preimpuesto - descuento
            row("importe") = preimpuesto
            descuento_total = descuento_total + descuento

            ' Rows flagged inafecto go into their own base, so they never get IGV.
            If row("flag_inafecto") = "S" Then ' Si es inafecto
                base_inafecto = base_inafecto + preimpuesto
            Else
                base_preimpuesto = base_preimpuesto + preimpuesto
            End If

        Next

        ' Marks the written discount and importe values as accepted, so the table shows no pending
        ' changes after recalculation.
        TBDet.AcceptChanges()

        base_total = base_preimpuesto

        'CALCULOS EN DETERMINADO IMPUESTO:
        igv_total = base_total * (IGV / 100)
        impuesto_total = base_total + igv_total


        ' When the flag is "N", the IGV is taken out of the base. With IGV 18 and base 118, neto
        ' is 100, impuesto is 18, and total is 118 plus the inafecto base.
        If chIncluyeIGV.EditValue = "N" Then

            txtImporteDescuento.EditValue = descuento_total
            txtImporteNeto.EditValue = base_total / (1 + (IGV / 100))
            txtImporteImpuesto.EditValue = txtImporteNeto.EditValue * (IGV / 100)
            txtImporteNeto.EditValue = txtImporteNeto.EditValue + base_inafecto
            txtImporteTotal.EditValue = base_total + base_inafecto
        Else

            txtImporteDescuento.EditValue = descuento_total
            txtImporteNeto.EditValue = base_total + base_inafecto
            txtImporteImpuesto.EditValue = igv_total
            txtImporteTotal.EditValue = impuesto_total + base_inafecto

        End If

        ' Percepción is only applied when percepción data has been loaded.
        If Not IsNothing(TBPercepciones) AndAlso TBPercepciones.Rows.Count > 0 Then

            Select Case busDocumento.Codigo
                Case "001"
                    ' For document "001", any positive rate applies: total 118 at 2% adds 2.36,
                    ' giving 120.36.
                    If txtPorcPercepcion.EditValue > 0 Then
                        txtImportePercepcion.EditValue = txtImporteTotal.EditValue * (txtPorcPercepcion.EditValue / 100)
                        txtImporteTotal.EditValue = txtImporteTotal.EditValue + txtImportePercepcion.EditValue
                    Else
                        txtImportePercepcion.EditValue = 0
                    End If
                Case "002"
                    ' For document "002", percepción applies only when the base plus IGV, inafecto
                    ' excluded, is above base_percepcion.
                    If impuesto_total > base_percepcion Then
                        If txtPorcPercepcion.EditValue > 0 Then
                            txtImportePercepcion.EditValue = txtImporteTotal.EditValue * (txtPorcPercepcion.EditValue / 100)
                            txtImporteTotal.EditValue = txtImporteTotal.EditValue + txtImportePercepcion.EditValue
                        End If
                    Else
                        txtImportePercepcion.EditValue = 0
                    End If
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Rejects a quantity that would serve more than was ordered. For example, order 10, already
    ''' served 4, served by warehouse 3 and now 5 makes 12, so the edited cell is set back to 0.
    ''' </summary>
    Private Sub gvDetalle_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvDetalle.CellValueChanged


        Dim cantidad_atender As Decimal = CDec(gvDetalle.GetFocusedRowCellValue("atender_ahora"))
        Dim cantidad_atendida As Decimal = CDec(gvDetalle.GetFocusedRowCellValue("cantidad_atendida"))
        Dim cantidad_atendida_almacen As Decimal = CDec(gvDetalle.GetFocusedRowCellValue("atendido_almacen"))
        Dim cantidad_pedido As Decimal = CDec(gvDetalle.GetFocusedRowCellValue("cantidad"))


        If cantidad_pedido < (cantidad_atender + cantidad_atendida + cantidad_atendida_almacen) Then
            gvDetalle.SetFocusedValue(0)

            AlertControl1.Show(Me, "Denegado", "No puedo ingresar una cantidad mayor al Pedido.", "", My.Resources.problema)

        End If

        ' Totals are recalculated whether or not the value was rejected.
        actualizaLabels()

    End Sub

    ''' <summary>
    ''' Shows only the detail rows of the selected company, refreshes the percepción setting and
    ''' reloads both document series.
    ''' </summary>
    Private Sub cboEmpresas_EditValueChanged(sender As Object, e As EventArgs) Handles cboEmpresas.EditValueChanged
        Dim strFiltro As String = "[idempresa]=" & cboEmpresas.EditValue
        gvDetalle.Columns("idempresa").FilterInfo = New ColumnFilterInfo(ColumnFilterType.Custom, Nothing, strFiltro, cboEmpresas.Text)

        ' When the company's percepción flag is null, flag_agente_percepcion keeps its previous
        ' value and Percepciones is not called.
        If Not IsDBNull(cboEmpresas.GetColumnValue("flag_agente_percepcion")) Then
            If cboEmpresas.GetColumnValue("flag_agente_percepcion") = "S" Then
                flag_agente_percepcion = True
            Else
                flag_agente_percepcion = False
            End If

            Percepciones()
        End If

        ' Both series lists depend on the company, so they are reloaded after every company
        ' change.
        Me.Serie()
        Me.SerieGuias()

    End Sub

#End Region


End Class
