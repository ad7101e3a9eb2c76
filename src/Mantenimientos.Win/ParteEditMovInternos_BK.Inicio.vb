' Prepares a form for editing one warehouse movement document, either new (_IdRegistro = 0) or
' loaded from its stored header and detail rows. Inicio fills the combos, then takes one of two
' branches that set the title, series, number and helper columns according to the document code.
' Later steps build on the form-level fields BE, TB and TBSeries that those branches fill, so the
' order of the steps matters. parametros, traerFrentes and validaBloqueoAlmacen then adjust
' columns and saving from configuration keys and the chosen warehouse, and validaPeriodo decides
' last whether saving stays allowed.
Imports System.Configuration
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports Mantenimientos.Win.Util
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports Reportes.Win

Partial Public Class ParteEditMovInternos_BK
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The whole body runs inside one Try, so any failure shows the support alert and leaves the
    ''' form with only the steps that finished before it.
    ''' </summary>
    Public Sub Inicio()
        Try
            ' Both flags and BEMovInverso are cleared on every call, so running Inicio again
            ' starts without the previous document's inverse-movement state.
            agregarVarios = False
            flagMovInverso = False
            cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")
            TB_UM = Unidad_Medida_BL.ListaCB
            cbUM.DataSource = TB_UM

            ' Only the exact value "S" turns the flag on; a missing key compares as not equal, so
            ' the column is hidden. For document codes 007 and 008, parametros later sets this
            ' column's visibility again from a different key.
            Dim flag_utilizar_partida As Boolean = If(ConfigurationManager.AppSettings("flag_utilizar_partida") = "S", True, False)
            If flag_utilizar_partida Then
                colPartida.Visible = True
            Else
                colPartida.Visible = False
            End If

            BEMovInverso = Nothing
            Editar = True
            cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)

            cboAlmacenDestino.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)

            ' Zero means a new document. Any other value loads an existing record, and the rest of
            ' this branch is filled from that header.
            If _IdRegistro = 0 Then

                If idalmacen > 0 Then
                    cbAlmacen.EditValue = idalmacen
                End If
                tipoCambio()
                cbAlmacen.Enabled = True
                ' InStr is 1-based, so a result of 1 means the trimmed user id starts with
                ' "VENTAS". For example "VENTAS01" locks the warehouse combo and "XVENTAS" does
                ' not.
                If InStr(ConfigurationManager.AppSettings("usuario_id").Trim, "VENTAS") = 1 Then
                    cbAlmacen.Enabled = False
                End If
                cbMoneda.EditValue = "01"
                deFechaEmision.EditValue = Now
                deFechaTraslado.EditValue = Now

                ' Detail rows are requested for id 0 and warehouse 0, which gives the starting
                ' grid table for a new document.
                TB = Kardex_BL.Listar_Todos_Detalles(0, 0)
                ' An empty Flag_consignacion is stored as "N", so the header always carries an
                ' explicit value.
                BE.Flag_consignacion = IIf(Flag_consignacion = "", "N", Flag_consignacion)
                BE.Codigo_Documento = Codigo_Documento
                ' Each Case matches the whole string, so "007,008" is its own code and never falls
                ' into the "007" or "008" branch.
                Select Case _Codigo_Documento
                    Case "005"
                        Text = "Nueva Guía de Remisión"
                        TBSeries = Documento_Serie_BL.Lista_CB(_Codigo_Documento, "a.idsucursal='" + ConfigurationManager.AppSettings("idsucursal") + "'", 0)
                        If TBSeries.Rows.Count > 0 Then
                            cboSeries.Properties.DataSource = TBSeries
                            cboSeries.ItemIndex = 0
                            ' The proposed number is the first series row's numero_actual plus
                            ' one. For example "125" gives 126.
                            txtNumero_documento.EditValue = Val(TBSeries.Rows(0)("numero_actual")) + 1
                        Else
                            ' With no series the form still opens, but no series is selected and
                            ' the number stays empty.
                            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
                        End If
                    Case "007"
                        Text = "Nuevo Parte de Entrada"
                        ' When the form comes from an order, the order-quantity column is placed
                        ' at position 4 before the order is loaded into the grid.
                        If _IdOrden > 0 Then
                            colCantOC.Visible = True
                            colCantOC.VisibleIndex = 4
                            Cargar_Orden_Compra()
                        End If
                    Case "008"
                        Text = "Nuevo Parte de Salida"
                        If _IdRequerimiento > 0 Then
                            colCantReq.Visible = True
                            colCantReq.VisibleIndex = 4
                            Cargar_Requerimiento()
                        End If
                    Case "040"
                        Text = "Nueva Guía de Ingreso"
                        TBSeries = Documento_Serie_BL.Lista_CB(_Codigo_Documento, "a.idsucursal='" + ConfigurationManager.AppSettings("idsucursal") + "'", 0)
                        If TBSeries.Rows.Count > 0 Then
                            cboSeries.Properties.DataSource = TBSeries
                            cboSeries.ItemIndex = 0
                            txtNumero_documento.EditValue = Val(TBSeries.Rows(0)("numero_actual")) + 1
                        Else
                            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
                        End If
                    ' A combined movement can load both an order and a requirement, and both
                    ' columns ask for position 4.
                    Case "007,008"
                        Text = "Nuevo Movimiento Interno"
                        If _IdOrden > 0 Then
                            colCantOC.Visible = True
                            colCantOC.VisibleIndex = 4
                            Cargar_Orden_Compra()
                        End If
                        If _IdRequerimiento > 0 Then
                            colCantReq.Visible = True
                            colCantReq.VisibleIndex = 4
                            Cargar_Requerimiento()
                        End If

                End Select
                ' The header is only prefilled under this credential, and only when Cabecera
                ' already holds a document code.
                If General.CredencialSistema = General.eCredencial.Velnozo Then
                    If Not Cabecera.Codigo_Documento = "" Then
                        llenaCabecera()
                    End If
                End If
            Else
                ' On an existing document the movement type and warehouse are locked, and the
                ' order and requirement columns are hidden.
                cbMovimiento.Enabled = False
                cbAlmacen.Enabled = False

                colCantOC.Visible = False
                colCantReq.Visible = False

                ' BE is replaced by the stored header, and _Codigo_Documento is overwritten from
                ' it. Every later Select in Inicio therefore uses the stored code, not the value
                ' the caller set.
                BE = Kardex_BL.Obtener_Cabecera(_IdRegistro)
                IdAuditoria = BE.IdAuditoria
                Numero_Documento = BE.Numero_Documento
                _Codigo_Documento = BE.Codigo_Documento

                deFechaEmision.EditValue = BE.Fecha
                txtTipoCambio.EditValue = BE.Tipo_Cambio_Almacen
                cbMoneda.EditValue = BE.Codigo_Moneda
                deFechaTraslado.EditValue = BE.Fecha_traslado
                txtObs.EditValue = BE.Glosa
                txtFolio.EditValue = BE.folio

                ' Consignment remission guides (code 005 with flag "S") read their details through
                ' a separate query. All other documents use the general detail list.
                If BE.Flag_consignacion = "S" And BE.Codigo_Documento = "005" Then
                    TB = Kardex_BL.traerDetallesConsignacionPorIdGuia(_IdRegistro, BE.IdAlmacen)
                Else
                    TB = Kardex_BL.Listar_Todos_Detalles(_IdRegistro, BE.IdAlmacen)
                End If

                txtNumero_documento.EditValue = BE.Numero_Documento

                Select Case _Codigo_Documento
                    Case "005"
                        ' The series is padded to three digits and the number to seven. For
                        ' example series 1 and number 45 give "001-0000045".
                        Me.Text = "Guía de Remisión N° " + BE.Numero_Serie.ToString("000") + "-" + BE.Numero_Documento.ToString("0000000")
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
                        cbAlmacen.EditValue = BE.IdAlmacen
                        cbMovimiento.EditValue = BE.IdMovimiento
                    Case "007"
                        Me.Text = "Parte de Entrada N° " + BE.Numero_Documento.ToString("0000000")
                        cbAlmacen.EditValue = BE.IdAlmacen
                        cbMovimiento.EditValue = BE.IdMovimiento
                    Case "040"
                        Me.Text = "Guía de Ingreso N° " + BE.Numero_Serie.ToString("000") + "-" + BE.Numero_Documento.ToString("0000000")
                        TBSeries = Documento_Serie_BL.Lista_CB(_Codigo_Documento, "a.idsucursal='" + ConfigurationManager.AppSettings("idsucursal") + "'", 0)
                        If TBSeries.Rows.Count > 0 Then
                            cboSeries.Properties.DataSource = TBSeries
                            cboSeries.EditValue = Convert.ToInt32(BE.Numero_Serie)
                        Else
                            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
                        End If
                        cbAlmacen.EditValue = BE.IdAlmacen
                        cbMovimiento.EditValue = BE.IdMovimiento
                    Case "008"
                        ' This title pads to six digits, so number 45 shows as "000045". Codes
                        ' 007, 005 and 040 use seven digits.
                        Me.Text = "Parte de Salida N° " + BE.Numero_Documento.ToString("000000")
                        cbAlmacen.EditValue = BE.IdAlmacen
                        cbMovimiento.EditValue = BE.IdMovimiento
                    Case "007,008"
                        Me.Text = "Movimiento N° " + BE.Numero_Documento.ToString("000000")
                        cbAlmacen.EditValue = BE.IdAlmacen
                        cbMovimiento.EditValue = BE.IdMovimiento

                        cboAlmacenDestino.EditValue = BE.IdAlmacen
                End Select
            End If
            ' parametros must run after the header fields are set, because its warehouse-lock
            ' check reads cbAlmacen and deFechaEmision.
            personaliza()
            parametros()

            ' The two suffixes can stack, for example "… - Anulado - Recepcionado" when both
            ' states hold.
            If BE.Codigo_Estado = "05" Then
                Text = Text & " - Anulado"
            End If

            If BE.Flag_Recepcionado = "S" Then

                Me.Text = Text & " - Recepcionado"

            End If

            ' Annulled or already received documents cannot be saved, and no new one can be
            ' started from here.
            If BE.Codigo_Estado = "05" Or BE.Flag_Recepcionado = "S" Then
                btnGrabar.Enabled = False
                btnNuevo.Enabled = False
            End If
            ' In reception mode a document that is neither annulled nor received loses save and
            ' new, and shows the reception button instead.
            If Flag_Recepcion Then
                If Not BE.Codigo_Estado = "05" Then
                    If Not BE.Flag_Recepcionado = "S" Then
                        btnGrabar.Enabled = False
                        btnNuevo.Enabled = False
                        btnRepcepcionar.Visibility = BarItemVisibility.Always
                    End If

                End If

            End If


            ' For each detail row, cantidad is split into cajas and botellas. Unit "04" puts the
            ' whole quantity in cajas. Other units add cantidad/factor over every non-default
            ' presentation into the boxes value, and the remainder is taken from the last such
            ' presentation. For example cantidad 30 with factor 12 gives 2.5, which Fix turns into
            ' 2 cajas, and 30 Mod 12 leaves 6 botellas. When a unit has no presentation rows, both
            ' columns keep their old values.
            If General.CredencialSistema = General.eCredencial.Velnozo Then
                For Each _fila As DataRow In TB.Rows
                    Dim parteEntera As Decimal = 0
                    Dim parteDecimal As Decimal = 0
                    If _fila("codigo_unimed") <> "04" Then
                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(_fila("codigo_unimed"))
                        If TBPresentaciones.Rows.Count > 0 Then
                            For Each fila As DataRow In TBPresentaciones.Rows
                                If fila("flag_predeterminado") <> "S" Then
                                    parteEntera = CDec(parteEntera + (_fila("cantidad") / fila("factor_alm_multiplica_por")))
                                    parteDecimal = _fila("cantidad") Mod fila("factor_alm_multiplica_por")
                                End If
                            Next
                            _fila("cajas") = Fix(parteEntera)
                            _fila("botellas") = parteDecimal
                        End If
                    Else
                        _fila("cajas") = _fila("cantidad")
                        _fila("botellas") = 0
                    End If
                Next

                ' Each row gets the product codes returned for its product with "C" and "B".
                ' AcceptChanges then marks every row Unchanged, so these computed values are not
                ' treated as pending edits.
                Dim Producto_BE As New Producto_BE
                For Each _fila As DataRow In TB.Rows
                    Producto_BE = Producto_BL.buscarCodigoEnvase(_fila("codigo_producto"), "C")
                    _fila("codigo_caja") = Producto_BE.Codigo_Producto
                    Producto_BE = Producto_BL.buscarCodigoEnvase(_fila("codigo_producto"), "B")
                    _fila("codigo_botella") = Producto_BE.Codigo_Producto
                Next
                TB.AcceptChanges()
            End If


            ' Visibility is set per code. For 005, users whose id starts with "VENTAS" see none of
            ' the editing or printing buttons.
            Select Case _Codigo_Documento
                Case "005"
                    If InStr(ConfigurationManager.AppSettings("usuario_id"), "VENTAS") = 1 Then
                        btnNuevo.Visibility = BarItemVisibility.Never
                        btnAgregarVarios.Visibility = BarItemVisibility.Never
                        btnEliminar.Visibility = BarItemVisibility.Never
                        btnGrabar.Visibility = BarItemVisibility.Never
                        btnImportar.Visibility = BarItemVisibility.Never
                        btnImprimir.Visibility = BarItemVisibility.Never
                    End If
                Case "007"
                    lblSerie.Enabled = False
                    cboSeries.Enabled = False
                    deFechaTraslado.Visible = False
                    lblFechaTraslado.Visible = False
                Case "008"
                    colTotalSoles.Visible = False
                    colTotalDolares.Visible = False
                    colPU.Visible = False

                    lblSerie.Visible = False
                    cboSeries.Visible = False
                    deFechaTraslado.Visible = False
                    lblFechaTraslado.Visible = False
                Case "007,008"
                    colTotalSoles.Visible = False
                    colTotalDolares.Visible = False
                    colPU.Visible = False

                    lblSerie.Visible = False
                    cboSeries.Visible = False
                    deFechaTraslado.Visible = False
                    lblFechaTraslado.Visible = False
                Case "040"
                    deFechaTraslado.Visible = False
            End Select

            ' This runs after both branches, so movement 6 also replaces the movement loaded from
            ' an existing header.
            configuracionMovimientos()
            cbMovimiento.EditValue = 6

            ' The grid is bound only after the box and bottle columns are filled, so
            ' BestFitColumns measures the final values.
            GridControl1.DataSource = TB
            Me.GridView1.BestFitColumns()
            cbAlmacen.Focus()
            ' These checks run last. validaPeriodo sets btnGrabar.Enabled either way, so saving
            ' stays off afterwards if an earlier step had already turned it off.
            validaUsuario()
            ' validaUsuario has already run at this point, so this snapshot keeps its decision
            ' along with the earlier ones.
            Dim grabarHabilitado As Boolean = btnGrabar.Enabled
            validaPeriodo()
            If Not grabarHabilitado Then
                btnGrabar.Enabled = False
            End If
        Catch ex As Exception
            ' ex.Message is passed as the alert's extra text, so the underlying error is still
            ' visible to the user.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Sets the document-specific columns from configuration, optionally loads frentes, and ends
    ''' with the warehouse-lock check.
    ''' </summary>
    Sub parametros()

        Select Case Codigo_Documento
            Case "005"
                lblFolio.Visible = True
                txtFolio.Visible = True
            Case "007"
                Dim _flag_partidas_inventarios As Boolean
                ' Because this runs after Inicio's own flag_utilizar_partida step, this key
                ' decides colPartida for 007 and 008. Both codes load the partida list with "E"
                ' and place the column at position 7.
                _flag_partidas_inventarios = ConfigurationManager.AppSettings("flag_partidas_inventarios") = "S"
                If _flag_partidas_inventarios Then
                    colPartida.Visible = True
                    colPartida.VisibleIndex = 7
                    TB_Partida = Partida_BL.Lista_CB("E")
                    cbPartida.DataSource = TB_Partida
                Else
                    colPartida.Visible = False
                End If
            Case "008"
                Dim _flag_partidas_inventarios As Boolean
                _flag_partidas_inventarios = ConfigurationManager.AppSettings("flag_partidas_inventarios") = "S"
                If _flag_partidas_inventarios Then
                    colPartida.Visible = True
                    colPartida.VisibleIndex = 7
                    TB_Partida = Partida_BL.Lista_CB("E")
                    cbPartida.DataSource = TB_Partida
                Else
                    colPartida.Visible = False
                End If

                Dim _flag_maquinaria_inventarios As Boolean
                _flag_maquinaria_inventarios = ConfigurationManager.AppSettings("flag_maquinaria_inventarios") = "S"
                ' Only code 008 can show the machinery column, at position 8, with its own combo
                ' source.
                If _flag_maquinaria_inventarios Then
                    colMaquinaria.Visible = True
                    colMaquinaria.VisibleIndex = 8
                    Me.cbMaquinarias.DataSource = ConsumoMaquinaria_BL.cbMaquinarias()
                Else
                    colMaquinaria.Visible = False
                End If
        End Select

        Dim flag_requiere_frente As Boolean
        flag_requiere_frente = ConfigurationManager.AppSettings("flag_requiere_frente") = "S"
        ' This method only ever makes the frente column visible. With the key off, it keeps
        ' whatever visibility it already had.
        If flag_requiere_frente Then
            traerFrentes()
            Me.colFrente.Visible = True
        End If


        ' This comes last, so the lock check sees the final warehouse and emission date.
        validaBloqueoAlmacen()

    End Sub
    ''' <summary>
    ''' Loads the frentes of the warehouse currently selected in cbAlmacen into the grid's combo.
    ''' </summary>
    Sub traerFrentes()
        ' A failure here is reported, and the frente list keeps its previous source.
        Try
            TBFrentes = Almacen_BL.almacenesFrentes(cbAlmacen.EditValue)
            cbFrentes.DataSource = TBFrentes
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Saving is only changed when a warehouse is selected, its flag_bloqueo is not null and equals
    ''' "S". If fecha_bloqueo is on or after the emission date, saving is disabled with a warning;
    ''' otherwise it is enabled. For example, a warehouse locked up to day D refuses a document
    ''' dated D but allows one dated D+1. Any other flag value leaves the button as it was.
    ''' </summary>
    Sub validaBloqueoAlmacen()
        If cbAlmacen.EditValue <> Nothing Then
            If Not IsDBNull(cbAlmacen.GetColumnValue("flag_bloqueo")) Then
                'Si esta bloqueado
                If cbAlmacen.GetColumnValue("flag_bloqueo") = "S" Then
                    'Verificamos si su bloqueo al dia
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
    ''' A True result from Util.validaPeriodo disables saving and warns the user. Any other result
    ''' enables saving, so on its own this check can undo a disable made by an earlier check.
    ''' </summary>
    Sub validaPeriodo()
        If Util.validaPeriodo(CDate(deFechaEmision.EditValue)) = True Then
            btnGrabar.Enabled = False
            AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
        Else
            btnGrabar.Enabled = True
        End If
    End Sub

End Class
