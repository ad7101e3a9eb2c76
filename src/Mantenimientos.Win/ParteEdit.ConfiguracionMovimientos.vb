' Sets up a stock movement edit form around the movement type chosen in cbMovimiento.
' configuracionMovimientos first hides every optional control and clears the costing, code-change
' and inverse-movement fields. It then reads the S/N flag columns of the selected row and turns
' each related part back on, so the order of those checks decides the final inverse state.
' buscaCorrelativo proposes the next document number for new records and runs again when the
' series changes or through busAlmacen_Actualizado. Choosing an auxiliary party filters the
' establishments list and copies a delivery address, and small helpers load the IGV rate, the sale
' exchange rate and a signature image.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports Utilitarios
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraGrid

Partial Public Class ParteEdit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"
#End Region

    ''' <summary>
    ''' Returns the Imagen of oFirmaBE. The lookup of "FIRMANTE01" runs only under the
    ''' Mantenimientos credential with BE.IdAlmacen = 1. In every other case the Imagen of the new,
    ''' unfilled Firmas_BE is returned.
    ''' </summary>
    Function buscarFirma() As Byte()

        Dim oFirmaBL As New Firmas_BL
        Dim oFirmaBE As New Firmas_BE

        Select Case General.CredencialSistema
            Case General.eCredencial.Mantenimientos ' MANTENIMIENTO

                If BE.IdAlmacen = 1 Then
                    oFirmaBE = oFirmaBL.buscarFirmaPorUsuario("FIRMANTE01")
                End If

            Case Else
        End Select

        Return oFirmaBE.Imagen
    End Function

    ''' <summary>
    ''' Stores the rate for the given year and month in the IGV field. If the lookup throws, the
    ''' alert is shown and IGV keeps its previous value.
    ''' </summary>
    Sub Tasa_IGV(ByVal Anio As Integer, ByVal Mes As Integer)
        Try

            IGV = Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv")

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the sale rate for the currency and date into txtTipoCambio. On an exception the box
    ''' keeps whatever it held.
    ''' </summary>
    Sub Tipo_Cambio(ByVal Codigo_Moneda As String, ByVal Fecha As Date)
        Try
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta(Codigo_Moneda, Fecha)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' A number is proposed only for a new record (IdRegistro = 0). Codes 005 and 040 read the
    ''' series table. Codes 007 and 008 ask the warehouse for an entry ("E") or exit ("S") number.
    ''' Any other code leaves txtNumero_documento unchanged.
    ''' </summary>
    Sub buscaCorrelativo()
        Select Case _Codigo_Documento
            Case "005"
                TBDocumento = SeriesDocumento_BL.buscaCorrelativoPorDocumentoPorSerie(_Codigo_Documento, cboSeries.EditValue, 0)

                ' TBDocumento is reloaded even when editing. With no rows nothing is proposed. Val
                ' keeps only the leading number: numero_actual "57" gives 58, and a non-numeric
                ' value gives 0, so 1 is proposed.
                If TBDocumento.Rows.Count > 0 And IdRegistro = 0 Then
                    txtNumero_documento.EditValue = Val(TBDocumento.Rows(0)("numero_actual")) + 1
                End If

            Case "007"

                If IdRegistro = 0 Then
                    txtNumero_documento.EditValue = Almacen_BL.Obtener_Numero_Documento("E", cbAlmacen.EditValue)
                End If

            Case "008"

                If IdRegistro = 0 Then
                    ' Unlike the 007 branch, the warehouse value is passed through Val here, so an
                    ' empty selection becomes 0.
                    txtNumero_documento.EditValue = Almacen_BL.Obtener_Numero_Documento("S", Val(cbAlmacen.EditValue))
                End If

            Case "040"

                TBDocumento = SeriesDocumento_BL.buscaCorrelativoPorDocumentoPorSerie(_Codigo_Documento, cboSeries.EditValue, 0)

                If TBDocumento.Rows.Count > 0 And IdRegistro = 0 Then
                    txtNumero_documento.EditValue = Val(TBDocumento.Rows(0)("numero_actual")) + 1
                End If

        End Select


    End Sub

    ''' <summary>
    ''' Each series change recalculates the proposed number for the current document code.
    ''' </summary>
    Private Sub cboSeries_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSeries.EditValueChanged
        buscaCorrelativo()
    End Sub

    ''' <summary>
    ''' Runs only when cboGeneral has a code. Under the Logistica credential the vendor is copied
    ''' from the first row of cboGeneral.Tabla.
    ''' </summary>
    Private Sub cboGeneral_Actualizado(Valor As String) Handles cboGeneral.Actualizado

        If cboGeneral.Codigo <> Nothing Then

            Select Case General.CredencialSistema
                Case General.eCredencial.Logistica
                    cboVendedor.Codigo = cboGeneral.Tabla.Rows(0)("idvendedor")
            End Select

        End If

    End Sub

    Public Sub buscaLiquidacion()

    End Sub

    ''' <summary>
    ''' Recalculates the number, which matters for codes 007 and 008, since their number depends on
    ''' cbAlmacen.
    ''' </summary>
    Private Sub busAlmacen_Actualizado(Valor As String)
        buscaCorrelativo()

    End Sub

    ''' <summary>
    ''' Limits the auxiliary search to tipo_persona 1 or 2. Any other value leaves the previous
    ''' filter in place.
    ''' </summary>
    Private Sub rgTPersona_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgTPersona.SelectedIndexChanged
        If rgTPersona.EditValue = 1 Then
            busAuxiliar.Filtro = "a.tipo_persona=1"
        ElseIf rgTPersona.EditValue = 2 Then
            busAuxiliar.Filtro = "a.tipo_persona=2"
        End If

    End Sub

    ''' <summary>
    ''' A True result from Validar_Cabecera ends the handler before agregarVarios is set and
    ''' Producto is called.
    ''' </summary>
    Private Sub btnAgregarVarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgregarVarios.ItemClick
        If Validar_Cabecera() Then
            Exit Sub
        End If

        agregarVarios = True

        Producto()
    End Sub

    ''' <summary>
    ''' Acts only on new records with a non-zero auxiliary code. Establishments are filtered to that
    ''' person, and a delivery address is then copied unless the movement is a transfer.
    ''' </summary>
    Private Sub busAuxiliar_Actualizado(Valor As String) Handles busAuxiliar.Actualizado

        If IdRegistro = 0 Then
            If Val(busAuxiliar.Codigo) <> 0 Then
                cboEstablecimientos.Filtro = "idpersona='" & busAuxiliar.Codigo & "'"

                ' Here a null flag_transferencia counts as "S", the reverse of the default in
                ' configuracionMovimientos. So a movement without the flag gets no address filled.
                If (IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_transferencia")), "S", cbMovimiento.GetColumnValue("flag_transferencia"))) = "S" Then
                    Exit Sub
                End If

                ' Type 1 takes direccion_entrega_cliente and type 2 takes
                ' direccion_entrega_proveedor, both from the first row of busAuxiliar.Tabla.
                If rgTPersona.EditValue = 1 Then
                    txtDireccionEntrega.EditValue = busAuxiliar.Tabla.Rows(0)("direccion_entrega_cliente")
                ElseIf rgTPersona.EditValue = 2 Then
                    txtDireccionEntrega.EditValue = busAuxiliar.Tabla.Rows(0)("direccion_entrega_proveedor")
                End If

            End If
        End If
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()

    End Sub

    ''' <summary>
    ''' Reapplies the whole movement layout.
    ''' </summary>
    Private Sub busMovimiento_Actualizado(Valor As String)
        configuracionMovimientos()
    End Sub

    Public Sub configuracionMovimientos()
        Dim myValor As Object

        ' With no movement chosen (Val of 0), nothing is reset and the previous layout stays as it
        ' was.
        If Val(cbMovimiento.EditValue) > 0 Then
            TBConFigMov = cbMovimiento.Properties.DataSource
            cboGeneral.Filtro = ""
            ' Everything optional is hidden and every flag cleared first. This way, switching from
            ' one movement type to another leaves nothing from the earlier type showing or set.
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
            colCodigoDestino.Visible = False
            requiere_costo_kardex = False
            requiere_costo = False
            FlagCambioCodigo = False
            lblUsuarioReferencia.Visible = False
            lblUsuarioReferencia2.Visible = False
            cboUsuarioReferencia.Visible = False
            cboUsuarioReferencia2.Visible = False
            lblEstablecimientos.Visible = False
            cboEstablecimientos.Visible = False
            TipoMovimientoInverso = Nothing

            colLote.Visible = False

            ' requiere_costo_kardex and requiere_costo are reset to False above and set here only
            ' when the chosen movement has the flag.
            If (IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_valorizar")), "N", cbMovimiento.GetColumnValue("flag_valorizar"))) = "S" Then
                requiere_costo_kardex = True
                colTotalSoles.Visible = True
            End If

            ' A transfer marks the inverse movement as type 1 and shows the destination warehouse.
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_transferencia")), "N", cbMovimiento.GetColumnValue("flag_transferencia")) = "S" Then
                gbDatosAdicionales.Visible = True
                flagMovInverso = True

                cboAlmacenDestino.Visible = True
                lblAlmacenDestino.Visible = True
                ' Transit warehouses are excluded. When Idmodulo is 30, warehouses with flag_CD
                ' set to 'S' are excluded too.
                cboAlmacenDestino.Filtro = "a.flag_transito<>'S'   " & IIf(Idmodulo = 30, " and isnull(flag_CD,'N')='N'", "")
                ' Restores the destination saved on the entity, so an existing record shows it
                ' again.
                cboAlmacenDestino.Codigo = BE.Idalmacen_destino

                TipoMovimientoInverso = 1


            End If

            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_proyecto")), "N", cbMovimiento.GetColumnValue("flag_proyecto")) = "S" Then

                gbDatosAdicionales.Visible = True
                cboObra.Visible = True
                lblObra.Visible = True

            End If

            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_sucursal")), "N", cbMovimiento.GetColumnValue("flag_sucursal")) = "S" Then

                gbDatosAdicionales.Visible = True
                cboSucursal.Visible = True
                lblSucursal.Visible = True

            End If

            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_docref")), "N", cbMovimiento.GetColumnValue("flag_docref")) = "S" Then

                gbReferencia.Visible = True
                lbDocumentoFactura.Visible = True
                busDocumentoFactura.Visible = True
                lbNumeroDocumentoFactura.Visible = True
                txtSerieDocumentoFactura.Visible = True
                txtNumeroDocumentoFactura.Visible = True
                ' The check order decides flagMovInverso. A transfer that also has flag_docref
                ' ends with it False, yet TipoMovimientoInverso stays 1. A later
                ' flag_cambio_codigo sets it True again.
                flagMovInverso = False
            End If

            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_itinerante")), "N", cbMovimiento.GetColumnValue("flag_itinerante")) = "S" Then

                gbDatosAdicionales.Visible = True
                ' Itinerant movements search dispatch orders, leaving out those whose
                ' flag_logistica is 'S'.
                cboGeneral.TipoBusqueda = General.eBusqueda_Nuevo.OrdenDespacho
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
                lblRazonSocial.Visible = True
                busAuxiliar.Visible = True
                rgTPersona.Visible = True
                ' Only a numeric tipo_persona is applied. A value of 1 selects index 0 and any
                ' other number selects index 1, so 2 gives index 1.
                If IsNumeric(cbMovimiento.GetColumnValue("tipo_persona")) Then
                    rgTPersona.EditValue = cbMovimiento.GetColumnValue("tipo_persona")
                    If rgTPersona.EditValue = 1 Then
                        rgTPersona.SelectedIndex = 0
                    Else
                        rgTPersona.SelectedIndex = 1
                    End If
                End If
            End If

            ' The unit price goes to grid position 5. Currency "01" adds the soles total and "02"
            ' adds the dollar total. With any other currency code no total column is added here,
            ' though flag_valorizar may already have shown the soles total.
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_requiere_costo")), "N", cbMovimiento.GetColumnValue("flag_requiere_costo")) = "S" Then
                requiere_costo = True
                colPU.Visible = True
                colPU.VisibleIndex = 5

                myValor = cbMoneda.EditValue
                Select Case myValor
                    Case "01" 'SOLES
                        colTotalSoles.Visible = True
                        ' The total column is placed last, so it takes position 6 after the unit
                        ' price.
                        colTotalSoles.VisibleIndex = 6
                    Case "02"
                        colTotalDolares.Visible = True
                        colTotalDolares.VisibleIndex = 6
                End Select

            End If

            ' Because this check runs after the transfer check, a movement with both flags ends
            ' with TipoMovimientoInverso 2 and flagMovInverso True.
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_cambio_codigo")), "N", cbMovimiento.GetColumnValue("flag_cambio_codigo")) = "S" Then
                FlagCambioCodigo = True
                colCodigoDestino.Visible = True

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

            ' The establishments shown here are the ones busAuxiliar_Actualizado filters by the
            ' selected person.
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_establecimiento")), "N", cbMovimiento.GetColumnValue("flag_establecimiento")) = "S" Then

                gbDatosAdicionales.Visible = True
                lblEstablecimientos.Visible = True
                cboEstablecimientos.Visible = True

            End If

            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_requiere_lote")), "N", cbMovimiento.GetColumnValue("flag_requiere_lote")) = "S" Then

                colLote.Visible = True
            End If
        End If


    End Sub
    ''' <summary>
    ''' Returns False in every case, since bb is never changed.
    ''' </summary>
    Public Function verificaMovimientoAutomatico() As Boolean

        Dim bb As Boolean = False

        Return bb
    End Function

End Class
