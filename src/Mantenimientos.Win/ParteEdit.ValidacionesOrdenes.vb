' Sets up a stock movement entry form: it hides, shows or locks controls by module, document code
' and system credential, and shows grid columns from app settings. It also stops saving when the
' warehouse or period is locked, fetches an exchange rate, and fills the detail table TB from a
' purchase order or a requirement. validaControles, parametros and personaliza all change
' visibility and can undo one another, so the order they are called in decides the final layout.
' validaBloqueoAlmacen and validaPeriodo both write btnGrabar.Enabled, so when both set it, the
' later call decides. Cargar_Orden_Compra converts costs with txtTipoCambio, so a rate must be in
' place before it runs.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic


Partial Public Class ParteEdit
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Acts only when Idmodulo is 5008: it hides currency, folio and transfer-date fields, locks
    ''' the emission date and hides printing. Any other module leaves the form untouched.
    ''' </summary>
    Public Sub validaControles()
        If Idmodulo = 5008 Then
            lblTipoCambio.Visible = False
            lblMoneda.Visible = False
            txtTipoCambio.Visible = False
            cbMoneda.Visible = False

            lblFolio.Visible = False
            txtFolio.Visible = False
            lblFechaTraslado.Visible = False
            deFechaTraslado.Visible = False

            deFechaEmision.Enabled = False


            btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            ' Nested inside the module check, so document code "005" matters only for module 5008.
            ' It then hides the toolbar actions that add, remove, import, export, receive or save
            ' lines, and locks the header fields.
            If Codigo_Documento = "005" Then

                btnNuevo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnAgregarVarios.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnEliminar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnGrabar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnImportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                BarSubItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnRepcepcionar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

                lblSucursal.Visible = False
                cboSucursal.Visible = False
                lblRazonSocial.Visible = False
                busAuxiliar.Visible = False

                txtDireccionEntrega.Enabled = False
                txtObs.Enabled = False
                cboAlmacenDestino.Enabled = False
                txtNumero_documento.Enabled = False
                cboSeries.Enabled = False
                rgTPersona.Visible = False
                lblTransportista.Visible = False
                busTransportista.Visible = False
                btnTransportista.Visible = False

            End If


        End If


    End Sub

    ''' <summary>
    ''' Shows grid columns by document code. For "005" it re-shows the folio that validaControles
    ''' may have hidden, so calling it later brings the folio back.
    ''' </summary>
    Public Sub parametros()
        Select Case Codigo_Documento
            Case "005"
                lblFolio.Visible = True
                txtFolio.Visible = True

            Case "007"
                ' Both settings checks compare with "S" exactly; a missing setting comes back as
                ' Nothing, which does not equal "S", so the column stays hidden.
                If System.Configuration.ConfigurationManager.AppSettings("flag_partidas_inventarios") = "S" Then
                    colPartida.Visible = True
                    colPartida.VisibleIndex = 7
                    TB_Partida = Partida_BL.Lista_CB("E")
                    cbPartida.DataSource = TB_Partida
                Else
                    colPartida.Visible = False
                End If

            ' Document "008" repeats the partida setup of "007" and also adds the machinery column
            ' at position 8, right after partida at 7.
            Case "008"

                If System.Configuration.ConfigurationManager.AppSettings("flag_partidas_inventarios") = "S" Then
                    colPartida.Visible = True
                    colPartida.VisibleIndex = 7
                    TB_Partida = Partida_BL.Lista_CB("E")
                    cbPartida.DataSource = TB_Partida
                Else
                    colPartida.Visible = False
                End If


                If System.Configuration.ConfigurationManager.AppSettings("flag_maquinaria_inventarios") = "S" Then
                    colMaquinaria.Visible = True
                    colMaquinaria.VisibleIndex = 8
                    cbMaquinarias.DataSource = ConsumoMaquinaria_BL.cbMaquinarias()
                Else
                    colMaquinaria.Visible = False
                End If


        End Select

        ' The frentes column does not depend on the document code. traerFrentes reads cbAlmacen,
        ' so a warehouse should be chosen before this point.
        If System.Configuration.ConfigurationManager.AppSettings("flag_requiere_frente") = "S" Then
            traerFrentes()
            colFrente.Visible = True
        End If


        ' Checked last, so the lock test sees the warehouse and emission date already on the form.
        validaBloqueoAlmacen()

    End Sub

    Sub traerFrentes()
        Try
            ' Frentes depend on the selected warehouse, so this must run after cbAlmacen has a
            ' value. On an exception an alert is shown, leaving TBFrentes and cbFrentes as they were.
            TBFrentes = Almacen_BL.almacenesFrentes(cbAlmacen.EditValue)
            cbFrentes.DataSource = TBFrentes

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Disables saving only when the selected warehouse has flag_bloqueo "S" and a fecha_bloqueo on
    ''' or after the emission date. For example, a lock date one day after the emission date
    ''' disables the button, while a lock date one day before enables it. With no warehouse, a null
    ''' flag or any flag other than "S", btnGrabar keeps its current state.
    ''' </summary>
    Sub validaBloqueoAlmacen()

        If cbAlmacen.EditValue <> Nothing Then
            If Not IsDBNull(cbAlmacen.GetColumnValue("flag_bloqueo")) Then

                If cbAlmacen.GetColumnValue("flag_bloqueo") = "S" Then
                    If CDate(cbAlmacen.GetColumnValue("fecha_bloqueo")) >= deFechaEmision.EditValue Then
                        btnGrabar.Enabled = False
                        AlertControl1.Show(Me, "Denegado", "El Almacén se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
                    Else
                        btnGrabar.Enabled = True
                    End If
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' A True result from Util.validaPeriodo counts as a locked period for the emission date and
    ''' disables saving; False always re-enables the button, even if a warehouse lock disabled it
    ''' earlier.
    ''' </summary>
    Sub validaPeriodo()
        If Util.validaPeriodo(deFechaEmision.EditValue) Then
            btnGrabar.Enabled = False
            AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
        Else
            btnGrabar.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Picks a layout by the numeric General.CredencialSistema; each listed number has its own
    ''' branch. Credentials not listed fall to Case Else and get only the branch and destination
    ''' filters.
    ''' </summary>
    Sub personaliza()
        Select Case General.CredencialSistema
            Case Is = 111

                lblVarios.Text = "OD : "

                cboGeneral.Visible = True
                lblVarios.Visible = True
                cboVendedor.Visible = True
                lblVendedor.Visible = True
                lblVarios.Visible = True
                ' Credential 111 ties the general search to distribution orders and excludes those
                ' whose flag_logistica is 'S', with null counted as 'N'.
                cboGeneral.TipoBusqueda = General.eBusqueda_Nuevo.ORDEN_DISTRIBUCION
                cboGeneral.Filtro = "isnull(a.flag_logistica,'N')<>'S'"
                ' Preselects the order only when IdOrdenDistribucion is nonzero; otherwise the
                ' search stays empty.
                If IdOrdenDistribucion <> 0 Then
                    cboGeneral.Codigo = IdOrdenDistribucion
                End If

                btnAgregarVarios.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                ' Quantity is entered as boxes and bottles instead of a single amount, so the
                ' plain quantity and stock columns are hidden.
                ColCantidad.Visible = False
                ColCajas.Visible = True
                ColBotellas.Visible = True
                colCodigoCompra.Visible = False
                colCodigoBotella.Visible = True
                colCodigoCaja.Visible = True
                colStock.Visible = False
                colObservaciones.Visible = False

                ' The box and bottle stock columns appear only for document "005" when IdRegistro
                ' is 0.
                If Codigo_Documento = "005" And IdRegistro = 0 Then
                    colStockCajas.Visible = True
                    colStoclBotellas.Visible = True
                End If


            Case Is = 131, 138, 136, 144
                ' Expects GridView1 to already have at least one format condition; index 0 is only
                ' recolored here. The currency defaults to "02".
                GridView1.FormatConditions(0).Appearance.BackColor = Color.LightYellow
                colPrecioPublico.Visible = True
                colCodigoCompra.Visible = False
                cbMoneda.EditValue = "02"


            Case Is = 40
                cbAlmacen.EditValue = 1

            Case Is = 130

                txtNumero_documento.Enabled = True

                colCodigoBarras.Caption = "Código Alterno"
                colCodigoBarras.Visible = True
                deFechaEmision.Enabled = True

            Case Is = 39

                deFechaEmision.Enabled = False

            Case Is = 151

                colTotalDolares.Visible = False
                colTotalSoles.Visible = False
                colPU.Visible = False


            Case Is = 155

                colSecuencia.Visible = True
                colSecuencia.VisibleIndex = 0

                colCodigoBarras.Visible = True
                colCodigoBarras.VisibleIndex = 100


            Case Else
                ' The branch filter is built by appending the idempresa setting as text, for
                ' example "idempresa=3".
                cboSucursal.Filtro = "idempresa=" & System.Configuration.ConfigurationManager.AppSettings("idempresa")
                cboAlmacenDestino.Filtro = "flag_remoto='S'   "

        End Select

        ' Runs after every branch, so it can show colTotalSoles again after credential 151 hid it.
        If requiere_costo_kardex Then
            colTotalSoles.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Takes today's sale rate for currency "02". A result of 0 means no sale rate was found, so
    ''' the commercial rate from Obtener for the same day is used instead.
    ''' </summary>
    Public Sub tipoCambio()
        txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now())

        If txtTipoCambio.EditValue = 0 Then
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener("02", Now()).Tipo_Cambio_Comercial
        End If
    End Sub

    ''' <summary>
    ''' _IdOrden must be set and TB must already have the detail columns. Loads the lines still pending on the order,
    ''' as Cargar_Requerimiento does for a requirement, at the order's price.
    ''' </summary>
    Public Sub Cargar_Orden_Compra()
        Try
            BE_OC = Compra_Orden_BL.Obtener_Cabecera(_IdOrden)
            ' For example, order 42 gives "OC 001-0000042", as the order screen numbers it.
            Documento_Referencia = "OC 001-" & BE_OC.Numero_Orden.ToString("0000000")
            IdAuditoria_Orden = BE_OC.IdAuditoria
            txtObs.EditValue = "GENERAR PARTE DE ENTRADA DE LA ORDEN DE COMPRA N° " & Documento_Referencia
            cbMoneda.EditValue = BE_OC.Codigo_Moneda
            ' The supplier of the order (rgTPersona stays on Proveedor).
            busAuxiliar.Codigo = BE_OC.IdPersona

            TB_OC = Compra_Orden_BL.Listar_Todos_Detalles(_IdOrden)
            ' The destination warehouse comes from the first detail line; an order with no lines
            ' leaves cbAlmacen as it was.
            If TB_OC.Rows.Count > 0 Then cbAlmacen.EditValue = TB_OC.Rows(0)("idalmacen")

            For Each DR_OC As DataRow In TB_OC.Rows
                ' Only lines with a pending quantity are added; a line with ordered 5 and received
                ' 5 is skipped.
                If DR_OC("cantidad") > DR_OC("cantidad_atendida") Then
                    Dim DR_Det As DataRow = TB.NewRow
                    ' Numbering continues after rows already in TB, so with three existing rows
                    ' the first new line gets 4.
                    DR_Det("secuencia") = TB.Rows.Count + 1
                    DR_Det("codigo_producto") = DR_OC("codigo_producto")
                    DR_Det("producto") = DR_OC("producto")
                    DR_Det("codigo_unimed") = DR_OC("codigo_unimed")
                    DR_Det("codigo_barras") = DR_OC("codigo_barras")
                    DR_Det("flag_inafecto") = DR_OC("flag_inafecto")
                    DR_Det("stock_fecha") = Kardex_BL.buscarStock(DR_OC("codigo_producto"), DR_OC("idalmacen"))
                    ' The pending quantity: ordered 10 with 4 received gives 6.
                    DR_Det("cantidad") = DR_OC("cantidad") - DR_OC("cantidad_atendida")
                    ' The pending quantity is also recorded as the order quantity and as the
                    ' amount this entry attends on the order.
                    DR_Det("cantidad_oc") = DR_Det("cantidad")
                    DR_Det("cantidad_atendida_orden_compra") = DR_Det("cantidad")
                    DR_Det("cantidad_req") = 0.0
                    DR_Det("cantidad_atendida_requerimiento") = 0.0
                    ' The order's price, less its discount, in the order's currency; the costs in soles and
                    ' dollars at the form's rate, as the entry from the order's products does.
                    DR_Det("precio_unitario") = DR_OC("precio_unitario") * (1 - DR_OC("porc_descuento") / 100)
                    ' For example, 6 units at 50 with a 10% discount give a price of 45. In
                    ' currency "02" that makes costo_movimientod 270, and at a rate of 3.5
                    ' costo_movimiento becomes 945. For other currencies the total goes to
                    ' costo_movimiento and is divided by the rate.
                    If BE_OC.Codigo_Moneda = "02" Then
                        DR_Det("costo_movimientod") = DR_Det("precio_unitario") * DR_Det("cantidad")
                        DR_Det("costo_movimiento") = DR_Det("costo_movimientod") * txtTipoCambio.EditValue
                    Else
                        DR_Det("costo_movimiento") = DR_Det("precio_unitario") * DR_Det("cantidad")
                        DR_Det("costo_movimientod") = DR_Det("costo_movimiento") / txtTipoCambio.EditValue
                    End If
                    DR_Det("idorden") = _IdOrden
                    DR_Det("idrequerimiento") = 0
                    DR_Det("idsolicitud") = DR_OC("idsolicitud")
                    DR_Det("idmaquinaria") = DR_OC("idmaquinaria")
                    DR_Det("partida") = DR_OC("partida")
                    TB.Rows.Add(DR_Det)
                End If
            Next

            ' The grid is refreshed once after all lines are added, not once per row.
            GridView1.RefreshData()
            GridView1.BestFitColumns()

        Catch ex As Exception
            ' On failure, rows added before the error stay in TB, and the header values already
            ' set stay on the form.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' Fills TB from the requirement _IdRequerimiento for an exit. Lines are capped by the stock in
    ''' the requirement's warehouse and carry no price or cost.
    ''' </summary>
    Public Sub Cargar_Requerimiento()
        Try
            BE_Req = Requerimiento_Kardex_BL.Obtener_Cabecera(_IdRequerimiento)
            ' For example, series 1 and number 123 give "REQ 001-0000123".
            Documento_Referencia = "REQ " & BE_Req.Numero_Serie.ToString("000") & "-" & BE_Req.Numero_Documento.ToString("0000000")
            IdAuditoria_Requerimiento = BE_Req.IdAuditoria


            cbAlmacen.EditValue = BE_Req.IdAlmacen
            txtObs.EditValue = "GENERAR PARTE DE SALIDA DEL REQUERIMIENTO N° " & Documento_Referencia

            TB_Req = Requerimiento_Kardex_BL.Listar_Todos_Detalles(_IdRequerimiento)

            Dim DR_Req As DataRow
            Dim DR_Det As DataRow

            For Each DR_Req In TB_Req.Rows
                ' A line is taken whenever the requested and attended quantities differ. Unlike
                ' the order load, no secuencia is assigned here.
                If DR_Req("cantidad") <> DR_Req("cantidad_atendida") Then
                    DR_Det = TB.NewRow
                    DR_Det("codigo_producto") = DR_Req("codigo_producto")
                    DR_Det("producto") = DR_Req("producto")
                    DR_Det("codigo_unimed") = DR_Req("codigo_unimed")
                    DR_Det("stock_fecha") = Almancen_Saldo_BL.Obtener_Stock_Fecha(DR_Req("codigo_producto"), BE_Req.IdAlmacen)
                    ' The exit quantity is the pending amount capped at stock. For example,
                    ' pending 10 with stock 4 gives 4, pending 10 with stock 20 gives 10, and any
                    ' stock of 0 or less gives 0.
                    DR_Det("cantidad") = IIf(DR_Det("stock_fecha") <= 0, 0, IIf((DR_Req("Cantidad") - DR_Req("cantidad_atendida")) > DR_Det("stock_fecha"), DR_Det("stock_fecha"), DR_Req("Cantidad") - DR_Req("cantidad_atendida")))
                    DR_Det("cantidad_oc") = 0.0
                    DR_Det("cantidad_atendida_orden_compra") = 0.0
                    ' cantidad_req and cantidad_atendida_requerimiento keep the full pending
                    ' amount even when stock capped cantidad.
                    DR_Det("cantidad_req") = DR_Req("Cantidad") - DR_Req("cantidad_atendida")
                    DR_Det("cantidad_atendida_requerimiento") = DR_Req("Cantidad") - DR_Req("cantidad_atendida")
                    DR_Det("precio_unitario") = 0.0
                    DR_Det("costo_movimiento") = 0.0
                    DR_Det("idorden") = 0
                    DR_Det("idrequerimiento") = _IdRequerimiento
                    DR_Det("partida") = DR_Req("partida")
                    DR_Det("codigo_compra") = DR_Req("codigo_compra")
                    TB.Rows.Add(DR_Det)
                End If

            Next

            ' Same refresh and column fit as the order load; errors go to the same support alert.
            GridView1.RefreshData()
            GridView1.BestFitColumns()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
