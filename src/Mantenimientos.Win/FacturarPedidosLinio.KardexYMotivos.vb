' Fills the form's pending warehouse (kardex) and bank-movement entities from a marketplace order
' being invoiced. It also wires the form's events and configures the warehouse-document controls
' from the selected invoicing motive. Picking an order in the grid copies its values into the
' header controls and starts a background worker. Choosing a document loads its series and
' motives. Setting a motive runs configurarMotivos, which decides whether inventory is affected.
' Grabar_KardexMasivo reads that decision later.
Imports System.Configuration
Imports Configuration = System.Configuration
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System
Imports System.Data
Imports System.Math
Imports System.Configuration.ConfigurationManager
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports System.Windows.Forms

Partial Public Class FacturarPedidosLinio
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Grabar Kardex"


    ''' <summary>
    ''' Fills the form-level BE_Kardex header and detail lines only when the motive turned inventory
    ''' on (chAfectaInventario = "S"); otherwise BE_Kardex is left as it was. Nothing is returned,
    ''' so callers must read BE_Kardex after the call.
    ''' </summary>
    Sub Grabar_KardexMasivo(ByVal BEx As Documento_Transaccion_BE, ByVal idpedido As Integer, ByVal idorder As Integer)
        ' AGREGAR KARDEX
        If chAfectaInventario.EditValue = "S" Then

            ' Suffix naming the sales document: with Numero_Serie 1 and Numero_Documento 42 it
            ' reads " | <abbreviation> 001-000042", since the formats pad to 3 and 6 digits.
            Dim glosaAlm As String
            If idorder <> 0 Then
                glosaAlm = " | " & BE.Abreviado_documento & " " & BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("000000")
            Else
                glosaAlm = " | " & BE.Abreviado_documento & " " & BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("000000")
            End If


            BE_Kardex.Glosa += glosaAlm

            ' The final glosa puts the user's observation first when there is one, for example
            ' "obs | <movement text> | <doc>"; without it, only the movement text and document
            ' suffix remain.
            Dim glosa As String = String.Empty
            If txtObs.EditValue = "" Then
                glosa = cbMovimiento.Text & glosaAlm
            Else
                glosa = txtObs.EditValue & " | " & cbMovimiento.Text & glosaAlm
            End If

            BE_Kardex.IdKardex = 0
            BE_Kardex.IdAlmacen = busAlmacen.EditValue
            BE_Kardex.Numero_Serie = cboSeriesAlmacen.EditValue
            BE_Kardex.Numero_Documento = txtNumeroDocumentoAlmacen.EditValue
            BE_Kardex.IdAuditoria = 0
            BE_Kardex.Codigo_Documento = rgDocumentoAlmacen.EditValue
            ' The emission date also serves as the kardex date and, further down, as the transfer
            ' date.
            BE_Kardex.Fecha = deFechaEmision.EditValue
            BE_Kardex.Tipo_Cambio_Almacen = txtTipoCambio.EditValue
            BE_Kardex.Tipo_Persona = 1
            BE_Kardex.IdPersona = busCliente.Codigo
            BE_Kardex.Nombre = BE.Nombre
            BE_Kardex.IDORDER = idorder
            BE_Kardex.Glosa = glosa
            BE_Kardex.IdMovimiento = cbMovimiento.EditValue
            BE_Kardex.Codigo_Moneda = cbMoneda.EditValue
            BE_Kardex.Codigo_Documento_Factura = ""
            BE_Kardex.Numero_Documento_Factura = ""
            BE_Kardex.Codigo_Transportista = 0
            BE_Kardex.Fecha_traslado = deFechaEmision.EditValue
            ' Reads the first row of the customer lookup's table, so a customer must already be
            ' loaded or this indexing fails.
            BE_Kardex.Direccion_entrega = busCliente.Tabla.Rows(0)("direccion_entrega_cliente")

            'entidad detalle de kardex
            Dim conse As Integer = 0
            Dim BE_KardexDetalle As New Kardex_BE.DetalleBE
            Dim BE_Kardexlst As New List(Of Kardex_BE.DetalleBE)

            Dim BEarticulo As New Documento_Transaccion_BE.DetalleBE
            ' Builds one kardex line per invoiced item, taken from BEx rather than the form's BE.
            For Each BEarticulo In BEx.Detalles

                Dim DetalleKardex As New Kardex_BE.DetalleBE

                ' InStr returns 1 only when "GASTOS ENVIO" starts the product text, so such
                ' shipping-charge lines are left out of the stock movement.
                If InStr(BEarticulo.Producto, "GASTOS ENVIO") = 1 Then

                Else
                    ' Sequence numbers count only the kept lines: for items [A, GASTOS ENVIO…, B],
                    ' A gets 1 and B gets 2.
                    conse = conse + 1
                    DetalleKardex.Secuencia = conse
                    DetalleKardex.Codigo_Producto = BEarticulo.Codigo_Producto
                    DetalleKardex.Cantidad = BEarticulo.Cantidad
                    DetalleKardex.Precio_Unitario = BEarticulo.Precio_Unitario
                    DetalleKardex.Costo_Movimiento = 0.0
                    DetalleKardex.Codigo_UniMed = BEarticulo.Codigo_UniMed
                    DetalleKardex.Partida = ""
                    DetalleKardex.IdOrden = 0
                    DetalleKardex.Cantidad_Atendida_Orden_Compra = 0.0
                    DetalleKardex.IdRequerimiento = 0
                    DetalleKardex.Cantidad_Atendida_Requerimiento = 0.0
                    ' Every line carries the same order id passed in, linking the stock movement
                    ' back to the order.
                    DetalleKardex.idpedido = idpedido
                    BE_Kardexlst.Add(DetalleKardex)
                End If

            Next
            ' Replaces any earlier detail list on BE_Kardex rather than appending to it.
            BE_Kardex.Detalles = BE_Kardexlst
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Only the MERCADO_PAGO gateway, compared case-insensitively, produces a bank movement; any other empties BEmovimiento.
    ''' payment_gateway must not be Nothing, since ToUpper is called on it.
    ''' </summary>
    Sub movimientoDocumentoMasivo(ByVal BEx As Documento_Transaccion_BE, ByVal payment_gateway As String)
        If payment_gateway.ToUpper = "MERCADO_PAGO" Then
            Dim BEmovimientolinio As New Documento_Transaccion_BE.MovimientoBE
            ' Bank accounts are filtered by the branch id in the application's appSettings
            ' "idsucursal". Only the first returned row is used. With no rows, the bank code and
            ' account stay empty strings.
            Dim tbCuentaBanco As DataTable = Cuenta_Banco_BL.Listar_Todos("a.idsucursal=" + Configuration.ConfigurationManager.AppSettings("idsucursal"))
            Dim codigo_banco As String = String.Empty
            Dim cuenta_banco As String = String.Empty


            If tbCuentaBanco.Rows.Count > 0 Then
                codigo_banco = tbCuentaBanco.Rows(0).Item("codigo_banco")
                cuenta_banco = tbCuentaBanco.Rows(0).Item("cuenta_banco")

            End If
            ' A fresh list is created each call, so BEmovimiento holds at most this one movement.
            BEmovimiento = New List(Of Documento_Transaccion_BE.MovimientoBE)

            BEmovimientolinio.codigo_banco = codigo_banco
            BEmovimientolinio.codigo_moneda = cbMoneda.EditValue
            BEmovimientolinio.cuenta_banco = cuenta_banco
            ' The movement amount is the whole document total, with one payment line covering the
            ' full invoice.
            BEmovimientolinio.importe = BEx.Importe_Total
            BEmovimientolinio.iddistribucion = 0
            BEmovimientolinio.fecha = Now.Date
            BEmovimientolinio.idtransaccion = 0
            BEmovimientolinio.tipo_cambio = txtTipoCambio.EditValue
            BEmovimientolinio.codigo_estado = "01"
            BEmovimientolinio.flag_cancelacion_auto = "S"
            BEmovimientolinio.flag_pos = "N"
            BEmovimientolinio.idauditoria = 0

            ' Fills both currency amounts from the exchange rate. With a total of 100 and a rate
            ' of 4, "01" gives mn 100 and me 25, while "02" gives mn 400 and me 100. Any other
            ' currency code leaves both unset.
            If cbMoneda.EditValue = "01" Then
                BEmovimientolinio.importe_mn = BEx.Importe_Total
                BEmovimientolinio.importe_me = BEx.Importe_Total / txtTipoCambio.EditValue
            ElseIf cbMoneda.EditValue = "02" Then
                BEmovimientolinio.importe_mn = BEx.Importe_Total * txtTipoCambio.EditValue
                BEmovimientolinio.importe_me = BEx.Importe_Total
            End If

            BEmovimientolinio.codigo_forma_pagoventa = "019"
            BEmovimientolinio.flag_predeterminado = "S"
            BEmovimiento.Add(BEmovimientolinio)
        Else
            ' Other gateways still get an empty list, so stale movements from an earlier order are
            ' not kept.
            BEmovimiento = New List(Of Documento_Transaccion_BE.MovimientoBE)
        End If

    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    ''' <summary>
    ''' Runs actualizar_inicio on the worker thread of hiloDatos.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub
    ''' <summary>
    ''' RunWorkerCompleted is raised back on the thread that started the worker, so actualizar_fin
    ''' can work with the form after the load.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        ' The search requires a warehouse selection; without it, only an alert is shown.
        If cbAlmacen.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar al menos un almacén", "", My.Resources.problema)
        Else
            actualizar()
        End If
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub


    Private Sub busDocumento_Actualizado(Valor As System.String) Handles busDocumento.Actualizado
        ' Series must be loaded before motives, because picking a default motive immediately runs
        ' configurarMotivos through cboMotivo_EditValueChanged.
        If busDocumento.Codigo <> Nothing Then
            Serie()
            traerMotivos()
        End If
    End Sub

    Sub traerMotivos()
        Try
            TBMotivos = Documento_BL.traerMotivos(busDocumento.Codigo, "")
            cboMotivo.Properties.DataSource = TBMotivos
            ' Chooses the motive flagged as default. If several rows carry the flag, the last one
            ' wins; if none does, the current selection is kept.
            For Each row As DataRow In TBMotivos.Select("FLAG_PREDETERMINADO='S'")
                cboMotivo.EditValue = row("codigo_motivo")
            Next
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Serie()
        Try
            ' Lists the document's series for any branch belonging to the selected warehouse, so
            ' busAlmacen should be set before this runs.
            TB_Serie = Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal IN ( SELECT IDSUCURSAL FROM M_SUCURSALES WITH (NOLOCK) WHERE IDALMACEN = " & CInt(busAlmacen.EditValue) & ")", 0)
            If TB_Serie.Rows.Count > 0 Then
                cbSerie.Properties.DataSource = TB_Serie
                cbSerie.ItemIndex = 0
                ' The next number is the selected series' numero_actual plus one: a series at 150
                ' proposes 151.
                For Each row As DataRow In TB_Serie.Select("numero_serie=" & IIf(cbSerie.EditValue = Nothing, 0, cbSerie.EditValue))
                    numero_actual = row("numero_actual") + 1
                Next
                txtNumero.EditValue = numero_actual
            Else
                ' With no series, the number is reset to 0 and the user is told they cannot
                ' continue.
                cbSerie.Properties.DataSource = Nothing
                txtNumero.EditValue = 0
                AlertControl1.Show(Me, "Denegado", "No se encontro ninguna serie, no puede continuar.", "", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub cboMotivo_EditValueChanged(sender As Object, e As EventArgs) Handles cboMotivo.EditValueChanged
        configurarMotivos()
    End Sub
    Sub configurarMotivos()
        Try
            ' Resets controls to "no inventory, everything editable" before applying the motive's
            ' flags. Because the blocks below run in sequence, a later matching flag overrides an
            ' earlier one.
            chAfectaInventario.EditValue = "N"
            chAfectaInventario.Enabled = True
            busAlmacen.Enabled = True
            cbMovimiento.Enabled = True

            ' Contra-pedido motives force inventory on and take the warehouse document and
            ' movement from the motive row. traerMovimientos runs first so the movement list is
            ' loaded before the motive's movement is assigned.
            If cboMotivo.GetColumnValue("FLAG_CONTRA_PEDIDO") = "S" Then
                chAfectaInventario.EditValue = "S"
                chAfectaInventario.Enabled = False
                busAlmacen.Enabled = True
                cbMovimiento.Enabled = True
                traerMovimientos()
                rgDocumentoAlmacen.EditValue = cboMotivo.GetColumnValue("CODIGO_DOCUMENTO_ALMACEN")
                cbMovimiento.EditValue = cboMotivo.GetColumnValue("IDMOVIMIENTO")

                ' Document "005" uses its own series lookup; any other warehouse document uses
                ' buscaCorrelativo.
                If rgDocumentoAlmacen.EditValue = "005" Then
                    SerieGuias()
                Else
                    buscaCorrelativo()
                End If
            End If

            ' Contra-stock motives do the same as contra-pedido and also show the warehouse
            ' document fields, filling their series and number through documentoAlmacen.
            If cboMotivo.GetColumnValue("FLAG_CONTRA_STOCK") = "S" Then
                lblAlmacen.Visible = True
                busAlmacen.Visible = True
                chAfectaInventario.EditValue = "S"
                chAfectaInventario.Enabled = False
                busAlmacen.Enabled = True
                cbMovimiento.Enabled = True
                traerMovimientos()
                rgDocumentoAlmacen.EditValue = cboMotivo.GetColumnValue("CODIGO_DOCUMENTO_ALMACEN")
                cbMovimiento.EditValue = cboMotivo.GetColumnValue("IDMOVIMIENTO")
                If rgDocumentoAlmacen.EditValue = "005" Then
                    SerieGuias()
                Else
                    buscaCorrelativo()
                End If
                camposDocAlmacen(True)
                documentoAlmacen()
                cboSeriesAlmacen.Visible = True
                rgDocumentoAlmacen.Visible = True
            End If
            If cboMotivo.GetColumnValue("FLAG_REQUIERE_FACTURA") = "S" Then

            Else

            End If

            ' Runs after the contra-stock block, so a motive with both flags ends with the
            ' warehouse number fields hidden.
            If cboMotivo.GetColumnValue("FLAG_CONTRA_PEDIDO") = "S" Then
                camposDocAlmacen(False)
            End If

            ' Contra-guía and contra-OD motives turn inventory off and lock the warehouse and
            ' movement selectors. As a result Grabar_KardexMasivo builds no kardex for them.
            If cboMotivo.GetColumnValue("FLAG_CONTRA_GUIA") = "S" Then
                chAfectaInventario.EditValue = "N"
                chAfectaInventario.Enabled = False
                busAlmacen.Enabled = False
                cbMovimiento.Enabled = False
                rgDocumentoAlmacen.Visible = False
                cboSeriesAlmacen.Visible = False
                rgDocumentoAlmacen.EditValue = cboMotivo.GetColumnValue("CODIGO_DOCUMENTO_ALMACEN")
                camposDocAlmacen(False)
            End If
            If cboMotivo.GetColumnValue("FLAG_CONTRA_OD") = "S" Then
                chAfectaInventario.EditValue = "N"
                chAfectaInventario.Enabled = False
                busAlmacen.Enabled = False
                cbMovimiento.Enabled = False
                camposDocAlmacen(False)
            End If
            If cboMotivo.GetColumnValue("FLAG_CONSIGNACIONES") = "S" Then

            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Toggles only the labels and the number box; the series combo and document radio group are
    ''' shown or hidden by the callers.
    ''' </summary>
    Sub camposDocAlmacen(ByVal flag As Boolean)
        lblSerieAlmacen.Visible = flag
        lblNumeroAlmacen.Visible = flag
        lbldocumentosAlmacen.Visible = flag
        txtNumeroDocumentoAlmacen.Visible = flag
    End Sub
    Sub documentoAlmacen()
        Dim dt As New DataTable
        ' For an already saved transaction (IdTransaccion > 0), the warehouse document controls
        ' are hidden unless the movement is 3. No series is reloaded in that case.
        If BE.IdTransaccion > 0 Then
            If cbMovimiento.EditValue <> 3 Then
                lbldocumentosAlmacen.Visible = False
                cboSeriesAlmacen.Visible = False
                lblSerieAlmacen.Visible = False
                txtNumeroDocumentoAlmacen.Visible = False
                lblNumeroAlmacen.Visible = False
                rgDocumentoAlmacen.Visible = False

            End If
        Else
            If rgDocumentoAlmacen.EditValue = "005" Then
                cboSeriesAlmacen.Enabled = True

                dt = Documento_Serie_BL.Lista_CB("005", "a.idsucursal IN ( SELECT IDSUCURSAL FROM M_SUCURSALES WITH (NOLOCK) WHERE IDALMACEN = " & CInt(busAlmacen.EditValue) & ")", 0)
                If dt.Rows.Count > 0 Then
                    cboSeriesAlmacen.Properties.DataSource = dt
                    cboSeriesAlmacen.ItemIndex = 0
                    ' Proposes the first "005" series' numero_actual plus one as the warehouse
                    ' document number.
                    txtNumeroDocumentoAlmacen.EditValue = Val(dt.Rows(0).Item("numero_actual")) + 1
                Else
                    cboSeriesAlmacen.Properties.DataSource = Nothing
                    txtNumeroDocumentoAlmacen.EditValue = 0
                    AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
                End If
            Else
                cboSeriesAlmacen.Properties.DataSource = Nothing
                cboSeriesAlmacen.Enabled = False
                buscaCorrelativo()
            End If
        End If
    End Sub

    Sub traerMovimientos()
        Try
            If busAlmacen.EditValue <> Nothing Then
                If busDocumento.Codigo <> Nothing Then
                    ' The first row of the document lookup decides the movement list: the
                    ' credit-note flag "S" requests movements of type "E", and anything else
                    ' requests type "S".
                    If busDocumento.Tabla.Rows(0).Item("flag_notacredito") = "S" Then
                        cbMovimiento.Properties.DataSource = Almacen_Movimiento_BL.traerMovimientosPorAlmacen(busAlmacen.EditValue, "E")
                    Else
                        cbMovimiento.Properties.DataSource = Almacen_Movimiento_BL.traerMovimientosPorAlmacen(busAlmacen.EditValue, "S")
                    End If

                End If
            Else

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Any update of busCliente2 reruns the grid search.
    ''' </summary>
    Private Sub busCliente_Actualizado(Valor As System.String) Handles busCliente2.Actualizado
        actualizar()
    End Sub

    Private Sub gcPrincipal_Click_1(sender As Object, e As System.EventArgs) Handles gcPrincipal.Click
        verDetalle()
    End Sub

    Sub verDetalle()
        ' These two steps happen before the row check, so clicking a row without idpedido leaves
        ' the new button disabled and the progress bar shown.
        btnNuevo.Enabled = False
        beProgreso.Visibility = (DevExpress.XtraBars.BarItemVisibility.Always)
        If gvPrincipal.GetFocusedRowCellValue("idpedido") = Nothing Then
        Else
            cbMoneda.EditValue = gvPrincipal.GetFocusedRowCellValue("codigo_moneda")
            cbFormaPago.EditValue = gvPrincipal.GetFocusedRowCellValue("codigo_forpag")
            busAlmacen.EditValue = gvPrincipal.GetFocusedRowCellValue("idalmacen")
            ' ToString turns a database null into "", so a missing salesperson leaves cboVendedor
            ' unchanged.
            If gvPrincipal.GetFocusedRowCellValue("idvendedor").ToString <> "" Then
                cboVendedor.Codigo = gvPrincipal.GetFocusedRowCellValue("idvendedor").ToString
            End If
            busDocumento.Codigo = gvPrincipal.GetFocusedRowCellValue("codigo_documento_generar")
            ' Orders generating document "068" get motive "01". If that changes the value,
            ' configurarMotivos runs.
            If gvPrincipal.GetFocusedRowCellValue("codigo_documento_generar") = "068" Then
                cboMotivo.EditValue = "01"
            End If
            busCliente.Codigo = gvPrincipal.GetFocusedRowCellValue("idpersona")

            chIncluyeIGV.EditValue = gvPrincipal.GetFocusedRowCellValue("flag_precio_imponible")
            txtObs.EditValue = gvPrincipal.GetFocusedRowCellValue("comentario")
            ' The grid stays disabled while the background load started on the next line runs.
            Me.gcPrincipal.Enabled = False
            Me.BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

End Class
