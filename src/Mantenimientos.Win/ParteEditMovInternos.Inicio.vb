' Prepares the warehouse-document edit form for either a new record (_IdRegistro = 0) or a saved
' one, and fills the shared header BE, the detail table TB and the series table TBSeries that the
' rest of the form works on. The document code (_Codigo_Documento: "005", "007", "008" or "040")
' sets the title, whether series are loaded and which fields and grid columns are visible. After
' the new/saved branch, status flags turn off saving. Under the GOLDEN credential each detail row
' is split into boxes and bottles and given its container product codes. The grid is bound to TB
' only after that, and the user and period checks run last.
Imports System.Security.Policy
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Drive.v3
Imports DevExpress.XtraEditors.Filtering

Partial Public Class ParteEditMovInternos
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Inicio"
    ''' <summary>
    ''' Reads fields set before the call: _IdRegistro, _Codigo_Documento, IDOT, idalmacen, _IdOrden,
    ''' _IdRequerimiento, Flag_consignacion and Flag_Recepcion. Any exception stops the remaining
    ''' setup and shows one alert.
    ''' </summary>
    Sub Inicio()
        Try
            ' Both flags and BEMovInverso are reset on every run, so a form opened again starts
            ' with no bulk-add mode and no inverse movement.
            agregarVarios = False
            flagMovInverso = False
            ' Both filter arguments are empty, so the currency list is not filtered.
            cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")


            TB_UM = Unidad_Medida_BL.ListaCB()
            cbUM.DataSource = TB_UM

            ' Only the exact value "S" shows the partida column. Any other value, or a missing
            ' key, hides it.
            If System.Configuration.ConfigurationManager.AppSettings("flag_utilizar_partida") = "S" Then
                colPartida.Visible = True
            Else
                colPartida.Visible = False
            End If

            BEMovInverso = Nothing

            ' Editar is set to True in both the new and the saved branch.
            Editar = True
            cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)

            ' The origin and destination warehouse lookups come from the same call with the same
            ' arguments, so both offer the same list.
            cboAlmacenDestino.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)

            ' Movement 78 is only the default for a new record. For each of the four document
            ' codes, the saved branch overwrites it with BE.IdMovimiento.
            Me.cbMovimiento.EditValue = 78

            ' The OT field is shown only for a positive IDOT. A saved record checks BE.IDOT again
            ' further down.
            If IDOT > 0 Then
                lblOT.Visible = True
                txtOT.Visible = True
                txtOT.EditValue = IDOT
            End If

            ' Zero means a new document. Any other value is the id of a saved header, which is
            ' loaded and shown read-only.
            If Me._IdRegistro = 0 Then

                Me.btnAgregarVarios.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Me.btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Me.btnImprimirDirecto.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Me.btnExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Me.BarSubItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never




                ' A warehouse is preselected only when a positive idalmacen was passed in.
                ' Otherwise the lookup stays empty.
                If idalmacen > 0 Then
                    Me.cbAlmacen.EditValue = idalmacen
                End If

                tipoCambio()

                Me.cbAlmacen.Enabled = True

                ' InStr returns 1 only when the trimmed user id starts with "VENTAS". Such users
                ' keep whatever warehouse was preselected and cannot change it.
                If InStr(System.Configuration.ConfigurationManager.AppSettings("usuario_id").Trim, "VENTAS") = 1 Then
                    Me.cbAlmacen.Enabled = False
                End If


                ' A new document starts in currency code "01", with today as both the issue date
                ' and the transfer date.
                Me.cbMoneda.EditValue = "01"

                Me.deFechaEmision.EditValue = Now

                Me.deFechaTraslado.EditValue = Now

                ' The auxiliary search is limited to the person type currently selected in
                ' rgTPersona.
                busAuxiliar.Filtro = "a.tipo_persona=" & Me.rgTPersona.EditValue

                ' A new record gets its detail table from the same call used for saved records,
                ' passing 0 for both the record id and the warehouse id.
                TB = Kardex_BL.Listar_Todos_Detalles(0, 0)

                ' A blank Flag_consignacion is stored as "N". For a new record this BE is the
                ' header that the status checks after the branch read.
                BE.Flag_consignacion = IIf(Flag_consignacion = "", "N", Flag_consignacion)

                BE.Codigo_Documento = Codigo_Documento

                ' Only "005" and "040" load series. In both, the series list is filtered by the
                ' configured sucursal, and the next number is numero_actual + 1. For example,
                ' numero_actual 154 gives 155, and a non-numeric value gives 0 + 1 = 1.
                Select Case _Codigo_Documento
                    Case "005"
                        Me.Text = "Nueva Guía de Remisión"

                        TBSeries = Documento_Serie_BL.Lista_CB(_Codigo_Documento, "a.idsucursal='" & System.Configuration.ConfigurationManager.AppSettings("idsucursal") & "'", 0)
                        If TBSeries.Rows.Count > 0 Then
                            cboSeries.Properties.DataSource = TBSeries
                            Me.cboSeries.ItemIndex = 0

                            Me.txtNumero_documento.EditValue = Val(TBSeries.Rows(0).Item("numero_actual")) + 1
                        Else
                            ' When no series exists, the alert is shown but setup continues, and
                            ' the document number stays empty.
                            Me.AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
                        End If

                    Case "007"
                        Me.Text = "Nuevo Parte de Entrada"

                        lblTransportista.Visible = False
                        busTransportista.Visible = False
                        btnTransportista.Visible = False

                        lblDireccionEntrega.Visible = False
                        txtDireccionEntrega.Visible = False

                        ' When the form is opened from a purchase order, the ordered-quantity
                        ' column is shown at grid position 4 before the order lines are loaded.
                        If _IdOrden > 0 Then
                            colCantOC.Visible = True
                            colCantOC.VisibleIndex = 4

                            Cargar_Orden_Compra()
                        End If

                    Case "008"
                        Me.Text = "Nuevo Movimiento Interno"
                        lblTransportista.Visible = False
                        busTransportista.Visible = False
                        btnTransportista.Visible = False

                        lblDireccionEntrega.Visible = False
                        txtDireccionEntrega.Visible = False

                        ' A requirement id does the same for "008": the requested-quantity column
                        ' appears at position 4 and the requirement is loaded.
                        If _IdRequerimiento > 0 Then
                            colCantReq.Visible = True
                            colCantReq.VisibleIndex = 4

                            Cargar_Requerimiento()
                        End If

                    Case "040"
                        Me.Text = "Nueva Guía de Ingreso"

                        ' "040" loads series the same way as "005" but hides the carrier and
                        ' delivery-address fields.
                        TBSeries = Documento_Serie_BL.Lista_CB(_Codigo_Documento, "a.idsucursal='" & System.Configuration.ConfigurationManager.AppSettings("idsucursal") & "'", 0)

                        lblTransportista.Visible = False
                        busTransportista.Visible = False
                        btnTransportista.Visible = False

                        lblDireccionEntrega.Visible = False
                        txtDireccionEntrega.Visible = False

                        If TBSeries.Rows.Count > 0 Then
                            cboSeries.Properties.DataSource = TBSeries
                            Me.cboSeries.ItemIndex = 0

                            Me.txtNumero_documento.EditValue = Val(TBSeries.Rows(0).Item("numero_actual")) + 1
                        Else
                            Me.AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
                        End If

                End Select

                ' Under GOLDEN, the header is prefilled from Cabecera only when Cabecera carries a
                ' document code.
                If General.CredencialSistema = General.eCredencial.GOLDEN Then

                    If Cabecera.Codigo_Documento <> "" Then
                        llenaCabecera()
                    End If

                End If


            Else

                ' A saved document is shown for viewing. Movement, warehouses, observations and
                ' every editing button are locked or hidden, and printing stays available.
                Me.cbMovimiento.Enabled = False
                Me.cbAlmacen.Enabled = False

                colCantOC.Visible = False
                colCantReq.Visible = False
                Me.cboAlmacenDestino.Enabled = False

                gbDatosAdicionales.Visible = False

                Me.btnAgregarVarios.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Me.btnNuevo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Me.btnEliminar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Me.btnExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never


                Me.btnGrabar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Me.btnAuditoria.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Me.btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Me.btnImprimirDirecto.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Me.btnImportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

                Me.BarSubItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

                Me.txtObs.Enabled = False

                Me.lblRazonSocial.Visible = False
                Me.rgTPersona.Visible = False

                ' BE is replaced by the stored header. _Codigo_Documento is taken from it, so both
                ' Select blocks that follow use the stored document type, not the one passed in.
                BE = Kardex_BL.Obtener_Cabecera(Me._IdRegistro)

                IdAuditoria = BE.IdAuditoria
                Me.Numero_Documento = BE.Numero_Documento
                _Codigo_Documento = BE.Codigo_Documento

                Me.deFechaEmision.EditValue = BE.Fecha

                Me.txtTipoCambio.EditValue = BE.Tipo_Cambio_Almacen

                Me.txtDireccionEntrega.EditValue = BE.Direccion_entrega

                cboUsuarioReferencia.Codigo = BE.Idpersona_referencia
                Me.cboUsuarioReferencia2.Codigo = BE.idpersona_referencia2

                Me.cboObra.Codigo = BE.Idobra
                Me.cboSucursal.Codigo = BE.Idsucursal_referencia
                Me.cbMoneda.EditValue = BE.Codigo_Moneda

                Me.rgTPersona.EditValue = BE.Tipo_Persona

                Me.deFechaTraslado.EditValue = BE.Fecha_traslado

                Me.cboEstablecimientos.Codigo = BE.idlocal

                ' Person type 1 selects the first radio option. Any other type selects the second.
                If Me.rgTPersona.EditValue = 1 Then
                    rgTPersona.SelectedIndex = 0
                Else
                    rgTPersona.SelectedIndex = 1
                End If

                busAuxiliar.Filtro = "a.tipo_persona=" & BE.Tipo_Persona

                ' Outside sucursal 1 and 257, the auxiliary search switches to person search
                ' before its code is set.
                If System.Configuration.ConfigurationManager.AppSettings("idsucursal") <> 1 And System.Configuration.ConfigurationManager.AppSettings("idsucursal") <> 257 Then busAuxiliar.TipoBusqueda = General.eBusqueda_Nuevo.Personas

                busAuxiliar.Codigo = BE.IdPersona

                Me.txtObs.EditValue = BE.Glosa
                Me.txtFolio.EditValue = BE.folio

                If BE.IDOT > 0 Then
                    lblOT.Visible = True
                    txtOT.Visible = True
                    txtOT.EditValue = BE.IDOT
                End If


                ' "0" and "" both mean there is no linked invoice. Otherwise the number is split
                ' on "-". For example, "F001-123" fills series "F001" and number "123", a value
                ' without a dash fills only the series, and any parts after the second are
                ' ignored.
                If BE.Numero_Documento_Factura <> "0" And BE.Numero_Documento_Factura <> "" Then

                    Dim partesFactura() As String = BE.Numero_Documento_Factura.Split("-")

                    If Not IsNothing(partesFactura) And partesFactura.Count > 0 Then
                        busDocumentoFactura.Codigo = BE.Codigo_Documento_Factura

                        If partesFactura.Length = 1 Then
                            txtSerieDocumentoFactura.EditValue = IIf(partesFactura(0) = "", "", partesFactura(0))
                        Else
                            txtSerieDocumentoFactura.EditValue = IIf(partesFactura(0) = "", "", partesFactura(0))
                            txtNumeroDocumentoFactura.EditValue = IIf(partesFactura(1) = "", "", partesFactura(1))
                        End If

                    End If

                End If


                ' Consigned remission guides ("005" with flag "S") read their lines through the
                ' consignment query. Every other document uses the regular detail listing.
                If BE.Flag_consignacion = "S" And BE.Codigo_Documento = "005" Then
                    TB = Kardex_BL.traerDetallesConsignacionPorIdGuia(Me._IdRegistro, BE.IdAlmacen)
                Else

                    TB = Kardex_BL.Listar_Todos_Detalles(Me._IdRegistro, BE.IdAlmacen)

                End If

                ' Under GOLDEN, a saved distribution id is resolved through the general search.
                ' When it resolves, the salesperson comes from the first row of that search's
                ' table.
                If General.CredencialSistema = General.eCredencial.GOLDEN Then
                    cboGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Distribucion

                    If BE.Iddistribucion > 0 Then
                        cboGeneral.Codigo = BE.Iddistribucion

                        If cboGeneral.Codigo <> Nothing Then
                            cboVendedor.Codigo = cboGeneral.Tabla.Rows(0).Item("idvendedor")

                        End If
                    End If


                End If


                Me.txtNumero_documento.EditValue = BE.Numero_Documento

                Select Case _Codigo_Documento
                    Case "005"
                        ' Series and number are zero-padded. For example, series 1 and number 45
                        ' give "001-0000045".
                        Me.Text = "Guía de Remisión N° " & BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("0000000")

                        TBSeries = Documento_Serie_BL.Lista_CB(_Codigo_Documento, "a.idsucursal='" & System.Configuration.ConfigurationManager.AppSettings("idsucursal") & "'", 0)
                        If TBSeries.Rows.Count > 0 Then
                            cboSeries.Properties.DataSource = TBSeries

                            If BE.Numero_Serie < 9 Then
                                Me.cboSeries.EditValue = Convert.ToInt32(BE.Numero_Serie)
                            Else
                                Me.cboSeries.EditValue = Convert.ToInt32(BE.Numero_Serie)
                            End If
                        Else
                            Me.AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
                        End If

                        ' The carrier is restored only for "005" and "040", the two codes that
                        ' carry transport data.
                        busTransportista.Codigo = BE.Codigo_Transportista

                        Me.cbAlmacen.EditValue = BE.IdAlmacen
                        Me.cbMovimiento.EditValue = BE.IdMovimiento

                    Case "007"
                        Me.Text = "Parte de Entrada N° " & BE.Numero_Documento.ToString("0000000")

                        Me.cbAlmacen.EditValue = BE.IdAlmacen
                        Me.cbMovimiento.EditValue = BE.IdMovimiento

                    Case "040"
                        Me.Text = "Guía de Ingreso N° " & BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("0000000")

                        TBSeries = Documento_Serie_BL.Lista_CB(_Codigo_Documento, "a.idsucursal='" & System.Configuration.ConfigurationManager.AppSettings("idsucursal") & "'", 0)
                        If TBSeries.Rows.Count > 0 Then
                            cboSeries.Properties.DataSource = TBSeries
                            Me.cboSeries.EditValue = Convert.ToInt32(BE.Numero_Serie)
                        Else
                            Me.AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
                        End If

                        busTransportista.Codigo = BE.Codigo_Transportista

                        Me.cbAlmacen.EditValue = BE.IdAlmacen
                        Me.cbMovimiento.EditValue = BE.IdMovimiento

                    Case "008"
                        ' Internal movements pad to six digits with no series, so number 45 gives
                        ' "000045".
                        Me.Text = "Parte de Salida N° " & BE.Numero_Documento.ToString("000000")

                        Me.cbAlmacen.EditValue = BE.IdAlmacen
                        Me.cbMovimiento.EditValue = BE.IdMovimiento

                        Me.btnTransportista.Visible = False

                End Select

            End If


            ' personaliza and parametros run for both new and saved documents, before the status
            ' checks and the final visibility pass.
            personaliza()
            parametros()


            ' Code "05" marks the document as annulled. The annulled and received suffixes can
            ' both be added to the title.
            If BE.Codigo_Estado = "05" Then
                Me.Text = Me.Text + " - Anulado"
            End If


            If BE.Flag_Recepcionado = "S" Then
                Me.Text = Me.Text + " - Recepcionado"
            End If

            ' An annulled or already received document cannot be saved or used to start a new one.
            If BE.Codigo_Estado = "05" Or BE.Flag_Recepcionado = "S" Then
                Me.btnGrabar.Enabled = False
                Me.btnNuevo.Enabled = False
            End If


            ' In reception mode, a live document that has not been received yet has save and new
            ' turned off, and only the receive button is offered.
            If Flag_Recepcion = True And BE.Codigo_Estado <> "05" And BE.Flag_Recepcionado <> "S" Then
                Me.btnGrabar.Enabled = False
                Me.btnNuevo.Enabled = False

                Me.btnRepcepcionar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            End If

            If General.CredencialSistema = General.eCredencial.GOLDEN Then

                ' Each line's quantity is split into boxes and loose bottles using the non-default
                ' presentations of its unit. For example, cantidad 30 with a single factor of 12
                ' gives dQuantity 2.5, so cajas = Fix(2.5) = 2 and botellas = 30 Mod 12 = 6.
                For Each row As DataRow In TB.Rows

                    Dim dQuantity As Decimal = 0
                    Dim dQuantityBase As Decimal = 0

                    ' Unit "04" is not split: all of the quantity goes to cajas, and botellas is
                    ' 0.
                    If row("codigo_unimed") <> "04" Then

                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(row("codigo_unimed"))

                        ' A unit with no presentations leaves cajas and botellas as they came from
                        ' the query.
                        If TBPresentaciones.Rows.Count > 0 Then
                            For Each rowTB As DataRow In TBPresentaciones.Rows
                                If rowTB("flag_predeterminado") <> "S" Then
                                    dQuantity += row("cantidad") / rowTB("factor_alm_multiplica_por")
                                    dQuantityBase = row("cantidad") Mod rowTB("factor_alm_multiplica_por")
                                End If
                            Next

                            row("cajas") = Fix(dQuantity)
                            row("botellas") = dQuantityBase
                        End If
                    Else
                        row("cajas") = row("cantidad")
                        row("botellas") = 0

                    End If
                Next

                Dim entidad As New Producto_BE

                For Each row As DataRow In TB.Rows
                    ' The container products are looked up by type, "C" for the box and "B" for
                    ' the bottle. Their codes are written into the row.
                    entidad = Producto_BL.buscarCodigoEnvase(row("codigo_producto"), "C")
                    row("codigo_caja") = entidad.Codigo_Producto

                    entidad = Producto_BL.buscarCodigoEnvase(row("codigo_producto"), "B")
                    row("codigo_botella") = entidad.Codigo_Producto

                Next
                ' AcceptChanges marks the computed box, bottle and container values as unchanged,
                ' so the row state does not show them as user edits.
                TB.AcceptChanges()

            End If

            ' This second pass on the document code runs after personaliza and parametros, so its
            ' visibility settings are the ones that stay in effect.
            Select Case Me._Codigo_Documento
                Case "005"
                    Me.lblTransportista.Visible = True
                    Me.busTransportista.Visible = True
                    Me.lblDireccionEntrega.Visible = True
                    Me.txtDireccionEntrega.Visible = True

                    ' Users whose id starts with "VENTAS" get a "005" guide with no editing,
                    ' import or print buttons.
                    If InStr(System.Configuration.ConfigurationManager.AppSettings("usuario_id"), "VENTAS") = 1 Then
                        Me.btnNuevo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                        Me.btnAgregarVarios.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                        Me.btnEliminar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                        Me.btnGrabar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                        Me.btnImportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                        Me.btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    End If


                Case "007"
                    Me.btnTransportista.Visible = False
                    Me.lblTransportista.Visible = False
                    Me.busTransportista.Visible = False
                    Me.txtDireccionEntrega.Visible = False
                    Me.lblDireccionEntrega.Visible = False
                    Me.lblSerie.Enabled = False
                    Me.cboSeries.Enabled = False

                    Me.deFechaTraslado.Visible = False
                    Me.lblFechaTraslado.Visible = False

                ' Internal movements hide unit price and both total columns. The series field and
                ' the transfer date are hidden too.
                Case "008"
                    colTotalSoles.Visible = False
                    colTotalDolares.Visible = False

                    colPU.Visible = False

                    Me.lblTransportista.Visible = False
                    Me.busTransportista.Visible = False
                    Me.lblSerie.Visible = False
                    Me.cboSeries.Visible = False
                    Me.txtDireccionEntrega.Visible = False
                    Me.lblDireccionEntrega.Visible = False

                    Me.deFechaTraslado.Visible = False
                    Me.lblFechaTraslado.Visible = False

                    ' On internal movements, users whose id starts with "VENTAS" always search
                    ' among persons.
                    If InStr(System.Configuration.ConfigurationManager.AppSettings("usuario_id"), "VENTAS") = 1 Then
                        busAuxiliar.TipoBusqueda = General.eBusqueda_Nuevo.Personas
                    End If

                Case "040"
                    Me.lblTransportista.Visible = False
                    Me.busTransportista.Visible = False
                    Me.btnTransportista.Visible = False
                    Me.txtDireccionEntrega.Visible = False
                    Me.lblDireccionEntrega.Visible = False

                    Me.deFechaTraslado.Visible = False

            End Select

            ' configuracionMovimientos runs after all visibility changes and before the grid is
            ' bound.
            configuracionMovimientos()

            ' The grid is bound only after every computed column in TB is filled, so
            ' BestFitColumns sizes columns to the final values.
            Me.GridControl1.DataSource = TB
            Me.GridView1.BestFitColumns()

            Me.cbAlmacen.Focus()

            ' validaUsuario runs before validaPeriodo, and the saving state is captured between
            ' the two calls.
            validaUsuario()

            ' validaPeriodo sets btnGrabar.Enabled either way, so saving stays off afterwards if an
            ' earlier step had already turned it off.
            Dim grabarHabilitado As Boolean = Me.btnGrabar.Enabled
            validaPeriodo()
            If Not grabarHabilitado Then
                Me.btnGrabar.Enabled = False
            End If

        Catch ex As Exception
            ' Any failure above ends up here. ex.Message is shown as the alert's detail, and the
            ' form keeps whatever setup was done before the error.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
#End Region

End Class
