' Loads and drives the sales document edit form: Inicio fills the lookups, then branches on
' _Id_Registro. Zero prepares a blank document with defaults, while a positive id copies the saved
' header into the controls, loads its detail rows and, for super administrators, works out box and
' unit counts per row. Unless an exception is caught, both branches end by binding TB to
' gcDetalle, refreshing labels, choosing the default warehouse and calling validarHDocumento,
' which can disable saving. editar, Eliminar and Exportar act on gvDetalle, and Foma_Pago and
' Percepciones read deFechaEmision, so that date must be set before they run.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Data
Imports System.Data
Imports System.Data.SqlClient
Imports System.Configuration
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars
Imports System.Drawing.Printing

Partial Public Class Tran_Documento_Venta_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Refuses new items on consignment documents, then calls No_Registrado(True) only when the
    ''' focused detail row has a positive secuencia; a secuencia of zero falls through to the error
    ''' alert.
    ''' </summary>
    Public Sub editar()
        If chkConsignacion.EditValue = "S" Then
            AlertControl1.Show(Me, "Denegado", "No puede agregar nuevos items a un documento generado desde una consignación.", "", My.Resources.problema)
            Exit Sub
        End If
        If gvDetalle.GetFocusedRowCellValue("secuencia") > 0 Then
            No_Registrado(True)
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Deletes only when the confirmation dialog comes back with Tag "1" and Respuesta True; any
    ''' other answer leaves the grid unchanged.
    ''' </summary>
    Public Sub Eliminar()

        If gvDetalle.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim objMC As New Mensaje_Confirmacion
            objMC.Titulo = "Eliminar"
            objMC.Mensaje = "¿Esta seguro de Eliminar el item " & gvDetalle.GetFocusedRowCellValue("producto")
            objMC.ShowDialog()
            If objMC.Tag = "1" Then
                If objMC.Respuesta = True Then
                    ' Read before deletion because the focused row no longer exists afterwards,
                    ' and the success message still needs the code.
                    Dim codigoProducto As String = gvDetalle.GetFocusedRowCellValue("codigo_producto")

                    gvDetalle.DeleteSelectedRows()
                    AlertControl1.Show(Me, "Éxito", "Se elimino el código " & codigoProducto, "", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If

        ' Runs on every path, including cancel and no selection; AcceptChanges turns rows marked
        ' deleted into actual removals from TB.
        TB.AcceptChanges()
        gvDetalle.RefreshData()
        Me.gvDetalle.BestFitColumns()
    End Sub

    Public Sub Exportar()
        ' GetTempFileName returns the path of a fresh temp file; appending the suffix yields a
        ' different, new name ending in .xls for the export.
        Dim FileName As String = My.Computer.FileSystem.GetTempFileName + "_Doc_Venta.xls"

        gvDetalle.ExportToXls(FileName)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application the shell associates with .xls.
        System.Diagnostics.Process.Start(FileName)
    End Sub

    Public Sub Foma_Pago()
        Try
            ' Due date is the emission date plus the day count returned for the selected payment
            ' form, e.g. emission on the 1st with 30 days gives the 31st; any failure leaves the
            ' due date as it was and shows the support alert.
            deFechaVencimiento.EditValue = DateAdd(DateInterval.Day, Varios_BL.ObenerDiasPago(cbFormaPago.EditValue), deFechaEmision.EditValue)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Percepciones()
        ' Only when this setting is "S" are the percepción fields shown and TBPercepciones loaded
        ' for the emission month and year; otherwise nothing is touched, so callers must set
        ' deFechaEmision first.
        If ConfigurationManager.AppSettings("flag_agente_percepcion") = "S" Then
            lblPorcPercepcion.Visible = True
            txtPorcPercepcion.Visible = True
            lblImportePercepcion.Visible = True
            txtImportePercepcion.Visible = True
            TBPercepciones = Parametro_BL.traerPercepciones(Month(deFechaEmision.EditValue), Year(deFechaEmision.EditValue))
        End If
    End Sub

    Public Sub validarHDocumento()

        Dim oHDocumentoBL As New HDocumentoBL

        ' Only saved documents are checked; when either header flag matches, the user is warned
        ' and btnGrabar is disabled.
        If _Id_Registro > 0 Then
            BEHDocumento = oHDocumentoBL.traerHDocumento(_Id_Registro)
            If BEHDocumento.cTicketSunat = "1" Or BEHDocumento.cAnulado = "0" Then
                AlertControl1.Show(Me, "Denegado", "El documento ya sido enviado a SUNAT", String.Empty, My.Resources.problema)
                btnGrabar.Enabled = False
            End If
        End If

    End Sub

    Public Sub Inicio()
        ' init stays False for the whole load and is set True at the end, including after a caught
        ' exception.
        init = False
        Try
            ' Restricts the document lookup to types flagged for sales.
            busDocumento.Filtro = "ISNULL(flag_venta,'N')='S'"

            TBAlmacenes = TelviZo.BusinessLogic.Almacen_BL.Lista_CB_Externo(False, "", 0)
            busAlmacen.Properties.DataSource = TBAlmacenes
            busAlmacen.ItemIndex = 0

            ' A combined value such as "001','067" is reduced to one code: the second when
            ' IsFacElectronica is "1", the first otherwise, so "002','068" becomes "068" or "002";
            ' any other value passes through unchanged.
            If Codigo_documento <> "" Then
                If ConfigurationManager.AppSettings("IsFacElectronica").ToString().Equals("1") Then
                    Select Case Codigo_documento
                        Case "001','067"
                            Codigo_documento = "067"
                        Case "002','068"
                            Codigo_documento = "068"
                        Case "003','069"
                            Codigo_documento = "069"
                        Case "004','070"
                            Codigo_documento = "070"
                    End Select
                Else
                    Select Case Codigo_documento
                        Case "001','067"
                            Codigo_documento = "001"
                        Case "002','068"
                            Codigo_documento = "002"
                        Case "003','069"
                            Codigo_documento = "003"
                        Case "004','070"
                            Codigo_documento = "004"
                    End Select
                End If
                busDocumento.Codigo = Codigo_documento
            End If

            cbIGV.Properties.DataSource = Parametro_BL.Lista_CB_Tasa_IGV()

            TBFormaPago = TelviZo.BusinessLogic.FormaPagoBL.listarTodos()
            cbFormaPago.Properties.DataSource = TBFormaPago

            TBMonedas = Varios_BL.ListaCBMonedas("", "")
            cbMoneda.Properties.DataSource = TBMonedas

            If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                lbProyecto.Visible = True
                busProyecto.Visible = True
            Else
                lbProyecto.Visible = False
                busProyecto.Visible = False
            End If

            ' New document branch: defaults are set from the current time.
            If _Id_Registro = 0 Then
                deFechaEmision.EditValue = Now()
                ' The tax rate is taken for the year and month of the emission date just assigned.
                Me.Tasa_IGV(Year(deFechaEmision.EditValue), Month(deFechaEmision.EditValue))
                btnImprimir.Enabled = False
                btnVerAsiento.Enabled = False
                cbIGV.Enabled = True
                cbFormaPago.ItemIndex = 0

                cbMoneda.EditValue = "01"
                deFechaVencimiento.EditValue = Now()
                ' The exchange rate uses the selling rate of currency code "02" at the current
                ' time, while the shown currency defaults to "01".
                txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta("02", Now())
                chIncluyeIGV.EditValue = "N"

                TB = TelviZo.BusinessLogic.Documento_Transaccion_BL.Listar_Todos_Detalles(0)

                If Not Idvendedor = 0 Then
                    cboVendedor.Codigo = Idvendedor
                End If

                If Not IdordenDistribucion = 0 Then
                    cboOrdenDistribucion.Codigo = IdordenDistribucion
                End If

                ' Codes "001" to "004" get fixed titles; any other code looks up the document name
                ' and proper-cases it, so a name in capitals becomes "Nueva " plus that name with
                ' only initial capitals.
                Select Case (Codigo_documento)
                    Case "" : Me.Text = "Nuevo Documento"
                    Case "001" : Me.Text = "Nueva Factura"
                    Case "002" : Me.Text = "Nueva Boleta"
                    Case "003" : Me.Text = "Nueva Nota de Credito"
                    Case "004" : Me.Text = "Nueva Nota de Debito"
                    Case Else
                        Dim BE As Documento_BE = TelviZo.BusinessLogic.Documento_BL.Obtener(Codigo_documento)
                        Me.Text = "Nueva " + StrConv(BE.Documento, VbStrConv.ProperCase)
                End Select

                If Val(Idcliente) <> 0 Then
                    busCliente.Codigo = Idcliente
                End If

                ' Consignment documents take their rows from Detalles instead of the empty detail
                ' table, keep the passed currency, and select the first motive flagged
                ' FLAG_CONSIGNACIONES='S'; when none matches, cboMotivo keeps its value.
                If Flag_consignacion = "S" Then

                    TB = Detalles
                    cbMoneda.EditValue = Codigo_moneda

                    Dim ark() As DataRow

                    ark = TBMotivos.Select("FLAG_CONSIGNACIONES='S'")
                    For Each Filas As DataRow In ark
                        cboMotivo.EditValue = Filas("CODIGO_MOTIVO")
                        Exit For
                    Next
                    chkConsignacion.EditValue = Flag_consignacion
                Else
                    chkConsignacion.EditValue = "N"
                End If

                personalizar()

                Me.Percepciones()

                Tabla_FPV = TelviZo.BusinessLogic.Documento_Transaccion_BL.Listar_Todos_Movimientos(0)
            Else
                cbIGV.Enabled = False
                cboMotivo.Enabled = False
                ' Emission date stays editable only when the usuario_id setting is "Q".
                If ConfigurationManager.AppSettings("usuario_id") = "Q" Then
                    deFechaEmision.Enabled = True
                Else
                    deFechaEmision.Enabled = False
                End If

                btnImprimir.Enabled = True
                btnVerAsiento.Enabled = True

                BE = TelviZo.BusinessLogic.Documento_Transaccion_BL.Obtener_Cabecera(_Id_Registro)

                deFechaEmision.EditValue = BE.Fecha_Documento
                Me.Percepciones()
                If BE.idcanal > 0 Then
                    cboCanal.Codigo = BE.idcanal
                End If
                Flag_consignacion = BE.Flag_consignacion

                chkConsignacion.EditValue = BE.Flag_consignacion
                chkConsignacion.Enabled = False

                cbIGV.EditValue = BE.Porc_Impuesto
                IdAuditoria = BE.IdAuditoria
                IdKardex = BE.IdKardex
                IdVoucher = BE.IdVoucher
                txtTipoCambio.EditValue = BE.Tipo_Cambio
                busDocumento.Codigo = BE.Codigo_Documento
                chkVentaInafecta.EditValue = BE.FlagVentaInafecta
                chkTransferenciaGratuita.EditValue = BE.FlagTransferenciaGratuita

                ' The series list is filtered by document code and the idsucursal setting, with
                ' single quotes doubled so a quote in the setting cannot end the SQL literal.
                TB_Serie = Documento_Serie_BL.Lista_CB(busDocumento.Codigo, "a.idsucursal='" & Replace(ConfigurationManager.AppSettings("idsucursal"), "'", "''") & "'", 0)
                cbSerie.Properties.DataSource = TB_Serie

                cboMotivo.EditValue = BE.Codigo_motivo
                ' An Idmovimiento of 0 leaves cbMovimiento empty instead of selecting a
                ' nonexistent entry.
                cbMovimiento.EditValue = IIf(BE.Idmovimiento = 0, Nothing, BE.Idmovimiento)
                rgImpresion.EditValue = BE.modo_impresion
                If BE.Numero_Serie < 9 Then
                    cbSerie.EditValue = Convert.ToInt32(BE.Numero_Serie)
                Else
                    cbSerie.EditValue = Convert.ToInt32(BE.Numero_Serie)
                End If
                txtNumero.EditValue = BE.Numero_Documento
                busCliente.Codigo = BE.IdPersona
                deFechaVencimiento.EditValue = BE.Fecha_Vencimiento
                cbFormaPago.EditValue = BE.Codigo_ForPag
                cbMoneda.EditValue = BE.Codigo_Moneda
                txtObs.EditValue = BE.Glosa
                chIncluyeIGV.EditValue = BE.Flag_Precio_Imponible
                chAfectaInventario.EditValue = BE.Flag_Afecta_Inventario
                If BE.IdAlmacen > 0 Then
                    busAlmacen.EditValue = BE.IdAlmacen
                End If
                txtOC.EditValue = BE.Referencia
                chIgvDiferido.EditValue = BE.Flag_IGV_Diferido
                cboVendedor.Codigo = BE.IdVendedor
                txtDescuentoGlobal.EditValue = BE.Importe_Descuento
                txtPorcPercepcion.EditValue = BE.porc_percepcion
                txtImportePercepcion.EditValue = BE.importe_percepcion
                rgPromociones.EditValue = BE.idpromocion

                Tabla_FPV = TelviZo.BusinessLogic.Documento_Transaccion_BL.Listar_Todos_Movimientos(Id_Registro)

                ' Consignment documents, or those with a nonzero Idliqconripley, cannot change
                ' inventory settings.
                If BE.Flag_consignacion = "S" Or Val(BE.Idliqconripley) > 0 Then
                    chAfectaInventario.Enabled = False
                    busAlmacen.Enabled = False
                End If

                ' When FlagMueveInventarios is "N", inventory is forced off and the warehouse
                ' controls are hidden.
                If FlagMueveInventarios = "N" Then
                    chAfectaInventario.EditValue = "N"
                    chAfectaInventario.Visible = False
                    busAlmacen.Visible = False
                    Me.lblAlmacen.Visible = False
                    busAlmacen.Enabled = False
                End If

                ' Reads row 0 of the document lookup table, so the code set above must have
                ' matched a row. Credit notes always lock the client and restrict the reference to
                ' that client's non-credit-note documents; other types do the same only when they
                ' have an origin transaction.
                If busDocumento.Tabla.Rows(0).Item("flag_notacredito") = "S" Then
                    busDocRef.Filtro = "ISNULL(b.flag_notacredito,'N')<>'S' AND D.tipo_persona=1 AND a.idpersona='" & Replace(busCliente.Codigo, "'", "''") & "'"
                    busDocRef.Codigo = BE.IdTransaccion_Origen
                    busCliente.Enabled = False
                    btnCliente.Enabled = False
                Else
                    If BE.IdTransaccion_Origen > 0 Then
                        busDocRef.Filtro = "ISNULL(b.flag_notacredito,'N')<>'S' AND D.tipo_persona=1 AND a.idpersona='" & Replace(busCliente.Codigo, "'", "''") & "'"
                        busDocRef.Codigo = BE.IdTransaccion_Origen
                        busCliente.Enabled = False
                        btnCliente.Enabled = False
                    End If
                End If

                ' The voucher number is padded to four digits, e.g. 27 gives "Doc. Venta (#
                ' 0027)".
                Me.Text = "Doc. Venta (# " & Voucher_BL.Obtener_Voucher(IdVoucher).ToString("0000") & ")"

                TB = TelviZo.BusinessLogic.Documento_Transaccion_BL.Listar_Todos_Detalles(_Id_Registro)

                ' Status suffixes are appended independently, so several can combine: status "13"
                ' with recorded payments gives " - Por Cobrar - Cancelado Parcialmente".
                If BE.Codigo_Estado = "13" Then
                    Me.Text += " - Por Cobrar"
                End If

                If BE.Codigo_Estado = "12" Then
                    Me.Text += " - Cancelado"
                End If

                If BE.Codigo_Estado <> "12" And Documento_Transaccion_BL.Listar_Todos_Movimientos(_Id_Registro).Rows.Count > 0 Then
                    Me.Text += " - Cancelado Parcialmente"
                End If

                If BE.Codigo_Estado = "05" Then
                    Me.Text += " - Anulado"
                End If

                ' Marks the title when the emission month is closed in the sales book named by
                ' codigo_libro_venta.
                If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(Year(deFechaEmision.EditValue), Month(deFechaEmision.EditValue), ConfigurationManager.AppSettings("codigo_libro_venta")) = "S" Then
                    Me.Text += " - Periodo Cerrado"
                End If
                If (BE.Codigo_Estado = "13" Or BE.Codigo_Estado = "12" Or BE.Codigo_Estado = "05" Or Documento_Transaccion_BL.Listar_Todos_Movimientos(_Id_Registro).Rows.Count > 0 Or Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(Year(deFechaEmision.EditValue), Month(deFechaEmision.EditValue), ConfigurationManager.AppSettings("codigo_libro_venta")) = "S") Then
                End If

                ' Only super administrators get the distribution order and the cajas/botellas
                ' columns filled in.
                Select Case TelviZo.BusinessEntities.General.CredencialSistema
                    Case General.eCredencial.Super_Administrador
                        personalizar()
                        cboOrdenDistribucion.Codigo = BE.IdDistribucion

                        Dim Lineadr As DataRow
                        Dim CantCajas As Decimal
                        Dim CantBotellas As Decimal

                        ' Unit "04" counts quantity directly as boxes. Other units add quantity
                        ' divided by each non-default presentation factor to cajas and take the
                        ' remainder of the last such presentation as botellas; quantity 27 with
                        ' factor 12 gives cajas Fix(2.25) = 2 and botellas 3. Rows whose unit has
                        ' no presentations keep their values.
                        For Each Lineadr In TB.Rows
                            CantCajas = 0
                            CantBotellas = 0
                            If Lineadr("codigo_unimed") <> "04" Then
                                TBPresentaciones = TelviZo.BusinessLogic.Unidad_Medida_BL.ListaDetalles(Lineadr("codigo_unimed"))

                                If TBPresentaciones.Rows.Count > 0 Then
                                    For Each linea As DataRow In TBPresentaciones.Rows
                                        If linea("flag_predeterminado") <> "S" Then
                                            CantCajas += (Lineadr("cantidad") / linea("factor_alm_multiplica_por"))
                                            CantBotellas = (Lineadr("cantidad") Mod linea("factor_alm_multiplica_por"))
                                        End If
                                    Next
                                    Lineadr("cajas") = Fix(CantCajas)
                                    Lineadr("botellas") = CantBotellas
                                End If
                            Else
                                Lineadr("cajas") = Lineadr("cantidad")
                                Lineadr("botellas") = 0
                            End If
                        Next
                End Select

                init = True
            End If

            ' bloqueo runs only when seguridad is True, after both branches have set the controls.
            If seguridad = True Then
                bloqueo()
            End If

            ' Every saved document meets this condition, so editing buttons are always disabled
            ' when one is opened and the warning is shown.
            If IdVoucher <> 0 Or _Id_Registro > 0 Then
                btnAgregar.Enabled = False
                btnEditar.Enabled = False
                btnAgregarVarios.Enabled = False
                btnEliminar.Enabled = False
                btnGrabar.Enabled = False
                btnImportar.Enabled = False
                btnCobranza.Enabled = False
                BarSubItem1.Enabled = False

                AlertControl1.Show(Me, "Documento Sin Modificar", "Documento con Voucher generado no puede ser modificado", "Ok", My.Resources.warning)
            End If

            ' Binding happens after TB is final for either branch, so the grid shows the loaded,
            ' consignment or empty rows.
            gcDetalle.DataSource = TB
            Me.gvDetalle.BestFitColumns()
            Actualizar_Labels()

            almacenPorDefecto()

            ' Runs last, after the button states above, so its disabling of btnGrabar is not
            ' undone.
            validarHDocumento()


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
        ' Also reached after the catch, so init ends True even when loading failed.
        init = True


    End Sub

    ''' <summary>
    ''' Has an empty body; calling it changes nothing.
    ''' </summary>
    Public Sub parametros()
    End Sub

End Class
