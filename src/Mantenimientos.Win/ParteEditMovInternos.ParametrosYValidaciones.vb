' Configures an internal-movement form's visible columns, lookups and defaults from the document
' code, configuration flags and the system credential, and enables or disables saving by checking
' the warehouse lock and the accounting period. parametros branches on Codigo_Documento,
' optionally loads fronts for the selected warehouse and then runs the warehouse lock check, so
' cbAlmacen and deFechaEmision should hold values before it is called. Cargar_Requerimiento fills
' the shared detail table TB from a requisition's pending lines, capping each quantity by
' warehouse stock. tipoCambio loads the exchange rate with a fallback.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration

Partial Public Class ParteEditMovInternos
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Atributos"

#End Region

#Region "Parametros"
    ''' <summary>
    ''' Documents "007" and "008" both use flag_partidas_inventarios to show the partida column at
    ''' position 7 and bind its lookup to Partida_BL.Lista_CB("E"). Only "008" also checks
    ''' flag_maquinaria_inventarios for the machinery column at position 8. Other codes leave these
    ''' columns unchanged.
    ''' </summary>
    Public Sub parametros()

        Select Case Codigo_Documento

            Case "005"
                Me.lblFolio.Visible = True
                Me.txtFolio.Visible = True

            Case "007"
                If ConfigurationManager.AppSettings("flag_partidas_inventarios") = "S" Then
                    Me.colPartida.Visible = True
                    Me.colPartida.VisibleIndex = 7
                    TB_Partida = Partida_BL.Lista_CB("E")
                    Me.cbPartida.DataSource = TB_Partida
                Else
                    Me.colPartida.Visible = False
                End If
            Case "008"
                If ConfigurationManager.AppSettings("flag_partidas_inventarios") = "S" Then
                    Me.colPartida.Visible = True
                    Me.colPartida.VisibleIndex = 7
                    TB_Partida = Partida_BL.Lista_CB("E")
                    Me.cbPartida.DataSource = TB_Partida
                Else
                    Me.colPartida.Visible = False
                End If

                If ConfigurationManager.AppSettings("flag_maquinaria_inventarios") = "S" Then
                    Me.colMaquinaria.Visible = True
                    Me.colMaquinaria.VisibleIndex = 8
                    Me.cbMaquinarias.DataSource = ConsumoMaquinaria_BL.cbMaquinarias
                Else
                    Me.colMaquinaria.Visible = False
                End If
        End Select

        ' Fronts are loaded for the currently selected warehouse, so cbAlmacen must already have
        ' its value. The lock check runs last, so its decision on btnGrabar is the one this method
        ' leaves in place.
        If ConfigurationManager.AppSettings("flag_requiere_frente") = "S" Then
            traerFrentes()
            colFrente.Visible = True
        End If
        validaBloqueoAlmacen()
    End Sub

    Public Sub traerFrentes()
        ' A load failure is reported to the user and leaves the previous fronts list in the lookup.
        Try
            TBFrentes = Almacen_BL.almacenesFrentes(Me.cbAlmacen.EditValue)
            cbFrentes.DataSource = TBFrentes
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region

