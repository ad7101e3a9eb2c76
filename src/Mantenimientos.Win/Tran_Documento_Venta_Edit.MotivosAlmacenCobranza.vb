' Adjusts the warehouse, movement, reference-document and consignment controls of a sales document
' form to match the selected reason (motivo), and handles line import from Excel, opening the
' collection dialog and locking the form. configuraMotivos reads the flag columns of the current
' cboMotivo row and shows, enables and fills controls. It then calls camposDocAlmacen to show or
' hide the warehouse-document fields and documentoAlmacen, which picks a series and next number,
' partly through buscaCorrelativo. The chkConsignacion handler and configuraMotivos both change
' cboMotivo, so DesmarcarConsignacionSinEvento clears the checkbox with the handler detached.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports System.Configuration
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports Reportes.Win
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Services
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors
Imports Notificaciones

Partial Public Class Tran_Documento_Venta_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Flag blocks run in a fixed order and later ones overwrite earlier ones. For example, a
    ''' motivo with both FLAG_CONTRA_STOCK and FLAG_CONTRA_GUIA set to "S" ends with inventory "N",
    ''' the warehouse and movement disabled and the warehouse-document fields hidden. The credit and
    ''' debit note checks at the end can override everything above them.
    ''' </summary>
    Public Sub configuraMotivos()

        ' Reset to defaults first so nothing set for the previously selected motivo carries over.
        chAfectaInventario.EditValue = "N"
        chAfectaInventario.Enabled = True
        busAlmacen.Enabled = True
        cbMovimiento.Enabled = True
        rgDocumentoAlmacen.Enabled = True

        cboOrdenDistribucion.Visible = False
        lblOrdenDistribucion.Visible = False

        ' CONTRA STOCK
        If cboMotivo.GetColumnValue("FLAG_CONTRA_STOCK") = "S" Then

            lblAlmacen.Visible = True
            busAlmacen.Visible = True
            chAfectaInventario.EditValue = "S"
            chAfectaInventario.Enabled = False
            busAlmacen.Enabled = True
            cbMovimiento.Enabled = True

            ' traerMovimientos runs before cbMovimiento receives the motivo's IDMOVIMIENTO, so
            ' that assignment comes after it.
            traerMovimientos()

            rgDocumentoAlmacen.EditValue = cboMotivo.GetColumnValue("CODIGO_DOCUMENTO_ALMACEN")
            cbMovimiento.EditValue = cboMotivo.GetColumnValue("IDMOVIMIENTO")

            Call camposDocAlmacen(True)
            Call documentoAlmacen()

            ' Clearing consignment through the normal event would run
            ' chkConsignacion_CheckedChanged, which sets cboMotivo again.
            DesmarcarConsignacionSinEvento()
        Else
            busAlmacen.Enabled = False
            ' A non-stock motivo leaves the warehouse at 0, while the guide branch below sets
            ' Nothing instead.
            busAlmacen.EditValue = 0
        End If

        ' CONTRA DOCUMENTO DE REFERENCIA
        If cboMotivo.GetColumnValue("FLAG_REQUIERE_FACTURA") = "S" Then

            busDocRef.Enabled = True

        Else

            busDocRef.Enabled = False

        End If

        ' CONTRA PEDIDO
        If cboMotivo.GetColumnValue("FLAG_CONTRA_PEDIDO") = "S" Then

            Call camposDocAlmacen(False)

        End If

        ' CONTRA GUIA REMISION
        If cboMotivo.GetColumnValue("FLAG_CONTRA_GUIA") = "S" Then

            chAfectaInventario.EditValue = "N"
            chAfectaInventario.Enabled = False
            busAlmacen.Enabled = False
            cbMovimiento.Enabled = False
            busAlmacen.EditValue = Nothing
            cbMovimiento.EditValue = Nothing

            rgDocumentoAlmacen.EditValue = cboMotivo.GetColumnValue("CODIGO_DOCUMENTO_ALMACEN")

            Call camposDocAlmacen(False)

        End If


        ' CONTRA ORDEN DISTRI
        If cboMotivo.GetColumnValue("FLAG_CONTRA_OD") = "S" Then

            chAfectaInventario.EditValue = "N"
            chAfectaInventario.Enabled = False
            busAlmacen.Enabled = False
            cbMovimiento.Enabled = False
            cboOrdenDistribucion.Visible = True
            lblOrdenDistribucion.Visible = True
            Call camposDocAlmacen(False)
        End If


        ' This only ever sets "S" and never clears it. A change fires
        ' chkConsignacion_CheckedChanged unless IsInitializing is True, and that handler selects
        ' the first consignment motivo.
        If cboMotivo.GetColumnValue("FLAG_CONSIGNACIONES") = "S" Then
            chkConsignacion.EditValue = "S"
        End If


        ' Applies only to motivo 23 on document "057"-style code "067" exactly. It comes after the
        ' flag blocks, so it overrides them, but the note checks below can still override it.
        If cboMotivo.EditValue = 23 And busDocumento.Codigo = "067" Then
            chAfectaInventario.EditValue = "S"
            chIncluyeIGV.EditValue = "S"
            rgDocumentoAlmacen.EditValue = "008"
        End If

        ' Reads the first row of busDocumento.Tabla, so a document must already be loaded. A
        ' non-discount motivo re-enables the warehouse path. Here "007" is set before
        ' traerMovimientos and then replaced by the motivo's own CODIGO_DOCUMENTO_ALMACEN.
        If busDocumento.Tabla.Rows(0)("flag_notacredito") = "S" Then
            If cboMotivo.GetColumnValue("FLAG_DESCUENTO") = "N" Then
                lblAlmacen.Visible = True
                busAlmacen.Visible = True
                chAfectaInventario.EditValue = "S"
                chAfectaInventario.Enabled = False
                busAlmacen.Enabled = True
                cbMovimiento.Enabled = True
                rgDocumentoAlmacen.EditValue = "007"

                traerMovimientos()

                rgDocumentoAlmacen.EditValue = cboMotivo.GetColumnValue("CODIGO_DOCUMENTO_ALMACEN")
                cbMovimiento.EditValue = cboMotivo.GetColumnValue("IDMOVIMIENTO")

                Call camposDocAlmacen(True)
                Call documentoAlmacen()

                DesmarcarConsignacionSinEvento()


            Else
                ' A discount-only motivo clears and disables every warehouse field, including the
                ' document number.
                rgDocumentoAlmacen.EditValue = Nothing
                rgDocumentoAlmacen.Enabled = False

                lblAlmacen.Visible = False
                busAlmacen.Visible = False
                chAfectaInventario.EditValue = "N"
                chAfectaInventario.Enabled = False
                busAlmacen.Enabled = False
                cbMovimiento.Enabled = False
                txtNumeroDocumentoAlmacen.EditValue = Nothing
            End If

        End If

        ' Same as the credit note branch except that the non-discount path leaves
        ' chAfectaInventario as earlier blocks left it and does not preset "007".
        If busDocumento.Tabla.Rows(0)("flag_notadebito") = "S" Then
            If cboMotivo.GetColumnValue("FLAG_DESCUENTO") = "N" Then
                lblAlmacen.Visible = True
                busAlmacen.Visible = True
                busAlmacen.Enabled = True
                cbMovimiento.Enabled = True

                traerMovimientos()

                rgDocumentoAlmacen.EditValue = cboMotivo.GetColumnValue("CODIGO_DOCUMENTO_ALMACEN")
                cbMovimiento.EditValue = cboMotivo.GetColumnValue("IDMOVIMIENTO")

                Call camposDocAlmacen(True)
                Call documentoAlmacen()

                DesmarcarConsignacionSinEvento()


            Else
                rgDocumentoAlmacen.EditValue = Nothing
                rgDocumentoAlmacen.Enabled = False

                lblAlmacen.Visible = False
                busAlmacen.Visible = False
                chAfectaInventario.EditValue = "N"
                chAfectaInventario.Enabled = False
                busAlmacen.Enabled = False
                cbMovimiento.Enabled = False
                txtNumeroDocumentoAlmacen.EditValue = Nothing
            End If

        End If

    End Sub

    ''' <summary>
    ''' Switches the six warehouse-document controls together, so they are never partly shown.
    ''' </summary>
    Public Sub camposDocAlmacen(ByVal flag As Boolean)

        lblSerieAlmacen.Visible = flag
        lblNumeroAlmacen.Visible = flag
        lbldocumentosAlmacen.Visible = flag
        cboSeriesAlmacen.Visible = flag
        txtNumeroDocumentoAlmacen.Visible = flag
        rgDocumentoAlmacen.Visible = flag

    End Sub

    ''' <summary>
    ''' documentoAlmacen can hide these fields after camposDocAlmacen(True) has shown them.
    ''' </summary>
    Public Sub documentoAlmacen()

        Dim tb_Serie As New DataTable

        ' A saved transaction always hides the warehouse-document fields, whatever the motivo
        ' asked for.
        If BE.IdTransaccion > 0 Then

            lbldocumentosAlmacen.Visible = False
            cboSeriesAlmacen.Visible = False
            lblSerieAlmacen.Visible = False
            lblNumeroAlmacen.Visible = False
            txtNumeroDocumentoAlmacen.Visible = False
            rgDocumentoAlmacen.Visible = False

        Else

            If rgDocumentoAlmacen.EditValue = "005" Then 'Guia de remision

                cboSeriesAlmacen.Enabled = True

                ' Series for document "005" are filtered by the idsucursal app setting. Doubling
                ' apostrophes keeps a value like O'X inside one SQL string literal.
                tb_Serie = Documento_Serie_BL.Lista_CB("005", "a.idsucursal='" & Replace(ConfigurationManager.AppSettings("idsucursal"), "'", "''") & "'", 0)

                If tb_Serie.Rows.Count > 0 Then

                    cboSeriesAlmacen.Properties.DataSource = tb_Serie
                    cboSeriesAlmacen.ItemIndex = 0
                    ' The first series is selected and the next number is numero_actual + 1. For
                    ' example, "120" gives 121, and a non-numeric value gives Val 0, so 1.
                    txtNumeroDocumentoAlmacen.EditValue = Val(tb_Serie.Rows(0).Item("numero_actual")) + 1

                Else

                    cboSeriesAlmacen.Properties.DataSource = Nothing
                    ' With no series the number drops to 0 and the user is alerted, and nothing
                    ' further stops the save here.
                    txtNumeroDocumentoAlmacen.EditValue = 0

                    AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)

                End If

            Else
                ' Other document types use no series, and their number comes from
                ' buscaCorrelativo.
                cboSeriesAlmacen.Properties.DataSource = Nothing
                cboSeriesAlmacen.Enabled = False

                Call buscaCorrelativo()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Finds the next warehouse document number for the selected type. "005" uses the chosen
    ''' series, "007" asks Almacen_BL with "E" and "008" with "S" for the current warehouse. Any
    ''' other code leaves the number unchanged.
    ''' </summary>
    Public Sub buscaCorrelativo()

        Dim tb_pre As New DataTable

        Select Case rgDocumentoAlmacen.EditValue

            Case "005"

                tb_pre = SeriesDocumento_BL.buscaCorrelativoPorDocumentoPorSerie("005", cboSeriesAlmacen.EditValue, 0)
                ' If no correlative row is found, the previously shown number stays.
                If tb_pre.Rows.Count > 0 Then
                    txtNumeroDocumentoAlmacen.EditValue = Val(tb_pre.Rows(0).Item("numero_actual")) + 1

                End If

            Case "007"

                txtNumeroDocumentoAlmacen.EditValue = Almacen_BL.Obtener_Numero_Documento("E", Val(busAlmacen.EditValue))

            Case "008"

                txtNumeroDocumentoAlmacen.EditValue = Almacen_BL.Obtener_Numero_Documento("S", Val(busAlmacen.EditValue))

        End Select

    End Sub

    ''' <summary>
    ''' Only controls directly in Me.Controls are visited, so editors placed inside panels or groups
    ''' are not made read-only by this loop. Calls go through late binding on Object.
    ''' </summary>
    Public Sub bloqueo()

        For Each c In Me.Controls

            If TypeOf c Is TextEdit Then

                c.Properties.ReadOnly = True

            ElseIf TypeOf c Is LookUpEdit Then

                c.Properties.ReadOnly = True

            ElseIf TypeOf c Is RadioGroup Then

                c.Properties.ReadOnly = True

            ElseIf TypeOf c Is CheckEdit Then

                c.Properties.ReadOnly = True

            ElseIf TypeOf c Is DateEdit Then

                c.Properties.ReadOnly = True

            ElseIf TypeOf c Is UC_Buscador_Nuevo Then

                c.enabled = False

            ElseIf TypeOf c Is DevExpress.XtraGrid.GridControl Then

                ' The grid is explicitly left enabled while everything else is locked.
                c.enabled = True

            End If

        Next

        ' After locking, btnSalir is the only button left enabled among those listed.
        btnGrabar.Enabled = False

        btnAgregarVarios.Enabled = False
        btnVerAsiento.Enabled = False
        btnEliminar.Enabled = False
        btnImprimir.Enabled = False
        btnSalir.Enabled = True

        btnEditar.Enabled = False
        btnAgregar.Enabled = False

    End Sub

    Private Sub btnImportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick

        ' Documents with code "003" skip header validation before importing.
        If Codigo_documento <> "003" AndAlso Validar_Cabecera() = False Then Exit Sub
        importar()

    End Sub

    Public Sub importar()
        Dim _importar_excel As Importar_Excel
        Dim dr As Data.DataRow
        Dim prod As Hashtable
        Dim _table As DataTable

        ' importar repeats the check, so callers other than the button get the same rule.
        If Codigo_documento <> "003" Then
            If Validar_Cabecera() = False Then Exit Sub
        End If

        _importar_excel = New Importar_Excel

        ' Client code 760 is passed through to the import dialog, and any other client passes 0.
        If ((busCliente.Codigo = 760)) Then
            _importar_excel.cliente_tortevex = 760
        Else
            _importar_excel.cliente_tortevex = 0
        End If

        _importar_excel.ShowDialog()
        _table = New DataTable
        _table = _importar_excel.Tabla
        ' Tag = 1 marks an accepted import. Otherwise no rows are added, but the dialog is still
        ' disposed.
        If _importar_excel.Tag = 1 Then
            For Each row As Data.DataRow In _table.Rows
                dr = TB.NewRow
                prod = New Hashtable

                ' Sequence continues from the current row count. With 3 rows, imported lines get
                ' 4, 5 and so on, because each Add raises the count.
                dr.Item("secuencia") = TB.Rows.Count + 1
                dr.Item("codigo_producto") = row.Item("codigo_producto")
                dr.Item("producto") = row.Item("producto")
                dr.Item("cuenta") = ""
                dr.Item("partida") = ""
                dr.Item("codigo_concepto") = 0
                dr.Item("cantidad") = row.Item("cantidad")

                ' A price in the file is used with 0% discount. A missing price is looked up in
                ' the client's list (idlista, idprecio), and falls back to 0 and 0% when the list
                ' has no entry.
                If Not IsDBNull(row.Item("precio_unitario")) Then
                    dr.Item("precio_unitario") = row.Item("precio_unitario")
                    dr.Item("porc_descuento") = 0.0

                Else
                    prod = ListaPrecio_BL.traerPrecioPorProducto(busCliente.Tabla.Rows(0).Item("idlista"), busCliente.Tabla.Rows(0).Item("idprecio"), row.Item("codigo_producto"))
                    If prod.Count > 0 Then
                        dr.Item("precio_unitario") = prod.Item("precio")
                        dr.Item("porc_descuento") = prod.Item("porc_descuento")
                    Else
                        dr.Item("precio_unitario") = 0.0
                        dr.Item("porc_descuento") = 0.0
                    End If
                End If


                ' Amounts are left at zero here.
                dr.Item("descuento") = 0.0

                dr.Item("importe_impuesto") = 0.0
                dr.Item("importe_subtotal") = 0.0
                dr.Item("importe_total") = 0.0
                ' Empty or null units default to "01" internally and "NIU" for SUNAT.
                dr.Item("codigo_unimed") = IIf(IsDBNull(row.Item("codigo_unimed")) OrElse row.Item("codigo_unimed") = "", "01", row.Item("codigo_unimed"))
                dr.Item("codigo_unimed_sunat") = IIf(IsDBNull(row.Item("codigo_unimed_sunat")) OrElse row.Item("codigo_unimed_sunat") = "", "NIU", row.Item("codigo_unimed_sunat"))
                ' Every imported line takes the form's current taxable-exempt and free-transfer
                ' flags.
                dr.Item("flag_inafecto") = chkVentaInafecta.EditValue
                dr.Item("glosa") = ""
                dr.Item("flag_titulo") = chkTransferenciaGratuita.EditValue
                dr.Item("unidad_medida") = row.Item("unidad_medida")
                TB.Rows.Add(dr)
            Next
            ' AcceptChanges marks the imported rows as unchanged rather than added.
            TB.AcceptChanges()
        End If

        _importar_excel.Dispose()


    End Sub

    Private Sub btnCobranza_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCobranza.ItemClick

        cobranza()

    End Sub

    Private Sub btnDocumentosAlmacen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDocumentosAlmacen.ItemClick

        ' Warehouse documents can only be opened for a saved transaction, because the child form
        ' is keyed by IdTransaccion.
        If BE.IdTransaccion > 0 Then

            Dim frm As New DocumentosAlmacen

            frm.idalmacen = busAlmacen.EditValue
            frm.idtransaccion = BE.IdTransaccion

            frm.padre = Me
            frm.Text = Text
            frm.Show()

        Else

            AlertControl1.Show(Me, "Denegado", "Debe guardar el documento.", "", My.Resources.problema)

        End If


    End Sub

    Private Sub rgDocumentoAlmacen_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles rgDocumentoAlmacen.SelectedIndexChanged

        documentoAlmacen()

    End Sub

    ''' <summary>
    ''' Passes the document total in both currencies. For "01" with total 370 and rate 3.70, S_Total
    ''' is 370 and D_Total is 100. For "02", a total of 100 gives S_Total 370. Any other currency
    ''' leaves both unset.
    ''' </summary>
    Public Sub cobranza()

        If Validar_Cabecera() = False Then Exit Sub

        Dim objCobranza As New CobranzaDocumento

        Select Case cbMoneda.EditValue

            Case "01"

                objCobranza.S_Total = txtTotal.EditValue

                objCobranza.D_Total = txtTotal.EditValue / txtTipoCambio.EditValue

            Case "02"

                objCobranza.S_Total = txtTotal.EditValue * txtTipoCambio.EditValue

                objCobranza.D_Total = txtTotal.EditValue

        End Select

        objCobranza.Tabla_FPV = Tabla_FPV
        objCobranza.TBMonedas = TBMonedas
        objCobranza.ShowDialog()


    End Sub

    Private Sub rgPromociones_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles rgPromociones.SelectedIndexChanged

        ' The promotion discount is reset only once init is True, so changes made during loading
        ' are ignored.
        If init = True Then
            descuento_promociones = 0
            Actualizar_Labels()
        End If

    End Sub

    Private Sub chkConsignacion_CheckedChanged(sender As Object, e As EventArgs) Handles chkConsignacion.CheckedChanged

        ' Changes made while the form is initializing are ignored.
        If IsInitializing = True Then Exit Sub

        If chkConsignacion.EditValue = "S" Then

            chAfectaInventario.EditValue = "S"

            ' Picks the first motivo flagged for consignment. If none exists, cboMotivo keeps its
            ' value.
            For Each row As DataRow In TBMotivos.Select("FLAG_CONSIGNACIONES='S'")

                cboMotivo.EditValue = row("CODIGO_MOTIVO")
                Exit For
            Next

            ' A channel is set only when none is chosen.
            If cboCanal.Codigo = Nothing Then
                SetearCanal()
            End If

        ElseIf chkConsignacion.EditValue = "N" Then

            chAfectaInventario.EditValue = "S"

            Dim tbOperaciones As New DataTable

            ' Unchecking returns to the first default motivo and its movement.
            For Each row As DataRow In TBMotivos.Select("FLAG_PREDETERMINADO='S'")

                cboMotivo.EditValue = row("CODIGO_MOTIVO")
                Exit For
            Next

            cbMovimiento.EditValue = cboMotivo.GetColumnValue("IDMOVIMIENTO")
            ' A new record (Id_Registro 0) gets the default warehouse, and an existing one
            ' restores the saved IdAlmacen.
            If Me.Id_Registro = 0 Then
                almacenPorDefecto()
            Else
                busAlmacen.EditValue = BE.IdAlmacen
            End If

        End If

    End Sub

    ''' <summary>
    ''' Removing and re-adding the handler sets "N" without running chkConsignacion_CheckedChanged,
    ''' which would otherwise reselect the default motivo and warehouse.
    ''' </summary>
    Private Sub DesmarcarConsignacionSinEvento()
        RemoveHandler chkConsignacion.CheckedChanged, AddressOf chkConsignacion_CheckedChanged
        chkConsignacion.EditValue = "N"
        AddHandler chkConsignacion.CheckedChanged, AddressOf chkConsignacion_CheckedChanged
    End Sub

End Class
