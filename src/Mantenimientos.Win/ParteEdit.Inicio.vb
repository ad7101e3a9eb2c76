' Prepares the warehouse-document edit form before it is shown, covering remission guides, entry
' parts, exit parts and entry guides, chosen by document code. Inicio first fills the lookup
' editors. For a new record (_IdRegistro = 0) it then sets defaults and proposes a series and
' number; for a saved record it loads the header through Kardex_BL and copies it into the
' controls. Next it applies the state locks, the credential-111 box and bottle breakdown and a
' second per-document visibility pass. Finally it binds the detail table TB to the grid and runs
' the user, period and control checks in that order. Any exception stops setup where it happened
' and is reported through AlertControl1.
Imports DevExpress.XtraReports.UI
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports System.Configuration


Partial Public Class ParteEdit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declarar"

    Sub Inicio()
        Try
            ' Clears the multi-add and reverse-movement flags, together with BEMovInverso further
            ' down, so setup starts from a known state.
            agregarVarios = False
            flagMovInverso = False

            cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")

            TB_UM = Unidad_Medida_BL.ListaCB()

            cbUM.DataSource = TB_UM

            ' Only the exact setting value "S" shows the lot column; a missing or different value
            ' hides it.
            If ConfigurationManager.AppSettings("flag_utilizar_partida") = "S" Then
                colPartida.Visible = True
            Else
                colPartida.Visible = False

            End If

            BEMovInverso = Nothing
            Editar = True
            cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)


            ' A positive IDOT passed in shows the work-order field for new and saved records
            ' alike; a saved record can also show it later from BE.IDOT.
            If IDOT > 0 Then
                lblOT.Visible = True
                txtOT.Visible = True
                txtOT.EditValue = IDOT
            End If


            ' Zero means a new document; any other value is the id of a saved header, which the
            ' Else branch loads.
            If _IdRegistro = 0 Then


                'Almacen Seleccionado
                If idalmacen > 0 Then
                    cbAlmacen.EditValue = idalmacen
                End If
                tipoCambio()
                cbAlmacen.Enabled = True
                ' InStr returning 1 means the user id starts with "VENTAS"; those users keep the
                ' preselected warehouse and cannot change it.
                If InStr(ConfigurationManager.AppSettings("usuario_id").Trim, "VENTAS") = 1 Then
                    cbAlmacen.Enabled = False
                End If
                cbMoneda.EditValue = "01"
                deFechaEmision.EditValue = Now
                deFechaTraslado.EditValue = Now
                ' The auxiliary search is filtered by the person type currently in the radio
                ' group, so a value of 1 gives "a.tipo_persona=1".
                busAuxiliar.Filtro = "a.tipo_persona=" & rgTPersona.EditValue

                TB = Kardex_BL.Listar_Todos_Detalles(0, 0)

                ' An empty consignment flag becomes "N"; any other value passed in is stored as it
                ' is.
                BE.Flag_consignacion = IIf(Flag_consignacion = "", "N", Flag_consignacion)

                BE.Codigo_Documento = Codigo_Documento

                Select Case _Codigo_Documento
                    Case "005"
                        Me.Text = "Nueva Guía de Remisión"
                        ' Series are read for the branch in the idsucursal setting. The first one
                        ' is selected, and the proposed number is its numero_actual plus one, so a
                        ' current value of 45 proposes 46. With no series the user is warned and
                        ' no number is proposed.
                        TBSeries = Documento_Serie_BL.Lista_CB(_Codigo_Documento, "a.idsucursal='" + ConfigurationManager.AppSettings("idsucursal") + "'", 0)


                        If TBSeries.Rows.Count > 0 Then
                            cboSeries.Properties.DataSource = TBSeries
                            cboSeries.ItemIndex = 0
                            txtNumero_documento.EditValue = Val(TBSeries.Rows(0).Item("numero_actual")) + 1
                        Else
                            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
                        End If


                    Case "007"
                        Me.Text = "Nuevo Parte de Entrada"
                        lblTransportista.Visible = False
                        busTransportista.Visible = False
                        btnTransportista.Visible = False
                        lblDireccionEntrega.Visible = False
                        txtDireccionEntrega.Visible = False

                        ' When a purchase order is given, the ordered-quantity column is moved to
                        ' grid position 4 and the order is loaded into the form.
                        If _IdOrden > 0 Then
                            colCantOC.Visible = True
                            colCantOC.VisibleIndex = 4
                            Cargar_Orden_Compra()
                        End If


                    Case "008"
                        Me.Text = "Nuevo Parte de Salida"
                        lblTransportista.Visible = False
                        busTransportista.Visible = False
                        btnTransportista.Visible = False
                        lblDireccionEntrega.Visible = False
                        txtDireccionEntrega.Visible = False

                        ' A requirement follows the same pattern: the requested-quantity column
                        ' goes to position 4 before Cargar_Requerimiento runs.
                        If _IdRequerimiento > 0 Then
                            colCantReq.Visible = True
                            colCantReq.VisibleIndex = 4
                            Cargar_Requerimiento()
                        End If

                    Case "040"
                        Me.Text = "Nueva Guía de Ingreso"
                        TBSeries = Documento_Serie_BL.Lista_CB(_Codigo_Documento, "a.idsucursal='" + ConfigurationManager.AppSettings("idsucursal") + "'", 0)
                        lblTransportista.Visible = False
                        busTransportista.Visible = False
                        btnTransportista.Visible = False
                        lblDireccionEntrega.Visible = False
                        txtDireccionEntrega.Visible = False

                        If TBSeries.Rows.Count > 0 Then
                            cboSeries.Properties.DataSource = TBSeries
                            cboSeries.ItemIndex = 0
                            txtNumero_documento.EditValue = Val(TBSeries.Rows(0).Item("numero_actual")) + 1
                        Else
                            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
                        End If

                End Select

                ' Under credential 111 a preset Cabecera fills the header, but only when it
                ' carries a document code.
                If General.CredencialSistema = 111 Then
                    If Not Cabecera.Codigo_Documento = "" Then
                        llenaCabecera()
                    End If
                End If

            Else

                ' A saved document keeps its warehouse and movement fixed, and both
                ' source-quantity columns are hidden because this branch loads neither an order
                ' nor a requirement.
                cbMovimiento.Enabled = False
                cbAlmacen.Enabled = False
                colCantOC.Visible = False
                colCantReq.Visible = False
                'Si ya existe
                BE = Kardex_BL.Obtener_Cabecera(_IdRegistro)

                'carga valores
                Me.IdAuditoria = BE.IdAuditoria
                Numero_Documento = BE.Numero_Documento
                _Codigo_Documento = BE.Codigo_Documento
                deFechaEmision.EditValue = BE.Fecha
                txtTipoCambio.EditValue = BE.Tipo_Cambio_Almacen
                txtDireccionEntrega.EditValue = BE.Direccion_entrega
                
                cboUsuarioReferencia.Codigo = BE.Idpersona_referencia
                cboUsuarioReferencia2.Codigo = BE.idpersona_referencia2
                cboObra.Codigo = BE.Idobra
                cboSucursal.Codigo = BE.Idsucursal_referencia
                cbMoneda.EditValue = BE.Codigo_Moneda
                rgTPersona.EditValue = BE.Tipo_Persona
                deFechaTraslado.EditValue = BE.Fecha_traslado

                cboEstablecimientos.Codigo = BE.idlocal
                'radio grupo tipo de persona
                If rgTPersona.EditValue = 1 Then
                    rgTPersona.SelectedIndex = 0
                Else
                    rgTPersona.SelectedIndex = 1
                End If

                busAuxiliar.Filtro = "a.tipo_persona=" & BE.Tipo_Persona

                ' The idsucursal setting is compared with numbers, so it is converted numerically,
                ' and a non-numeric value raises an exception that ends setup in the Catch.
                ' Outside branches 1 and 257, and for user ids not starting with "ECOMMERCE", the
                ' search type depends on the module: 5008 lists budget summaries and any other
                ' module lists all persons.
                If ConfigurationManager.AppSettings("idsucursal") <> 1 And
                    ConfigurationManager.AppSettings("idsucursal") <> 257 And
                    InStr(ConfigurationManager.AppSettings("usuario_id"), "ECOMMERCE") <> 1 Then
                    If Idmodulo = 5008 Then
                        busAuxiliar.TipoBusqueda = General.eBusqueda_Nuevo.Lista_Presupuesto_Resumen
                    Else
                        busAuxiliar.TipoBusqueda = General.eBusqueda_Nuevo.Lista_Todas_Personas

                    End If

                End If
                busAuxiliar.Codigo = BE.IdPersona

                txtObs.EditValue = BE.Glosa
                txtFolio.EditValue = BE.folio

                If BE.IDOT > 0 Then
                    lblOT.Visible = True
                    txtOT.Visible = True
                    txtOT.EditValue = BE.IDOT
                End If

                'Carga Documento de Facturas #Factura
                If Not BE.Numero_Documento_Factura = "0" And
                    Not BE.Numero_Documento_Factura = "" Then
                    ' Splitting on "-" takes the first part as series and the second as number. A
                    ' value without a dash, such as "F122", fills only the series and leaves the
                    ' number box unchanged, while "0" and empty values skip this block.
                    Dim NumDoc() As String = BE.Numero_Documento_Factura.Split("-")  'F122-0501
                    If Not IsNothing(NumDoc) And NumDoc.Count > 0 Then
                        busDocumentoFactura.Codigo = BE.Codigo_Documento_Factura
                        If NumDoc.Length = 1 Then
                            txtSerieDocumentoFactura.EditValue = IIf(NumDoc(0) = "", "", NumDoc(0))
                        Else
                            txtSerieDocumentoFactura.EditValue = IIf(NumDoc(0) = "", "", NumDoc(0))
                            txtNumeroDocumentoFactura.EditValue = IIf(NumDoc(1) = "", "", NumDoc(1))
                        End If
                    End If
                End If


                ' Consignment remission guides read their lines through the consignment query for
                ' the guide; every other document reads the normal detail list for its warehouse.
                If BE.Flag_consignacion = "S" And BE.Codigo_Documento = "005" Then
                    TB = Kardex_BL.traerDetallesConsignacionPorIdGuia(_IdRegistro, BE.IdAlmacen)
                Else
                    TB = Kardex_BL.Listar_Todos_Detalles(_IdRegistro, BE.IdAlmacen)
                End If

                If General.CredencialSistema = 111 Then
                    cboGeneral.TipoBusqueda = General.eBusqueda_Nuevo.ConvertirGuiaSalida
                    If BE.Iddistribucion > 0 Then
                        cboGeneral.Codigo = BE.Iddistribucion
                        ' Once the distribution code resolves, the vendor is taken from the first
                        ' row of the search control's table.
                        If cboGeneral.Codigo <> Nothing Then
                            cboVendedor.Codigo = cboGeneral.Tabla.Rows(0).Item("idvendedor")
                        End If
                    End If
                End If

                txtNumero_documento.EditValue = BE.Numero_Documento
                Select Case _Codigo_Documento
                    Case "005"
                        ' Series and number are zero-padded in the title, so series 1 and number
                        ' 45 give "001-0000045".
                        Me.Text = "Guía de Remisión N° " & BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("0000000")
                        'Lista Documentos Series
                        TBSeries = Documento_Serie_BL.Lista_CB(_Codigo_Documento, "a.idsucursal='" + ConfigurationManager.AppSettings("idsucursal") + "'", 0)


                        If TBSeries.Rows.Count > 0 Then
                            cboSeries.Properties.DataSource = TBSeries
                            If BE.Numero_Serie < 9 Then
                                cboSeries.EditValue = Convert.ToInt32(BE.Numero_Serie)
                            Else
                                cboSeries.EditValue = Convert.ToInt32(BE.Numero_Serie)
                            End If

                        Else
                            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
                        End If

                        busTransportista.Codigo = BE.Codigo_Transportista
                        cbAlmacen.EditValue = BE.IdAlmacen
                        cbMovimiento.EditValue = BE.IdMovimiento

                    Case "007"
                        Me.Text = "Parte de Entrada N° " & BE.Numero_Documento.ToString("0000000")

                        cbAlmacen.EditValue = BE.IdAlmacen
                        cbMovimiento.EditValue = BE.IdMovimiento

                    Case "040"
                        Me.Text = "Guía de Ingreso N° " & BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("0000000")

                        'Lista Documentos Series
                        TBSeries = Documento_Serie_BL.Lista_CB(_Codigo_Documento, "a.idsucursal='" + ConfigurationManager.AppSettings("idsucursal") + "'", 0)

                        If TBSeries.Rows.Count > 0 Then
                            cboSeries.Properties.DataSource = TBSeries

                            cboSeries.EditValue = Convert.ToInt32(BE.Numero_Serie)

                        Else
                            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
                        End If

                        busTransportista.Codigo = BE.Codigo_Transportista
                        cbAlmacen.EditValue = BE.IdAlmacen
                        cbMovimiento.EditValue = BE.IdMovimiento

                    Case "008"
                        ' This title pads the number to six digits, so 45 shows as "000045".
                        Me.Text = "Parte de Salida N° " & BE.Numero_Documento.ToString("000000")

                        cbAlmacen.EditValue = BE.IdAlmacen
                        cbMovimiento.EditValue = BE.IdMovimiento
                        btnTransportista.Visible = False

                End Select
            End If

            ' personaliza and parametros run after both branches, so they see the loaded header
            ' and document code.
            personaliza()
            parametros()

            ' These checks also run for new records, where BE holds the values set above. State
            ' "05" adds "Anulado" and a received flag of "S" adds "Recepcionado", and either one
            ' disables saving and creating new documents.
            If BE.Codigo_Estado = "05" Then
                Me.Text = Me.Text & " - Anulado"
            End If
            If BE.Flag_Recepcionado = "S" Then
                Me.Text = Me.Text & " - Recepcionado"
            End If

            If BE.Codigo_Estado = "05" Or BE.Flag_Recepcionado = "S" Then
                btnGrabar.Enabled = False
                btnNuevo.Enabled = False
            End If

            ' In reception mode, a document that is neither voided nor already received cannot be
            ' saved or replaced from here; the receive button is shown instead.
            If Flag_Recepcion = True And BE.Codigo_Estado <> "05" And BE.Flag_Recepcionado <> "S" Then
                btnGrabar.Enabled = False
                btnNuevo.Enabled = False
                btnRepcepcionar.Visibility = BarItemVisibility.Always
            End If

            'Ingresar Codigos, Botellas y Cajas
            If General.CredencialSistema = 111 Then
                'Cajas y Botellas
                For Each row As DataRow In TB.Rows
                    'solo trabajar si corresponde
                    Dim contCajasTmp As Decimal = 0
                    Dim contBotellasTmp As Decimal = 0
                    ' Unit "04" counts the whole quantity as boxes with no bottles. For other
                    ' units, each non-default presentation divides the quantity by its factor: a
                    ' quantity of 30 with a factor of 12 adds 2.5 to the box total, which Fix cuts
                    ' to 2 boxes, and 30 Mod 12 leaves 6 bottles. With several non-default
                    ' presentations the box quotients add up, while the bottle count keeps the
                    ' last remainder. A unit without presentations leaves cajas and botellas
                    ' untouched.
                    If row("codigo_unimed") <> "04" Then
                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(row("codigo_unimed"))
                        If TBPresentaciones.Rows.Count > 0 Then
                            For Each rowPresentacion As DataRow In TBPresentaciones.Rows
                                If rowPresentacion("flag_predeterminado") <> "S" Then
                                    'bucar fraccion inferior
                                    contCajasTmp += row("cantidad") / rowPresentacion("factor_alm_multiplica_por")
                                    contBotellasTmp = row("cantidad") Mod rowPresentacion("factor_alm_multiplica_por")
                                End If
                            Next
                            row("cajas") = Fix(contCajasTmp)
                            row("botellas") = contBotellasTmp
                        End If
                    Else
                        row("cajas") = row("cantidad")
                        row("botellas") = 0
                    End If

                Next
                'Encontrar Codigos
                Dim Producto As New Producto_BE
                For Each row As DataRow In TB.Rows
                    ' Each product is looked up twice, with "C" for the box code and "B" for the
                    ' bottle code, and both codes are written into the row.
                    Producto = Producto_BL.buscarCodigoEnvase(row("codigo_producto"), "C")
                    row("codigo_caja") = Producto.Codigo_Producto
                    Producto = Producto_BL.buscarCodigoEnvase(row("codigo_producto"), "B")
                    row("codigo_botella") = Producto.Codigo_Producto
                Next
                ' Accepting the changes marks the computed boxes, bottles and codes as unchanged,
                ' so the table does not report them as pending edits.
                TB.AcceptChanges()
            End If


            ' This pass runs for new and saved documents alike and overrides the earlier
            ' visibility settings. For 005 it shows the carrier and delivery fields again, and
            ' sales users lose the toolbar actions that create, add, delete, save, import or
            ' print.
            Select Case _Codigo_Documento
                Case "005"
                    lblTransportista.Visible = True
                    busTransportista.Visible = True
                    lblDireccionEntrega.Visible = True
                    txtDireccionEntrega.Visible = True
                    'Para el sistema ventas solo podran visualizar sus movimientos.
                    If InStr(ConfigurationManager.AppSettings("usuario_id"), "VENTAS") = 1 Then
                        btnNuevo.Visibility = BarItemVisibility.Never
                        btnAgregarVarios.Visibility = BarItemVisibility.Never
                        btnEliminar.Visibility = BarItemVisibility.Never
                        btnGrabar.Visibility = BarItemVisibility.Never
                        btnImportar.Visibility = BarItemVisibility.Never
                        btnImprimir.Visibility = BarItemVisibility.Never
                    End If
                Case "007"
                    btnTransportista.Visible = False
                    lblTransportista.Visible = False
                    busTransportista.Visible = False
                    txtDireccionEntrega.Visible = False
                    lblDireccionEntrega.Visible = False
                    lblSerie.Enabled = False
                    cboSeries.Enabled = False
                    deFechaTraslado.Visible = False
                    lblFechaTraslado.Visible = False
                Case "008"
                    colTotalSoles.Visible = False
                    colTotalDolares.Visible = False
                    colPU.Visible = False
                    lblTransportista.Visible = False
                    busTransportista.Visible = False
                    lblSerie.Visible = False
                    cboSeries.Visible = False
                    txtDireccionEntrega.Visible = False
                    lblDireccionEntrega.Visible = False
                    deFechaTraslado.Visible = False
                    lblFechaTraslado.Visible = False
                    ' For exit parts, users whose id starts with "VENTAS" but not "ECOMMERCE"
                    ' search among all persons, replacing the search type chosen earlier.
                    If InStr(ConfigurationManager.AppSettings("usuario_id"), "VENTAS") = 1 And InStr(ConfigurationManager.AppSettings("usuario_id"), "ECOMMERCE") <> 1 Then
                        busAuxiliar.TipoBusqueda = General.eBusqueda_Nuevo.Lista_Todas_Personas
                    End If
                Case "040"
                    lblTransportista.Visible = False
                    busTransportista.Visible = False
                    btnTransportista.Visible = False
                    txtDireccionEntrega.Visible = False
                    lblDireccionEntrega.Visible = False
                    deFechaTraslado.Visible = False
            End Select
            configuracionMovimientos()

            'Listar Detalles
            GridControl1.DataSource = TB
            GridView1.BestFitColumns()
            cbAlmacen.Focus()
            validaUsuario()
            ' validaPeriodo sets btnGrabar.Enabled either way, so saving stays off afterwards if an
            ' earlier step had already turned it off.
            Dim grabarHabilitado As Boolean = btnGrabar.Enabled
            validaPeriodo()
            If Not grabarHabilitado Then
                btnGrabar.Enabled = False
            End If
            validaControles()


        Catch ex As Exception
            ' The exception text goes only into the alert's detail area, and every setup step
            ' after the failing line is skipped, leaving the form partly prepared.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

End Class
