' Loads the order editor and fills its lookups before showing either a blank new order or a stored
' one. On Load, inicio fetches stock and warehouse, currency, payment and interface lists, then
' checks Idpedido: zero prepares defaults, any other value reloads the order into BE and copies
' its header into the editors. The fields BE, TB, TBLocales and Tabla_FPV filled here are shared
' with the form's other members. The init flag is False while controls are being filled and True
' afterwards. Saving runs guardar only when validar_cabecera returns False.
Partial Public Class PedidosEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Both branches do the same thing, so whenever Codigo is set the locals of the chosen party
    ''' are reloaded into cboAgencia3, for new and existing orders alike.
    ''' </summary>
    Private Sub cboAuxiliar_Actualizado(ByVal Valor As String) Handles cboAuxiliar.Actualizado
        If Idpedido = 0 And cboAuxiliar.Codigo <> Nothing Then
            TBLocales = BLPedido.TraerLocales(cboAuxiliar.Codigo)
            cboAgencia3.Properties.DataSource = TBLocales
        ElseIf Idpedido <> 0 And cboAuxiliar.Codigo <> Nothing Then
            TBLocales = BLPedido.TraerLocales(cboAuxiliar.Codigo)
            cboAgencia3.Properties.DataSource = TBLocales
        End If
    End Sub
    ''' <summary>
    ''' Plain property over a backing field, like the other properties below.
    ''' </summary>
    Public Property Padre As Pedidos
        Get
            Return _padre
        End Get
        Set(value As Pedidos)
            _padre = value
        End Set
    End Property
    Public Property PadreComercial As PedidosComercial
        Get
            Return _padreComercial
        End Get
        Set(value As PedidosComercial)
            _padreComercial = value
        End Set
    End Property
    ''' <summary>
    ''' Zero means a new order; any other value is the id that inicio loads and that picks several
    ''' branches.
    ''' </summary>
    Public Property Idpedido As Integer
        Get
            Return _idpedido
        End Get
        Set(value As Integer)
            _idpedido = value
        End Set
    End Property
    ''' <summary>
    ''' Only when this is 1 does inicio restore the customer/supplier and buyer selections of a
    ''' stored order; it also takes part in the OrdenaCampos choice.
    ''' </summary>
    Public Property ClienteP As Integer
        Get
            Return _clienteP
        End Get
        Set(value As Integer)
            _clienteP = value
        End Set
    End Property
    ''' <summary>
    ''' A nonzero value hides the add and remove buttons and locks the global discount on a stored
    ''' order.
    ''' </summary>
    Public Property Idorder As Integer
        Get
            Return _idorder
        End Get
        Set(value As Integer)
            _idorder = value
        End Set
    End Property
    Private Sub PedidosEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    ''' <summary>
    ''' Public, so it can be called again to reload the form after Load.
    ''' </summary>
    Public Sub inicio()
        ' Set back to True at the very end, which runs even after an error because the Try catches
        ' every exception.
        init = False
        btnLiquidar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnCobranza.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Try
            ' Reads the BE held before this call; a stored order replaces BE only further down.
            If BE.IDORDER <> 0 Then
                TBStock = BLKardex.StockActual("M", 0)
            Else
                TBStock = BLKardex.StockActual("", 0)
            End If
            cboLocalCliente.Properties.DataSource = TelviZo.BusinessLogic.Persona_BL.traerLocales(0)
            cbFormaPago.Properties.DataSource = TelviZo.BusinessLogic.FormaPagoBL.listarTodos()

            cbPedidoTipo.Properties.DataSource = BLPedido.listarTodosTipo()
            ' The four warehouse lists split by the consignment flag N or S and by the last
            ' argument 1 or 0; they are kept so cbAlmacen can be switched by mode below.
            TBProveedor = TelviZo.BusinessLogic.Almacen_BL.Lista_CB_Externo(False, " isnull(FLAG_ALMACEN_CONSIGNACION,'N') = 'N' ", 1)
            TBCliente = TelviZo.BusinessLogic.Almacen_BL.Lista_CB_Externo(False, " isnull(FLAG_ALMACEN_CONSIGNACION,'N') = 'N' ", 0)
            TBProveedorConsignacion = TelviZo.BusinessLogic.Almacen_BL.Lista_CB_Externo(False, " isnull(FLAG_ALMACEN_CONSIGNACION,'N') = 'S' ", 1)
            TBClienteConsignacion = TelviZo.BusinessLogic.Almacen_BL.Lista_CB_Externo(False, " isnull(FLAG_ALMACEN_CONSIGNACION,'N') = 'S' ", 0)
            TBAlmacenesArrow = TelviZo.BusinessLogic.Almacen_BL.Lista_CB_Externo(False, " isnull(FLAG_ECOMMERCE,'N') = 'S' ", 0)

            Tasa_IGV(Now.Year, Now.Month)
            TBMonedas = TelviZo.BusinessLogic.Varios_BL.ListaCBMonedas("", "")
            cbMoneda.Properties.DataSource = TBMonedas

            TBEmpresas = TelviZo.BusinessLogic.Empresa_BL.Lista_CB("")

            Dim _TbOferta As New DataTable
            _TbOferta.Columns.Add("idoferta", GetType(Integer))
            _TbOferta.Columns.Add("oferta", GetType(String))
            Dim dr As DataRow
            dr = _TbOferta.NewRow
            dr("idoferta") = 1
            dr("oferta") = "SIN OFERTA"
            _TbOferta.Rows.Add(dr)
            dr = _TbOferta.NewRow
            dr("idoferta") = 2
            dr("oferta") = "OFERTA"
            _TbOferta.Rows.Add(dr)
            _TbOferta.AcceptChanges()
            cboTRF.Properties.DataSource = BLInterface.traerInterfaces3()
            cboTRF.ForeColor = Color.Black

            ' New order: both dates default to now and currency to "01", and the exchange rate is
            ' fetched for "02" at the current time.
            If Idpedido = 0 Then
                Text = "Nuevo Pedido"
                deFechaInicio.EditValue = Now
                deFechaFin.EditValue = Now
                cbMoneda.EditValue = "01"

                ' Detail and movements are fetched with id 0, the same calls the stored-order
                ' branch makes with the real id.
                TB = BLPedido.traerDetallePorId(Idpedido)
                txtTipoCambio.EditValue = TelviZo.BusinessLogic.Tipo_Cambio_BL.Obtener_TC_Venta("02", Now)
                Tabla_FPV = BLPedido.traerMovimientosPorID(0)
            Else
                BE = BLPedido.traerPedidoPorId(Idpedido)

                txtImporteNeto.EditValue = BE.IMPORTE_NETO
                txtImporteDescuento.EditValue = BE.IMPORTE_DESCUENTO
                txtImporteImpuesto.EditValue = BE.IMPORTE_IMPUESTO
                txtImporteTotal.EditValue = BE.IMPORTE_TOTAL
                txtDescuentoGlobal.EditValue = BE.DESCUENTO_IMPORTE
                cbAlmacen.EditValue = BE.IDALMACEN
                cbFormaPago.EditValue = BE.CODIGO_FORPAG
                cboLocalCliente.EditValue = BE.IDLOCAL
                deFechaInicio.EditValue = BE.FECHA
                deFechaFin.EditValue = BE.FECHA_VENCIMIENTO
                txtOrdenCliente.EditValue = BE.ORDEN_CLIENTE
                txtObs.EditValue = BE.COMENTARIO
                TB = BLPedido.traerDetallePorId(Idpedido)
                Text = "Pedido - N° " & BE.NUMERO_PEDIDO
                cbMoneda.EditValue = BE.CODIGO_MONEDA
                chIncluyeIGV.EditValue = BE.FLAG_PRECIO_IMPONIBLE
                chCanjeLetras.EditValue = BE.FLAG_CANJE_LETRAS
                cboCajero.Codigo = BE.IDPERSONA_CAJERO
                txtTipoCambio.EditValue = BE.TIPO_CAMBIO
                cboUbigeo.Codigo = BE.UBIGEO_TORBETOR
                cboAgencia.Codigo = BE.IDAGENCIA
                cbPedidoTipo.EditValue = BE.IDPEDIDO_TIPO
                ' With FLAG_CLIENTE "S" the party search is filtered to tipo_persona=1 and
                ' customer warehouses are offered; otherwise to tipo_persona=2, with warehouses
                ' chosen by order type, e.g. type 7 gets the e-commerce-flagged list and any type
                ' other than 6 or 7 the consignment suppliers.
                If ClienteP = 1 Then
                    If BE.FLAG_CLIENTE = "S" Then
                        cboAuxiliar.Filtro = "a.tipo_persona=1"
                        rgCliente.SelectedIndex = 0
                        cbAlmacen.Properties.DataSource = TBCliente
                    Else
                        cboAuxiliar.Filtro = "a.tipo_persona=2"
                        rgCliente.SelectedIndex = 1
                        If cbPedidoTipo.EditValue = 6 Then
                            cbAlmacen.Properties.DataSource = TBProveedor
                        ElseIf cbPedidoTipo.EditValue = 7 Then
                            cbAlmacen.Properties.DataSource = TBAlmacenesArrow
                        Else
                            cbAlmacen.Properties.DataSource = TBProveedorConsignacion
                        End If
                        ' Agency and ubigeo selectors are disabled on supplier orders.
                        cboAgencia3.Enabled = False
                        cboAgencia.Enabled = False
                        cboUbigeo.Enabled = False
                    End If
                    ' FLAG_VENDEDOR decides both the search type and which stored code fills
                    ' cboVendedor, the seller id or the buyer code.
                    If BE.FLAG_VENDEDOR = "S" Then
                        cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor
                        rgComprador.SelectedIndex = 0
                        cboVendedor.Codigo = BE.IDVENDEDOR
                    Else
                        cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.CodigoComprador
                        rgComprador.SelectedIndex = 1
                        cboVendedor.Codigo = BE.CODIGO_COMPRADOR
                    End If
                    ' Radios are locked so the mode of a stored order cannot change; the party
                    ' code is assigned after its filter is chosen.
                    rgCliente.Enabled = False
                    rgComprador.Enabled = False
                    cboAuxiliar.Codigo = BE.IDPERSONA
                End If
                If Idorder <> 0 Then
                    btnAgregar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    btnEliminar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    txtDescuentoGlobal.Enabled = False
                End If
                cboTRF.EditValue = BE.IDINTERFACE_PEDIDO
                ' Locals are reloaded from BE.IDPERSONA whatever ClienteP is.
                TBLocales = BLPedido.TraerLocales(BE.IDPERSONA)
                cboAgencia3.Properties.DataSource = TBLocales
                ' The key joins local, ubigeo and agency with dashes, e.g. 5, "150101" and 3 give
                ' "5-150101-3".
                cboAgencia3.EditValue = BE.IDPERSONA_LOCAL & "-" & BE.UBIGEO_TORBETOR & "-" & BE.IDAGENCIA

                actualizaLabels()

                ' Statuses 10, 25 and 29 hide Save; 01 and 37 only add a label, and any other code
                ' leaves the title as the order number.
                Select Case BE.CODIGO_ESTADO
                    Case "01"
                        Text &= " - " & "Activo"
                    Case "10"
                        Text &= " - " & "Atendido"
                        btnGuardar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    Case "25"
                        Text &= " - " & "Aprobado"
                        btnGuardar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    Case "29"
                        Text &= " - " & "Por Aprobar"
                        btnGuardar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    Case "37"
                        Text &= " - " & "Parcial Atendido"
                End Select
                Tabla_FPV = BLPedido.traerMovimientosPorID(Idpedido)
                ' Stock is recalculated for the order's IDORDER after the movements are loaded.
                recalcular_stock(BE.IDORDER)
            End If
            gcPedido.DataSource = TB
            gvPedido.BestFitColumns()
            ' personaliza runs after the order has been loaded; for the listed credentials it
            ' sets the default IGV flag, currency, warehouse and payment term only on a new
            ' order.
            personaliza()
            ' OrdenaCampos gets True only when the customer option is selected and ClienteP is 0;
            ' every other combination gets False.
            If (rgCliente.SelectedIndex = 0) And ClienteP = 0 Then
                OrdenaCampos(True)
            Else
                OrdenaCampos(False)
            End If
        Catch ex As System.Exception
            ' Any failure while loading shows the exception message in an alert instead of leaving
            ' the form.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

        init = True
    End Sub
    ''' <summary>
    ''' Applies per-credential settings; for every credential not listed it does nothing.
    ''' </summary>
    Public Sub personaliza()
        Select Case TelviZo.BusinessEntities.General.CredencialSistema
            Case TelviZo.BusinessEntities.General.eCredencial.comercialZallerel,
                 TelviZo.BusinessEntities.General.eCredencial.newQuarobex
                ' The company column is shown for listed credentials on stored orders too, not
                ' just new ones.
                colEmpresa.Visible = True
                colEmpresa.VisibleIndex = 8
                If Idpedido = 0 Then
                    chIncluyeIGV.EditValue = "N"
                    ' These item-index defaults override the currency "01" set earlier by inicio,
                    ' picking the first list entries instead.
                    cbMoneda.ItemIndex = 0
                    cbAlmacen.ItemIndex = 0
                    cbFormaPago.ItemIndex = 1
                End If
            Case Else

        End Select
    End Sub
    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        ' A True result from validar_cabecera stops the save; guardar runs only when it returns
        ' False.
        If validar_cabecera() Then

        Else
            guardar()
        End If
    End Sub


End Class