#Region "Validaciones"
    ''' <summary>
    ''' Disables saving when the selected warehouse row has flag_bloqueo "S" and its fecha_bloqueo
    ''' is on or after the emission date. An emission date later than the lock date re-enables
    ''' saving. With no warehouse, a null flag or a flag other than "S", btnGrabar keeps its current
    ''' state.
    ''' </summary>
    Public Sub validaBloqueoAlmacen()
        If Me.cbAlmacen.EditValue <> Nothing Then
            If Not IsDBNull(Me.cbAlmacen.GetColumnValue("flag_bloqueo")) Then
                If Me.cbAlmacen.GetColumnValue("flag_bloqueo") = "S" Then
                    If CDate(Me.cbAlmacen.GetColumnValue("fecha_bloqueo")) >= Me.deFechaEmision.EditValue Then
                        Me.btnGrabar.Enabled = False
                        AlertControl1.Show(Me, "Denegado", "El Almacén se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
                    Else
                        Me.btnGrabar.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' A True result from Util.validaPeriodo means the emission date's period is blocked. Unlike
    ''' the warehouse check, this always sets btnGrabar, so whichever of the two checks runs last
    ''' decides the button state.
    ''' </summary>
    Public Sub validaPeriodo()

        If Util.validaPeriodo(Me.deFechaEmision.EditValue) = True Then
            Me.btnGrabar.Enabled = False
            AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
        Else
            Me.btnGrabar.Enabled = True
        End If

    End Sub
#End Region


    ''' <summary>
    ''' Each credential case toggles its own columns and editors. Any credential not listed only
    ''' gets the branch lookup filtered by the configured idempresa.
    ''' </summary>
    Public Sub personaliza()
        Select Case TelviZo.BusinessEntities.General.CredencialSistema
            Case TelviZo.BusinessEntities.General.eCredencial.piscos

                Me.lblVarios.Text = "OD : "
                cboGeneral.Visible = True
                Me.lblVarios.Visible = True
                Me.cboVendedor.Visible = True
                Me.lblVendedor.Visible = True
                lblVarios.Visible = True

                ' The distribution-order lookup excludes orders whose flag_logistica is 'S',
                ' treating null as 'N'. It is preselected only when IdOrdenDistribucion is
                ' nonzero.
                cboGeneral.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Orden_Distribucion
                cboGeneral.Filtro = "isnull(a.flag_logistica,'N')<>'S'"
                If IdOrdenDistribucion <> 0 Then
                    cboGeneral.Codigo = IdOrdenDistribucion
                End If
                btnAgregarVarios.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                ColCantidad.Visible = False
                ColCajas.Visible = True
                ColBotellas.Visible = True
                Me.colCodigoCompra.Visible = False
                Me.colCodigoBotella.Visible = True
                Me.colCodigoCaja.Visible = True
                colStock.Visible = False
                Me.colObservaciones.Visible = False

                ' Box and bottle stock columns appear only for document "005" on a new record
                ' (IdRegistro 0).
                If Codigo_Documento = "005" And IdRegistro = 0 Then
                    Me.colStockCajas.Visible = True
                    Me.colStoclBotellas.Visible = True
                End If

            Case TelviZo.BusinessEntities.General.eCredencial.fenrerex, TelviZo.BusinessEntities.General.eCredencial.jaltalor_chiclayo, TelviZo.BusinessEntities.General.eCredencial.elvero, TelviZo.BusinessEntities.General.eCredencial.bodega
                Me.GridView1.FormatConditions(0).Appearance.BackColor = Color.LightYellow
                Me.colPrecioPublico.Visible = True
                Me.colCodigoCompra.Visible = False
                cbMoneda.EditValue = "02"
            Case TelviZo.BusinessEntities.General.eCredencial.elmetia
                cbAlmacen.EditValue = 1
            Case TelviZo.BusinessEntities.General.eCredencial.dorvadex
                txtNumero_documento.Enabled = True
                colCodigoBarras.Caption = "Código Alterno"
                colCodigoBarras.Visible = True
                deFechaEmision.Enabled = True
            Case TelviZo.BusinessEntities.General.eCredencial.plast
                deFechaEmision.Enabled = False
            Case TelviZo.BusinessEntities.General.eCredencial.welraria
                colTotalDolares.Visible = False
                colTotalSoles.Visible = False
                colPU.Visible = False
            Case TelviZo.BusinessEntities.General.eCredencial.belrenia
                colSecuencia.Visible = True
                colSecuencia.VisibleIndex = 0
                colCodigoBarras.Visible = True
                colCodigoBarras.VisibleIndex = 100
            Case Else
                cboSucursal.Filtro = "idempresa=" & ConfigurationManager.AppSettings("idempresa")
        End Select
        ' This is checked after the credential switch, so it overrides any case that hid
        ' colTotalSoles.
        If requiere_costo_kardex Then
            colTotalSoles.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Takes the selling rate for currency code "02" at the current time. A result of 0 is treated
    ''' as missing and replaced by the commercial rate from Tipo_Cambio_BL.Obtener for the same code
    ''' and time.
    ''' </summary>
    Public Sub tipoCambio()
        txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
        If txtTipoCambio.EditValue = 0 Then
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener("02", Now).Tipo_Cambio_Comercial
        End If
    End Sub

    Public Sub Cargar_Orden_Compra()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Appends to TB one row per requisition line that still has a pending quantity, meaning
    ''' cantidad differs from cantidad_atendida. Rows already in TB are kept.
    ''' </summary>
    Public Sub Cargar_Requerimiento()
        Try

            BE_Req = Requerimiento_Kardex_BL.Obtener_Cabecera(_IdRequerimiento)
            ' Serial and number are zero-padded to 3 and 7 digits, so serial 1 and number 45 give
            ' "REQ 001-0000045".
            Documento_Referencia = "REQ " & BE_Req.Numero_Serie.ToString("000") & "-" & BE_Req.Numero_Documento.ToString("0000000")
            IdAuditoria_Requerimiento = BE_Req.IdAuditoria

            cbAlmacen.EditValue = BE_Req.IdAlmacen
            txtObs.EditValue = "GENERAR PARTE DE SALIDA DEL REQUERIMIENTO N° " & Documento_Referencia
            TB_Req = Requerimiento_Kardex_BL.Listar_Todos_Detalles(_IdRequerimiento)
            Dim dc As DataRow
            Dim filaDetalle As DataRow
            For Each dc In TB_Req.Rows
                If dc("cantidad") <> (dc("cantidad_atendida")) Then
                    filaDetalle = TB.NewRow
                    filaDetalle("codigo_producto") = dc("codigo_producto")
                    filaDetalle("producto") = dc("producto")
                    filaDetalle("codigo_unimed") = dc("codigo_unimed")
                    ' Stock is read per product from the requisition's warehouse.
                    filaDetalle("stock_fecha") = Almancen_Saldo_BL.Obtener_Stock_Fecha(dc("codigo_producto"), BE_Req.IdAlmacen)
                    ' The quantity to issue is the pending amount capped by stock. With cantidad
                    ' 10 and cantidad_atendida 4, the pending amount is 6, so stock 3 gives 3,
                    ' stock 8 gives 6, and stock 0 or negative gives 0. IIf evaluates every branch
                    ' before choosing.
                    filaDetalle("cantidad") = IIf(
                                                filaDetalle("stock_fecha") <= 0, 0,
                                                IIf(
                                                    ((dc("cantidad") - dc("cantidad_atendida")) > filaDetalle("stock_fecha")),
                                                    filaDetalle("stock_fecha"),
                                                    dc("cantidad") - dc("cantidad_atendida")
                                                    )
                                                )

                    filaDetalle("cantidad_oc") = 0.0
                    filaDetalle("cantidad_atendida_orden_compra") = 0.0
                    ' cantidad_req and cantidad_atendida_requerimiento both record the full
                    ' pending amount, unaffected by the stock cap applied to cantidad.
                    filaDetalle("cantidad_req") = dc("cantidad") - dc("cantidad_atendida")
                    filaDetalle("cantidad_atendida_requerimiento") = dc("cantidad") - dc("cantidad_atendida")
                    filaDetalle("precio_unitario") = 0.0
                    filaDetalle("costo_movimiento") = 0.0
                    filaDetalle("idorden") = 0
                    filaDetalle("idrequerimiento") = _IdRequerimiento
                    filaDetalle("partida") = dc("partida")
                    filaDetalle("codigo_compra") = dc("codigo_compra")
                    TB.Rows.Add(filaDetalle)
                End If
            Next

            ' Refreshing and best-fitting make the appended rows appear with suitable column
            ' widths. An exception during the load is reported through AlertControl1, and rows
            ' added before it stay in TB.
            GridView1.RefreshData()
            GridView1.BestFitColumns()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
End Class
