' Handles the payment step of the quick retail sale form and hands the sale off to the saving
' routines. It also holds helpers that reload grid lines, edit the customer and set controls by
' user permission. There are two payment paths. Forma_Pago_Venta collects payments through a
' payment dialog. Cobrar_Concesionario runs a survey and a document choice, and then
' Forma_Pago_Venta_Concesionario builds a single concession payment row itself. Both paths check
' the branch's document series, write their results into shared form fields (SPago, SCambio,
' P_Efectivo, Tabla_FPV, ValidaImpresion) and then either save a layaway header or check the
' document code and save the sale. Separacion_Listar and Detalle_Listar replace the grid table
' Tabla and run each product through Actualizar, while Enviar_PagoGiftCard_Central forwards unsent
' gift card payments to the central gift card records one row at a time.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Imports Mantenimientos.Win.Utils
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Windows.Forms
Imports Utilitarios
Imports RabbitMQ.Client
Imports Newtonsoft.Json
Imports System.Configuration
Imports DevExpress.XtraGrid.Views.Base


Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Formularios Ventana"

#End Region

    ''' <summary>
    ''' Runs only when Validar() returns True; otherwise nothing is shown. The survey dialog comes
    ''' first and its outcome is not checked, so the document choice always follows it.
    ''' </summary>
    Public Sub Cobrar_Concesionario(ByVal idticket As Integer, ByVal importe_total As Decimal)
        If Validar() = True Then
            Dim formulario As New Encuesta
            formulario.IdPersona = Aux_Codigo
            formulario.ShowDialog()

            Dim Formularioregis As New FacturaBoletaDocManual
            ' DataTable.Copy gives the dialog its own copy, so changes made there do not reach
            ' this form's TBTarjeta.
            Formularioregis.TBTarjeta = TBTarjeta.Copy
            Formularioregis.ShowDialog()
            ' A Tag of "1" means a document was picked. Code "000" is passed on as an empty
            ' string, which makes the concession path save with Grabar_Documento_Venta(True)
            ' without calling Validar_Documento. Any code that matches no branch ends the method
            ' with nothing saved.
            If Formularioregis.Tag = "1" Then
                ' Stored in the shared field because Forma_Pago_Venta_Concesionario looks up the
                ' series with Codigo_Documento, not with its Cod_Doc argument.
                Codigo_Documento = Formularioregis.Codigo_Documento
                If Codigo_Documento = "000" Then
                    Forma_Pago_Venta_Concesionario("", idticket, importe_total)
                ElseIf Codigo_Documento = "001" Then
                    Forma_Pago_Venta_Concesionario("001", idticket, importe_total)
                ElseIf Codigo_Documento = "002" Then
                    Forma_Pago_Venta_Concesionario("002", idticket, importe_total)
                ElseIf Codigo_Documento = "067" Then
                    Forma_Pago_Venta_Concesionario("067", idticket, importe_total)
                ElseIf Codigo_Documento = "068" Then
                    Forma_Pago_Venta_Concesionario("068", idticket, importe_total)
                ElseIf Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                    Forma_Pago_Venta_Concesionario(ConfigurationManager.AppSettings("doc_ticket_boleta"), idticket, importe_total)
                ElseIf Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_Factura") Then
                    Forma_Pago_Venta_Concesionario(ConfigurationManager.AppSettings("doc_ticket_Factura"), idticket, importe_total)
                ElseIf Codigo_Documento = ConfigurationManager.AppSettings("doc_notaventa") Then
                    Forma_Pago_Venta_Concesionario(ConfigurationManager.AppSettings("doc_notaventa"), idticket, importe_total)
                End If
            Else
                ' Any Tag other than "1" counts as a cancel: the sale is cleared and the product
                ' panel is reset.
                Limpiar()
                Validar_Panel_Producto(False, 0)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Collects payments through the retail payment dialog, then saves the sale either as a layaway
    ''' header or as the document chosen by Cod_Doc. An empty Cod_Doc saves at once with
    ''' Grabar_Documento_Venta(True). The codes in the branches below save with
    ''' Grabar_Documento_Venta(False) only when Validar_Documento returns True, and any other code
    ''' saves nothing.
    ''' </summary>
    Public Sub Forma_Pago_Venta(ByVal Cod_Doc As String)
        Dim validador As Boolean

        Call Actualizar_Labels()
        ' Starts from an empty payment table. This same table object is handed to the dialog and
        ' read back from it afterwards.
        Tabla_FPV.Clear()
        ' The Using block disposes the dialog on every exit, including the early Exit Sub returns.
        Using Formulario As New VentaRapidaRetailFormaPago
        Formulario.Cambiar_FPV = True
        Formulario.Flag_Venta_Rapida = True
        Formulario.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio_pos")
        ' The dialog gets the sum of the taxed and untaxed totals; for example, S_Total 100 and
        ' T_Inafecto 20 give 120.
        Formulario.S_Total = S_Total + T_Inafecto
        Formulario.D_Total = D_Total
        Formulario.Codigo_Auxiliar = Aux_Codigo
        Formulario.Personal_Codigo = Personal_Codigo
        Formulario.Tabla_FPV = Tabla_FPV
        Formulario.TBFormaPagoVenta = TBFormaPagoVenta
        Formulario.idPersona = Aux_Codigo
        Formulario.TBTarjeta = TBTarjeta.Copy

        ' flag_pagaCon carries the rgPagaCon selection only while that control is visible;
        ' otherwise it is an empty string.
        If Me.rgPagaCon.Visible = True Then
            Formulario.flag_pagaCon = Me.rgPagaCon.EditValue
        Else
            Formulario.flag_pagaCon = ""
        End If

        ' Layaway mode needs both the money flag and a pickup date. The same test later picks
        ' Separacion_Grabar_Cabecera instead of the normal save.
        If Flag_Dinero_Sep = True And Not Fecha_Recojo_Sep = Nothing Then
            Formulario.Flag_Separacion = True
        End If

        ' The series is found by the shared Codigo_Documento, filtered to the idsucursal value in
        ' the config.
        BESerie = Documento_Serie_BL.buscarSeriePorDocumento(Codigo_Documento,
                                                                 ("idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'"))
        ' A missing series (NumeroSerie 0) blocks the sale only when flag_numerador_caja is "N".
        ' With any other value, the print type is taken from whatever the lookup returned.
        If ConfigurationManager.AppSettings("flag_numerador_caja") = "N" Then
            If BESerie.NumeroSerie = 0 Then
                Me.AlertControl1.Show(Me, "Denegado",
                                      "No se encontro ninguna Serie para el documento seleccionado, no puede continuar.",
                                      My.Resources.problema)
                Exit Sub
            Else
                ' Tipo_impresion "P" gives True, and the result goes to the dialog as PreImpreso.
                ValidaImpresion = IIf(BESerie.Tipo_impresion = "P", True, False)

            End If
        Else
            ValidaImpresion = IIf(BESerie.Tipo_impresion = "P", True, False)
        End If
        Formulario.PreImpreso = ValidaImpresion

        Formulario.ShowDialog()
        ' Any Tag other than "1" is a cancel: the product panel is reset and nothing is saved.
        If Formulario.Tag <> "1" Then
            Validar_Panel_Producto(False, 0)
            Exit Sub
        End If

        ' The dialog results are copied into shared fields before saving. flagPreImpreso takes the
        ' dialog's PreImpreso value, not ValidaImpresion.
        SPago = Formulario.SPago
        SCambio = Formulario.SCambio
        P_Efectivo = Formulario.P_Efectivo
        Tabla_FPV = Formulario.Tabla_FPV
        flagPreImpreso = Formulario.PreImpreso
        Importe_Residuo = Formulario.Importe_Residuo

        If Flag_Dinero_Sep = True And Not Fecha_Recojo_Sep = Nothing Then
            Call Separacion_Grabar_Cabecera(Cod_Doc)
        Else
            ' Each non-empty branch calls Validar_Documento first and saves only on True. A False
            ' result or an unmatched code leaves the method without saving.
            If Cod_Doc = "" Then
                Call Grabar_Documento_Venta(True)
            ElseIf Cod_Doc = "001" Then
                validador = Validar_Documento("001")
                If validador = True Then
                    Call Grabar_Documento_Venta(False)
                End If

            ElseIf Cod_Doc = "002" Then
                validador = Validar_Documento("002")

                If validador = True Then
                    Call Grabar_Documento_Venta(False)
                End If

            ElseIf Cod_Doc = "067" Then
                validador = Validar_Documento("067")

                If validador = True Then
                    Call Grabar_Documento_Venta(False)
                End If

            ElseIf Cod_Doc = "068" Then
                validador = Validar_Documento("068")

                If validador = True Then
                    Call Grabar_Documento_Venta(False)
                End If

            ElseIf Cod_Doc = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                validador = Validar_Documento(ConfigurationManager.AppSettings("doc_ticket_boleta"))
                If validador = True Then
                    Call Grabar_Documento_Venta(False)
                End If

            ElseIf Cod_Doc = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                validador = Validar_Documento(ConfigurationManager.AppSettings("doc_ticket_factura"))
                If validador = True Then
                    Call Grabar_Documento_Venta(False)
                End If

            ElseIf Cod_Doc = ConfigurationManager.AppSettings("codigo_notaventa") Then
                validador = Validar_Documento(ConfigurationManager.AppSettings("codigo_notaventa"))
                If validador = True Then
                    Call Grabar_Documento_Venta(False)

                End If
            End If
        End If
        End Using
    End Sub

    ''' <summary>
    ''' Concession path. Instead of a payment dialog, it asks for the collection ticket data,
    ''' reloads the billing customer, builds one payment row for the whole importe_total and then
    ''' saves the same way as Forma_Pago_Venta.
    ''' </summary>
    Public Sub Forma_Pago_Venta_Concesionario(ByVal Cod_Doc As String, ByVal idticket As Integer, ByVal importe_total As Decimal)

        Call Actualizar_Labels()

        Dim Formulario As New TicketRecaudacionDatosTortevex
        Dim validador As Boolean = False

        Formulario.idpersona = Aux_Codigo
        Formulario.idvendedor = Vend_Codigo
        Formulario.idticket = idticket

        ' Same series check as Forma_Pago_Venta. Here ValidaImpresion is only kept in the shared
        ' field, since the ticket dialog is not given it.
        BESerie = Documento_Serie_BL.buscarSeriePorDocumento(Codigo_Documento,
                                                               ("idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'"))
        If ConfigurationManager.AppSettings("flag_numerador_caja") = "N" Then
            If BESerie.NumeroSerie = 0 Then
                Me.AlertControl1.Show(Me, "Denegado",
                                      "No se encontro ninguna Serie para el documento seleccionado, no puede continuar.",
                                      My.Resources.problema)
                Exit Sub
            Else
                ValidaImpresion = IIf(BESerie.Tipo_impresion = "P", True, False)
            End If
        Else
            ValidaImpresion = IIf(BESerie.Tipo_impresion = "P", True, False)
        End If

        Formulario.ShowDialog()

        ' Tag "1" confirms the ticket data; any other value clears the sale and resets the product
        ' panel.
        If Formulario.Tag = "1" Then
            NRO_CAJA_TORTEVEX = Formulario.txtNroCaja.EditValue
            NRO_TRX_TORTEVEX = Formulario.txtNroTrx.EditValue

            ' The customer picked in the ticket dialog replaces the sale's customer before its
            ' billing data is loaded.
            Aux_Codigo = Formulario.bus_cliente.Codigo
            ClienteFacturacion = BLTicketRecaudacion.TraerPersonaFacturacion(Aux_Codigo)

            ' Each returned row overwrites the Aux_* fields. With several rows the last one wins,
            ' and with none the earlier values stay.
            For Each rowFactura As DataRow In ClienteFacturacion.Rows
                Aux_Desc = rowFactura("PERSONA")
                Aux_Identidad = rowFactura("NUMERO_IDENTIDAD")
                Aux_Tipo_Identidad = rowFactura("TIPO_IDENTIDAD")
                Aux_Telefono = rowFactura("TELEFONO")
                Aux_Direccion = rowFactura("DIRECCION")
                Aux_EMail = rowFactura("EMAIL1")
                Aux_Tipo_Identidad_SUNAT = rowFactura("CODIGO_SUNAT")
            Next

            ' A failed concession document check clears the whole sale and stops before the vendor
            ' or payment fields change.
            If Not Validar_Documento_Concesionario(Cod_Doc) Then
                Call Limpiar()
                Exit Sub
            End If
            Vend_Codigo = Formulario.bus_vendedor.Codigo

            ' The whole amount counts as paid, with no change and no cash part, because the
            ' concession row below covers the total.
            SPago = importe_total
            SCambio = 0
            P_Efectivo = 0

            ' Unlike Forma_Pago_Venta, Tabla_FPV is not cleared here. The concession line is
            ' appended after any rows already present: an empty table gives movimiento 1, and two
            ' existing rows give 3. A concession line left from an earlier attempt is removed first.
            For Each filaPrevia As DataRow In Tabla_FPV.Select("codigo_forma_pagoventa = '014'")
                Tabla_FPV.Rows.Remove(filaPrevia)
            Next
            Dim FilaFPV As DataRow = Tabla_FPV.NewRow

            FilaFPV("movimiento") = Tabla_FPV.Rows.Count + 1
            ' Payment code "014" in currency "01" marks the concession row; the removal loop above
            ' matches on this same code.
            FilaFPV("codigo_forma_pagoventa") = "014"
            FilaFPV("codigo_moneda") = "01"
            FilaFPV("forma_pagoventa") = "CONCESIONARIO " & ConfigurationManager.AppSettings("moneda_mn")
            FilaFPV("abreviado") = "CONCESIONARIO " & ConfigurationManager.AppSettings("moneda_mn")
            ' Both importe and importe_total hold the full amount, so this single row settles the
            ' sale.
            FilaFPV("importe_total") = importe_total
            FilaFPV("importe") = importe_total

            'Colocando Datos a las devoluciones (Notas de Credito)
            FilaFPV("nc_documento") = ""
            FilaFPV("nc_fecha") = DBNull.Value ' contiene la fecha original de la nota de credito / se usa solo cuando se esta devolviendo interfase de devoluciones
            ' The remaining credit-note and gift card fields get zeros, empty strings and "N"
            ' flags because this row refers to neither.
            FilaFPV("nc_importe_total") = 0.0
            FilaFPV("nc_saldo") = 0.0
            FilaFPV("nc_diferencia") = 0.0
            FilaFPV("nc_origen") = ""
            FilaFPV("codigo_movimiento_caja_ref") = 0
            FilaFPV("codigo_transaccion_ref") = 0
            FilaFPV("flag_nc_otro_pos") = "N"

            'Colocando Datos a las devoluciones Por Gift Card
            FilaFPV("gift_card") = ""
            FilaFPV("gift_fecha") = DBNull.Value ' contiene la fecha original de la nota de Gift_card / se usa solo cuando se esta devolviendo interfase de devoluciones
            FilaFPV("gift_importe_total") = 0.0
            FilaFPV("gift_saldo") = 0.0
            FilaFPV("gift_diferencia") = 0.0

            FilaFPV("tarjeta_cuotas") = 0
            FilaFPV("flag_credito") = "N"
            FilaFPV("flag_cheque") = "N"
            FilaFPV("flag_venta_personal") = "N"
            FilaFPV("flag_gift_card") = "N"
            FilaFPV("flag_vale") = "N"
            ' The exchange rate is the tipo_cambio_pos setting, the same value Forma_Pago_Venta
            ' passes to its dialog.
            FilaFPV("tipo_cambio") = ConfigurationManager.AppSettings("tipo_cambio_pos")

            Tabla_FPV.Rows.Add(FilaFPV)

            ' From here the save choice follows the same layaway and document-code rules as
            ' Forma_Pago_Venta.
            If Flag_Dinero_Sep = True And Not Fecha_Recojo_Sep = Nothing Then
                Call Separacion_Grabar_Cabecera(Cod_Doc)
            Else
                If Cod_Doc = "" Then
                    Call Grabar_Documento_Venta(True)
                ElseIf Cod_Doc = "001" Then
                    validador = Validar_Documento("001")
                    If validador = True Then
                        Call Grabar_Documento_Venta(False)
                    End If


                ElseIf Cod_Doc = "002" Then
                    validador = Validar_Documento("002")

                    If validador = True Then
                        Call Grabar_Documento_Venta(False)
                    End If

                ElseIf Cod_Doc = "067" Then
                    validador = Validar_Documento("067")

                    If validador = True Then
                        Call Grabar_Documento_Venta(False)
                    End If

                ElseIf Cod_Doc = "068" Then
                    validador = Validar_Documento("068")

                    If validador = True Then
                        Call Grabar_Documento_Venta(False)
                    End If

                ElseIf Cod_Doc = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                    validador = Validar_Documento(ConfigurationManager.AppSettings("doc_ticket_boleta"))
                    If validador = True Then
                        Call Grabar_Documento_Venta(False)
                    End If

                ElseIf Cod_Doc = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                    validador = Validar_Documento(ConfigurationManager.AppSettings("doc_ticket_factura"))
                    If validador = True Then
                        Call Grabar_Documento_Venta(False)
                    End If

                ElseIf Cod_Doc = ConfigurationManager.AppSettings("doc_notaventa") Then
                    validador = Validar_Documento(ConfigurationManager.AppSettings("doc_notaventa"))
                    If validador = True Then
                        Call Grabar_Documento_Venta(False)
                    End If
                End If
            End If
        Else
            Call Limpiar()
            Validar_Panel_Producto(False, 0)
        End If
    End Sub


    ''' <summary>
    ''' Sends each gift card payment returned by ListarNoEnviados to the central gift card records.
    ''' There is one Nuevo_Detalle call per row, each with a one-item detail list.
    ''' </summary>
    Public Sub Enviar_PagoGiftCard_Central()
        Try

            Tb_PagoGiftCard = Documento_Caja_BL.ListarNoEnviados

            If Tb_PagoGiftCard.Rows.Count > 0 Then
                For Each row As DataRow In Tb_PagoGiftCard.Rows
                    ' BEGiftCard is reused for every row. Only Gift_Card and Detalles are set
                    ' here, so its other fields keep whatever they held before.
                    BEGiftCard.Gift_Card = row("gift_card")
                    Dim Detalles As New List(Of Gift_Card_Sede_Central_BE.DetalleBE)
                    Dim Detalle As New Gift_Card_Sede_Central_BE.DetalleBE
                    Detalle.Fecha = row("fecha")
                    Detalle.Codigo_Gift = 0
                    Detalle.Codigo_Punto_Emision = ConfigurationManager.AppSettings("punto_emision_central")
                    Detalle.DocRefer = row("documento")
                    Detalle.Beneficiario = row("auxiliar")
                    Detalle.Codigo_Movimiento_Caja = row("codigo_movimiento_caja")
                    Detalle.Codigo_Moneda = row("codigo_moneda")
                    Detalle.Importe = row("importe_total")
                    ' Every detail is sent with Factor -1, status code "12", Codigo_Gift 0 and the
                    ' central emission point from the config.
                    Detalle.Factor = -1
                    Detalle.Codigo_Estado = "12"
                    Detalles.Add(Detalle)
                    BEGiftCard.Detalles = Detalles
                    Gift_Card_Sede_Central_BL.Nuevo_Detalle(BEGiftCard, True) 'GUARDAMOS LA VENTA EN CABECERA Y DETALLE
                Next
            End If
        Catch ex As Exception
            ' An exception stops the loop, so rows after the failing one are not sent in this
            ' call; the error text is shown in an alert.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                                  ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Loads a saved layaway for the current customer into the sale grid. The POS default customer
    ''' is refused: the client button is checked and the panel is opened with mode 3 so a customer
    ''' can be chosen.
    ''' </summary>
    Public Sub Separacion_Listar()
        Dim Formulario As SeparacionListar
        Dim row As DataRow
        Try
            If Aux_Codigo <> ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
                Formulario = New SeparacionListar
                Formulario.Codigo_Auxiliar = Aux_Codigo
                Formulario.ShowDialog()
                If Formulario.Tag = "1" Then
                    ' The old table is emptied before Tabla is replaced by the layaway details.
                    ' The layaway's movement code is kept in Codigo_Movimiento_Sep.
                    Tabla.Rows.Clear()
                    Codigo_Movimiento_Sep = Formulario.IdRegistro
                    Tabla = Documento_Separacion_BL.Listar_Todos_Detalles(Codigo_Movimiento_Sep)

                    For Each row In Tabla.Rows
                        ' Actualizar recalculates each loaded product. AcceptChanges then marks
                        ' the loaded rows as unchanged before the grid is rebound to the new
                        ' table.
                        Call Actualizar(row("codigo_producto"))
                    Next

                    Tabla.AcceptChanges()
                    Call Actualizar_Labels()
                    GridControl1.DataSource = Tabla
                    Me.GridView2.BestFitColumns()
                    Call Validar_Panel_Producto(False, 0)
                Else
                    Validar_Panel_Producto(False, 0)

                End If
            Else
                Me.AlertControl1.Show(Me, "Error", "No ha seleccionado nigun cliente", "error",
                                  My.Resources.problema)
                btnCliente.Checked = True
                Call Validar_Panel_Producto(True, 3)
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                                  ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Restores a held sale detail picked in the recovery dialog, keyed by the focused row's
    ''' hora_reserva and glosa_reserva values.
    ''' </summary>
    Public Sub Detalle_Listar()
        Dim Formulario As VentaRapidaRecuperarDetalle
        Dim row As DataRow
        Try
            Formulario = New VentaRapidaRecuperarDetalle
            Formulario.ShowDialog()
            If Formulario.Tag = "1" Then
                Tabla.Rows.Clear()
                Tabla = DocumentoVenta_BL.Listar_Todos_Detalles_Temporal(
                    Formulario.GridView2.GetFocusedRowCellValue("hora_reserva"),
                    Formulario.GridView2.GetFocusedRowCellValue("glosa_reserva"))
                ' porc_descuento_editado is 0 only while the loaded products pass through
                ' Actualizar, and it is set back to -1 right after. Actualizar therefore sees a
                ' different value during this reload than in normal use.
                porc_descuento_editado = 0
                For Each row In Tabla.Rows
                    Call Actualizar(row("codigo_producto"))
                Next
                porc_descuento_editado = -1
                Tabla.AcceptChanges()
                Call Actualizar_Labels()
                GridControl1.DataSource = Tabla
                Me.GridView2.BestFitColumns()
                Call Validar_Panel_Producto(False, 0)
            Else
                Validar_Panel_Producto(False, 0)

            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema",
                                  ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' Opens the customer editor at height 340. For the POS default customer it opens empty and
    ''' puts its Id_Registro into busGeneral whatever Tag the dialog returns. For any other customer
    ''' it edits Aux_Codigo and takes the code only when Tag is 1.
    ''' </summary>
    Public Sub Cliente()
        If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
            Dim frm As New Man_Cliente_Edit
            frm.ventaRapida = True
            frm.IdModulo = IdModulo
            frm.Height = 340
            frm.ShowDialog()
            busGeneral.Codigo = frm.Id_Registro
        Else
            Dim frm As New Man_Cliente_Edit
            frm.Id_Registro = Aux_Codigo
            frm.ventaRapida = True
            frm.IdModulo = IdModulo
            frm.Height = 340
            frm.ShowDialog()
            If frm.Tag = 1 Then busGeneral.Codigo = frm.Id_Registro
        End If
    End Sub


    ''' <summary>
    ''' Shows or hides the discount controls according to the user's write access. For the bar
    ''' buttons, 0 and 1 are the BarItemVisibility values Always and Never.
    ''' </summary>
    Public Sub validar_usuario()
        Try
            Me.chkPrecioDistribuidor.Visible = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.DESCUENTO_VENTA_RAPIDA, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.ESCRITURA) = True, True, False)
            Me.btnPorcDescuento.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.PORCENTAJE_DESCUENTO_VENTA, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.ESCRITURA) = True, 0, 1)
            Me.btnCupon.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.APLICAR_CUPONDES, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.ESCRITURA) = True, 0, 1)
            ' This overwrites the permission-based value set two lines above, so btnPorcDescuento
            ' stays hidden for every user.
            Me.btnPorcDescuento.Visibility = BarItemVisibility.Never
        Catch ex As Exception
            ' If a permission check throws, an alert is shown and any control not yet set keeps
            ' its current visibility.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
