' Drives the header of an internal stock movement form. It picks the document number, currency
' rate and tax rate, and fills some fields from lookup selections. The movement type chosen in
' cbMovimiento carries S/N flag columns, and configuracionMovimientos reads them to decide which
' header fields and grid columns show. It also sets the fields flagMovInverso,
' TipoMovimientoInverso, FlagCambioCodigo, requiere_costo and requiere_costo_kardex, which other
' parts of the form read. buscaCorrelativo reads _Codigo_Documento, IdRegistro, cboSeries and
' cbAlmacen, so those must be set before a series or warehouse change calls it.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraWizard
Imports DevExpress.XtraNavBar
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General

Partial Public Class ParteEditMovInternos
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function buscarFirma() As Byte()
        Dim fs As New Firmas_BL
        Dim Firmas As Firmas_BE = New Firmas_BE
        ' A signature image is fetched only for the CentralPos_Amazonas credential when the
        ' record's warehouse is 1. In every other case the Imagen of a freshly created, empty
        ' Firmas_BE is returned.
        Select Case CredencialSistema
            Case eCredencial.CentralPos_Amazonas
                ' Looks up the signature stored under a fixed user name rather than the current
                ' user.
                If BE.IdAlmacen = 1 Then Firmas = fs.buscarFirmaPorUsuario("MARTIN")
            Case Else
        End Select
        Return Firmas.Imagen
    End Function
    Public Sub Tasa_IGV(ByVal Anio As Integer, ByVal Mes As Integer)
        Try
            ' The rate is read per year and month under the "tasa_igv" key. On an exception the
            ' alert is shown and IGV keeps whatever value it held before.
            IGV = Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub
    Public Sub Tipo_Cambio(ByVal Codigo_Moneda As String, ByVal Fecha As Date)
        Try
            ' Uses the selling rate for the given currency and date. If the lookup throws, the
            ' text box keeps its previous rate and only the alert is shown.
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta(Codigo_Moneda, Fecha)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub
    Private Sub cboSeries_EditValueChanged(sender As Object, e As EventArgs) Handles cboSeries.EditValueChanged
        buscaCorrelativo()
    End Sub
    Public Sub buscaCorrelativo()
        ' Document codes 005 and 040 number by series: the next number is the series' current
        ' number plus one. Codes 007 and 008 ask the warehouse for its next entry ("E") or exit
        ' ("S") number. Any other code leaves the number untouched. Each branch runs only while
        ' IdRegistro is 0, so a saved document keeps its number.
        Select Case _Codigo_Documento
            Case "005"
                TBDocumento = SeriesDocumento_BL.buscaCorrelativoPorDocumentoPorSerie(_Codigo_Documento, cboSeries.EditValue, 0)
                If TBDocumento.Rows.Count > 0 And IdRegistro = 0 Then
                    ' Example: a series row with numero_actual 41 puts 42 in the number box.
                    txtNumero_documento.EditValue = Val(TBDocumento.Rows(0)("numero_actual")) + 1
                End If
            Case "007"
                If IdRegistro = 0 Then
                    txtNumero_documento.EditValue = Almacen_BL.Obtener_Numero_Documento("E", cbAlmacen.EditValue)
                End If
            Case "008"
                If IdRegistro = 0 Then
                    txtNumero_documento.EditValue = Almacen_BL.Obtener_Numero_Documento("S", CInt(Val(cbAlmacen.EditValue)))
                End If
            Case "040"
                TBDocumento = SeriesDocumento_BL.buscaCorrelativoPorDocumentoPorSerie(_Codigo_Documento, cboSeries.EditValue, 0)
                If TBDocumento.Rows.Count > 0 And IdRegistro = 0 Then
                    txtNumero_documento.EditValue = Val(TBDocumento.Rows(0)("numero_actual")) + 1
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Under the CentralPos_torrarel credential, picking an item in cboGeneral copies the seller
    ''' from the first row of the search result into cboVendedor.
    ''' </summary>
    Private Sub cboGeneral_Actualizado(ByVal Valor As String) Handles cboGeneral.Actualizado
        If cboGeneral.Codigo <> Nothing Then
            Select Case CredencialSistema
                Case eCredencial.CentralPos_torrarel
                    cboVendedor.Codigo = cboGeneral.Tabla.Rows(0).Item("idvendedor")
                Case Else
            End Select
        End If
    End Sub
    Public Sub buscaLiquidacion()
    End Sub

    Private Sub busAlmacen_Actualizado(ByVal Valor As String)
        ' Entry and exit numbers for codes 007 and 008 depend on the warehouse, so the number is
        ' recalculated when it changes.
        buscaCorrelativo()
    End Sub

    Private Sub rgTPersona_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgTPersona.SelectedIndexChanged
        ' Option 1 limits the auxiliary search to person type 1 and option 2 to type 2. Any other
        ' value leaves the previous filter in place.
        If rgTPersona.EditValue = 1 Then
            busAuxiliar.Filtro = "a.tipo_persona=1"
        ElseIf rgTPersona.EditValue = 2 Then
            busAuxiliar.Filtro = "a.tipo_persona=2"
        End If
    End Sub

    Private Sub btnAgregarVarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregarVarios.ItemClick
        ' A True result from Validar_Cabecera ends the click before agregarVarios is set or the
        ' product picker opens.
        If Validar_Cabecera() Then Exit Sub
        agregarVarios = True
        Producto()
    End Sub

    Private Sub busAuxiliar_Actualizado(ByVal Valor As String) Handles busAuxiliar.Actualizado
        ' Runs only for new records, so the address of a saved document is not overwritten.
        If IdRegistro = 0 Then
            If Val(busAuxiliar.Codigo) <> 0 Then ' Cuando se agrega un codigo nuevo 
                ' Single quotes in the code are doubled so the value stays inside the filter's
                ' string literal.
                cboEstablecimientos.Filtro = "idpersona='" & Replace(busAuxiliar.Codigo, "'", "''") & "'"
                ' A null flag_transferencia defaults to "S" here, so movements without the flag
                ' are treated as transfers and get no delivery address.
                If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_transferencia")), "S", cbMovimiento.GetColumnValue("flag_transferencia")) <> "S" Then
                    ' The address column depends on the person type: option 1 reads the client
                    ' address and option 2 the supplier address.
                    If rgTPersona.EditValue = 1 Then
                        txtDireccionEntrega.EditValue = busAuxiliar.Tabla.Rows(0).Item("direccion_entrega_cliente")
                    ElseIf rgTPersona.EditValue = 2 Then
                        txtDireccionEntrega.EditValue = busAuxiliar.Tabla.Rows(0).Item("direccion_entrega_proveedor")
                    End If
                End If
            End If


        End If
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub busMovimiento_Actualizado(ByVal Valor As String)
        configuracionMovimientos()
    End Sub
    ''' <summary>
    ''' Nothing inside this block runs unless the movement id is above zero; with no movement
    ''' chosen, the fields keep their current visibility.
    ''' </summary>
    Public Sub configuracionMovimientos()
        If Val(cbMovimiento.EditValue) > 0 Then
            ' The flag columns below are read from this data source through GetColumnValue.
            TBConFigMov = cbMovimiento.Properties.DataSource
            cboGeneral.Filtro = ""
            'Configuracion inicial
            gbDatosAdicionales.Visible = False
            flagMovInverso = False
            cboObra.Visible = False
            lblObra.Visible = False
            cboSucursal.Visible = False
            lblSucursal.Visible = False
            lblVendedor.Visible = False
            cboVendedor.Visible = False
            cboGeneral.Visible = False
            lblVarios.Visible = False
            gbReferencia.Visible = False
            lblAlmacenDestino.Visible = False
            cboAlmacenDestino.Visible = False
            lblRazonSocial.Visible = False
            busAuxiliar.Visible = False
            rgTPersona.Visible = False
            colTotalSoles.Visible = False
            colTotalDolares.Visible = False
            colPU.Visible = False
            FlagCambioCodigo = False
            lblUsuarioReferencia.Visible = False
            lblUsuarioReferencia2.Visible = False
            cboUsuarioReferencia.Visible = False
            cboUsuarioReferencia2.Visible = False
            lblEstablecimientos.Visible = False
            cboEstablecimientos.Visible = False
            TipoMovimientoInverso = 0
            colLote.Visible = False
            requiere_costo_kardex = False
            requiere_costo = False
            colCodigoDestino.Visible = False

            'VALORIZA
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_valorizar")), "N", cbMovimiento.GetColumnValue("flag_valorizar")) = "S" Then
                requiere_costo_kardex = True
                colTotalSoles.Visible = True
            End If
            'INVERSO BASE 
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_transferencia")), "N", cbMovimiento.GetColumnValue("flag_transferencia")) = "S" Then
                flagMovInverso = True
                cboAlmacenDestino.Visible = True
                lblAlmacenDestino.Visible = True
                ' Shows the destination warehouse already stored in BE, so a saved transfer
                ' displays it again.
                cboAlmacenDestino.EditValue = BE.Idalmacen_destino
                TipoMovimientoInverso = 1
            End If
            'MOVIMIENTO PROYECTO
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_proyecto")), "N", cbMovimiento.GetColumnValue("flag_proyecto")) = "S" Then
                cboObra.Visible = True
                lblObra.Visible = True
            End If
            'MOVIMIENTO SUCURSAL
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_sucursal")), "N", cbMovimiento.GetColumnValue("flag_sucursal")) = "S" Then
                cboSucursal.Visible = True
                lblSucursal.Visible = True
            End If
            'ACTIVAR MOVIMIENTOS CON REFERENCIA O ASOCIADO. 
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_docref")), "N", cbMovimiento.GetColumnValue("flag_docref")) = "S" Then
                gbReferencia.Visible = True
                lbDocumentoFactura.Visible = True
                busDocumentoFactura.Visible = True
                lbNumeroDocumentoFactura.Visible = True
                txtSerieDocumentoFactura.Visible = True
                txtNumeroDocumentoFactura.Visible = True
                ' Flag checks run in a fixed order and later ones win. A movement that is both a
                ' transfer and a referenced movement ends with flagMovInverso False.
                ' TipoMovimientoInverso stays 1 in that case.
                flagMovInverso = False
            End If


            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_itinerante")), "N", cbMovimiento.GetColumnValue("flag_itinerante")) = "S" Then ' Movimiento itinerante salidas de productos, diferente a pedidos. 
                ' Itinerant movements reuse cboGeneral as a dispatch-order search, filtered to
                ' orders whose flag_logistica is not "S".
                cboGeneral.TipoBusqueda = eBusqueda_Nuevo.OrdenDespacho
                cboGeneral.Filtro = "isnull(a.flag_logistica,'N')<>'S'"
                ' A saved guide's order (OD) is shown again, as a transfer's destination warehouse is.
                cboGeneral.Codigo = BE.Iddistribucion
                cboGeneral.Visible = True
                lblVarios.Visible = True
                lblVarios.Text = "OD :"

                cboVendedor.Visible = True
                lblVendedor.Visible = True

                flagMovInverso = False
            End If
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_auxiliar")), "N", cbMovimiento.GetColumnValue("flag_auxiliar")) = "S" Then
                lblRazonSocial.Visible = False
                busAuxiliar.Visible = False
                rgTPersona.Visible = False
                ' tipo_persona is applied only when numeric: 1 selects the first option and any
                ' other number, such as 2, the second.
                If IsNumeric(cbMovimiento.GetColumnValue("tipo_persona")) Then
                    rgTPersona.EditValue = cbMovimiento.GetColumnValue("tipo_persona")
                    If rgTPersona.EditValue = 1 Then
                        rgTPersona.SelectedIndex = 0
                    Else
                        rgTPersona.SelectedIndex = 1
                    End If
                End If
            End If
            'Verificando costo en movimiento
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_requiere_costo")), "N", cbMovimiento.GetColumnValue("flag_requiere_costo")) = "S" Then
                requiere_costo = True
                colPU.Visible = True
                ' The total column is set to index 6, after the unit price.
                colPU.VisibleIndex = 5
                ' Currency "01" shows the soles total and "02" the dollar total, both placed after
                ' the unit price. Another currency shows neither in this block, but colTotalSoles
                ' may already be visible through flag_valorizar.
                Select Case cbMoneda.EditValue
                    Case "01"
                        colTotalSoles.Visible = True
                        colTotalSoles.VisibleIndex = 6
                    Case "02"
                        colTotalDolares.Visible = True
                        colTotalDolares.VisibleIndex = 6
                End Select
            End If
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_cambio_codigo")), "N", cbMovimiento.GetColumnValue("flag_cambio_codigo")) = "S" Then
                FlagCambioCodigo = True
                colCodigoDestino.Visible = True
                ' Checked after the transfer and reference flags, so a code-change movement always
                ' ends with flagMovInverso True and TipoMovimientoInverso 2.
                flagMovInverso = True
                TipoMovimientoInverso = 2
            End If
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_usuario_referencia")), "N", cbMovimiento.GetColumnValue("flag_usuario_referencia")) = "S" Then
                lblUsuarioReferencia.Visible = True
                cboUsuarioReferencia.Visible = True
            End If
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_usuario_referencia2")), "N", cbMovimiento.GetColumnValue("flag_usuario_referencia2")) = "S" Then
                lblUsuarioReferencia2.Visible = True
                cboUsuarioReferencia2.Visible = True

            End If
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_establecimiento")), "N", cbMovimiento.GetColumnValue("flag_establecimiento")) = "S" Then
                lblEstablecimientos.Visible = True
                cboEstablecimientos.Visible = True
            End If
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_requiere_lote")), "N", cbMovimiento.GetColumnValue("flag_requiere_lote")) = "S" Then
                colLote.Visible = True
            End If
        End If
        ' These lines run for every movement value, including none. The auxiliary search stays
        ' hidden, and the reference document fields stay read-only even when gbReferencia is
        ' shown.
        lblRazonSocial.Visible = False
        busAuxiliar.Visible = False
        rgTPersona.Visible = False
        busDocumentoFactura.Enabled = False
        txtSerieDocumentoFactura.Enabled = False
        txtNumeroDocumentoFactura.Enabled = False
    End Sub
    Public Function verificaMovimientoAutomatico() As Boolean
        Dim esAutomatico As Boolean = False


        Return esAutomatico
    End Function

End Class
