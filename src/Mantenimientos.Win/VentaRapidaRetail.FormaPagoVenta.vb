' Drives the payment step of the quick retail sale form: it collects the document type and payment
' lines through modal dialogs, checks that a numbering series exists for the chosen document, and
' then hands off to the shared save routines. Ordinary sales go through Forma_Pago_Venta, where a
' payment dialog fills Tabla_FPV. Concesionario sales go through Cobrar_Concesionario and
' Forma_Pago_Venta_Concesionario, which skip that dialog and build a single payment row for the
' whole amount. All paths share form-level state such as Aux_Codigo, Codigo_Documento, Tabla_FPV,
' BESerie and ValidaImpresion, so each method reads whatever earlier steps left there. When a
' separation flag and pickup date are set, both payment paths save a separation header instead of
' a sale document. The remaining methods reload saved lines into the main grid, open the customer
' editor, post unsent gift-card payments to the central store, and set button visibility from
' access rights.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit.Export.Rtf
Imports System.Configuration

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs only when Validar passes. It shows the survey for the current customer and then the
    ''' document-type dialog. A Tag of "1" means a document was chosen, and its code is routed to
    ''' Forma_Pago_Venta_Concesionario. Any other Tag clears the form and resets the product panel.
    ''' </summary>
    Public Sub Cobrar_Concesionario(ByVal idticket As Integer, ByVal importe_total As Decimal)
        Dim _Resultado As Boolean = Validar()
        If _Resultado = True Then
            Dim encuesta As New Encuesta
            encuesta.IdPersona = Aux_Codigo
            encuesta.ShowDialog()

            Dim Tipo_Doc As New FacturaBoletaDocManual
            ' The dialog gets a copy of TBTarjeta, so edits made there do not reach the form's own
            ' table.
            Tipo_Doc.TBTarjeta = TBTarjeta.Copy
            Tipo_Doc.ShowDialog()
            If Tipo_Doc.Tag = "1" Then
                Codigo_Documento = Tipo_Doc.Codigo_Documento


                ' Code "000" is passed on as an empty string, which the payment routine saves
                ' through Grabar_Documento_Venta with no argument. Codigo_Documento itself keeps
                ' "000", and the series lookup uses that value. A code that matches no branch does
                ' nothing and leaves the form as it is.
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
                Limpiar()
                Validar_Panel_Producto(False)
            End If

        End If
    End Sub


    ''' <summary>
    ''' Main payment path: refreshes the totals, empties Tabla_FPV and opens the payment dialog with
    ''' the totals, customer, staff code and payment tables. On acceptance (Tag "1") it copies back
    ''' the paid amount, change, cash amount, payment table and pre-print flag. It then saves either
    ''' a separation header or a sale document for Cod_Doc.
    ''' </summary>
    Public Sub Forma_Pago_Venta(ByVal Cod_Doc As String)
        Actualizar_Labels()
        ' Cleared before the dialog receives the same table reference, so the dialog starts with
        ' no payment lines left from an earlier attempt.
        Tabla_FPV.Clear()

        '' PROCEDIMIENTO OK
        Using Forma_Pago_Venta As New VentaRapidaRetailFormaPago
        ' The Using block disposes the dialog on every exit, including the early Exit Sub taken
        ' when no series is found.
        Forma_Pago_Venta.Cambiar_FPV = True
        Forma_Pago_Venta.Flag_Venta_Rapida = True
        Forma_Pago_Venta.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio_pos")
        Forma_Pago_Venta.S_Total = S_Total
        Forma_Pago_Venta.D_Total = D_Total
        Forma_Pago_Venta.Codigo_Auxiliar = Aux_Codigo
        Forma_Pago_Venta.Personal_Codigo = Personal_Codigo
        Forma_Pago_Venta.Tabla_FPV = Tabla_FPV
        Forma_Pago_Venta.TBFormaPagoVenta = TBFormaPagoVenta
        Forma_Pago_Venta.idPersona = Aux_Codigo
        Forma_Pago_Venta.TBTarjeta = TBTarjeta.Copy
        ' The paga-con choice is passed only while its radio group is visible; otherwise the
        ' dialog gets an empty string.
        If rgPagaCon.Visible Then
            Forma_Pago_Venta.flag_pagaCon = rgPagaCon.EditValue
        Else
            Forma_Pago_Venta.flag_pagaCon = ""
        End If

        ' #12:00:00 AM# is the default Date value, so this test means a pickup date has been set.
        ' A separation needs both the flag and a date.
        If Flag_Dinero_Sep = True And Fecha_Recojo_Sep <> #12:00:00 AM# Then Forma_Pago_Venta.Flag_Separacion = True

        ' Looks up the series for the branch in the idsucursal setting, keyed by Codigo_Documento
        ' rather than by Cod_Doc.
        BESerie = Documento_Serie_BL.buscarSeriePorDocumento(Codigo_Documento, "idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'")

        ' When flag_numerador_caja is "N", a series number of 0 stops the payment before the
        ' dialog opens. With any other setting the number is not checked and only the print type
        ' is read. ValidaImpresion becomes True only when Tipo_impresion is "P".
        If ConfigurationManager.AppSettings("flag_numerador_caja") = "N" Then
            If BESerie.NumeroSerie = 0 Then
                AlertControl1.Show(Me, "Denegado", "No se encontro ninguna Serie para el documento seleccionado, no puede continuar.", My.Resources.problema)
                Exit Sub
            Else
                ValidaImpresion = IIf(BESerie.Tipo_impresion = "P", True, False)
            End If
        Else
            ValidaImpresion = IIf(BESerie.Tipo_impresion = "P", True, False)
        End If
        Forma_Pago_Venta.PreImpreso = ValidaImpresion

        Forma_Pago_Venta.ShowDialog()
        If Forma_Pago_Venta.Tag = "1" Then
            SPago = Forma_Pago_Venta.SPago
            SCambio = Forma_Pago_Venta.SCambio
            P_Efectivo = Forma_Pago_Venta.P_Efectivo
            ' The dialog's table replaces the form's reference, so the save step reads the lines
            ' the user entered.
            Tabla_FPV = Forma_Pago_Venta.Tabla_FPV
            flagPreImpreso = Forma_Pago_Venta.PreImpreso

            If Flag_Dinero_Sep = True And Fecha_Recojo_Sep <> #12:00:00 AM# Then
                Separacion_Grabar_Cabecera(Cod_Doc)
            Else
                ' An empty Cod_Doc saves without validation and with the default argument. Every
                ' other listed code must first pass Validar_Documento and is then saved with
                ' False. A code matching none of the branches saves nothing.
                If Cod_Doc = "" Then
                    Grabar_Documento_Venta()
                ElseIf Cod_Doc = "001" Then
                    If Validar_Documento("001") = True Then
                        Grabar_Documento_Venta(False)
                    End If
                ElseIf Cod_Doc = "002" Then
                    If Validar_Documento("002") = True Then
                        Grabar_Documento_Venta(False)
                    End If
                ElseIf Cod_Doc = "067" Then
                    If Validar_Documento("067") = True Then
                        Grabar_Documento_Venta(False)
                    End If
                ElseIf Cod_Doc = "068" Then
                    If Validar_Documento("068") = True Then
                        Grabar_Documento_Venta(False)
                    End If
                ElseIf Cod_Doc = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                    If Validar_Documento(ConfigurationManager.AppSettings("doc_ticket_boleta")) = True Then
                        Grabar_Documento_Venta(False)
                    End If
                ElseIf Cod_Doc = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                    If Validar_Documento(ConfigurationManager.AppSettings("doc_ticket_factura")) = True Then
                        Grabar_Documento_Venta(False)
                    End If
                ElseIf Cod_Doc = ConfigurationManager.AppSettings("codigo_notaventa") Then
                    If Validar_Documento(ConfigurationManager.AppSettings("codigo_notaventa")) = True Then
                        Grabar_Documento_Venta(False)
                    End If
                End If
            End If

        Else
            ' A cancelled dialog keeps the sale loaded and only resets the product panel.
            Validar_Panel_Producto(False)
        End If
        End Using
    End Sub

    ''' <summary>
    ''' Concesionario payment path: checks the series, then asks for the ticket's register and
    ''' transaction numbers plus the customer and seller. It reloads the customer's billing data and
    ''' builds one payment row for the full importe_total, with no change and no cash. It then saves
    ''' the same way Forma_Pago_Venta does; cancelling, or failing document validation, clears the
    ''' form.
    ''' </summary>
    Sub Forma_Pago_Venta_Concesionario(ByVal Cod_Doc As String, ByVal idticket As Integer, ByVal importe_total As Decimal)
        Dim _flag_Concesionario As Boolean

        Actualizar_Labels()

        Dim Datos_Tortevex As New TicketRecaudacionDatosTortevex
        _flag_Concesionario = False


        Datos_Tortevex.idpersona = Aux_Codigo
        Datos_Tortevex.idvendedor = Vend_Codigo
        Datos_Tortevex.idticket = idticket

        ' Same series check as in Forma_Pago_Venta; a missing series exits before the ticket
        ' dialog opens.
        BESerie = Documento_Serie_BL.buscarSeriePorDocumento(Codigo_Documento, "idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'")
        If ConfigurationManager.AppSettings("flag_numerador_caja") = "N" Then
            If BESerie.NumeroSerie = 0 Then
                AlertControl1.Show(Me, "Denegado", "No se encontro ninguna Serie para el documento seleccionado, no puede continuar.", My.Resources.problema)
                Exit Sub
            Else
                ValidaImpresion = IIf(BESerie.Tipo_impresion = "P", True, False)
            End If
        Else
            ValidaImpresion = IIf(BESerie.Tipo_impresion = "P", True, False)
        End If
        Datos_Tortevex.ShowDialog()
        If Datos_Tortevex.Tag = "1" Then

            NRO_CAJA_TORTEVEX = Datos_Tortevex.txtNroCaja.EditValue
            NRO_TRX_TORTEVEX = Datos_Tortevex.txtNroTrx.EditValue
            ' The customer picked in the dialog replaces Aux_Codigo before the billing data is
            ' fetched, so the Aux_ fields below describe that customer.
            Aux_Codigo = Datos_Tortevex.bus_cliente.Codigo
            ClienteFacturacion = BLTicketRecaudacion.TraerPersonaFacturacion(Aux_Codigo)
            ' Each row overwrites the same fields, so with several rows the last one wins. With no
            ' rows, the Aux_ fields keep their previous values.
            For Each _row As DataRow In ClienteFacturacion.Rows
                Aux_Desc = _row.Item("PERSONA")
                Aux_Identidad = _row.Item("NUMERO_IDENTIDAD")
                Aux_Tipo_Identidad = _row.Item("TIPO_IDENTIDAD")
                Aux_Telefono = _row.Item("TELEFONO")
                Aux_Direccion = _row.Item("DIRECCION")
                Aux_EMail = _row.Item("EMAIL1")
                Aux_Tipo_Identidad_SUNAT = _row.Item("CODIGO_SUNAT")
            Next


            ' Validation runs after the customer data is loaded. On failure the form is cleared
            ' and the seller chosen in the dialog is not applied.
            If Not Validar_Documento_Concesionario(Cod_Doc) Then
                Limpiar()
                Exit Sub
            End If
            Vend_Codigo = Datos_Tortevex.bus_vendedor.Codigo

            '' PROCEDIMIENTO OK
            SPago = importe_total
            ' Paid amount equals the ticket total, so change and cash are zero. For example, a
            ' 150.00 ticket records 150.00 paid, 0 change and 0 in cash.
            SCambio = 0
            P_Efectivo = 0


            Dim Pago_Concesionario As DataRow
            ' Emptied so that the single row built below is the only payment line.
            Tabla_FPV.Clear()
            Pago_Concesionario = Tabla_FPV.NewRow

            ' The sequence number is one past the rows already in Tabla_FPV. The table was
            ' cleared above, so this row is the first one.
            Pago_Concesionario.Item("movimiento") = Tabla_FPV.Rows.Count + 1
            ' Fixed payment-method and currency codes, with description texts built from the
            ' moneda_mn setting.
            Pago_Concesionario.Item("codigo_forma_pagoventa") = "014"
            Pago_Concesionario.Item("codigo_moneda") = "01"
            Pago_Concesionario.Item("forma_pagoventa") = "CONCESIONARIO " & ConfigurationManager.AppSettings("moneda_mn")
            Pago_Concesionario.Item("abreviado") = "CONCESIONARIO " & ConfigurationManager.AppSettings("moneda_mn")
            Pago_Concesionario.Item("importe_total") = importe_total
            Pago_Concesionario.Item("importe") = importe_total
            Pago_Concesionario.Item("nc_documento") = ""
            ' The credit-note and gift-card columns get empty, zero or DBNull values because this
            ' row is neither kind of payment.
            Pago_Concesionario.Item("nc_fecha") = DBNull.Value
            Pago_Concesionario.Item("nc_importe_total") = 0.0
            Pago_Concesionario.Item("nc_saldo") = 0.0
            Pago_Concesionario.Item("nc_diferencia") = 0.0
            Pago_Concesionario.Item("nc_origen") = ""
            Pago_Concesionario.Item("codigo_movimiento_caja_ref") = 0
            Pago_Concesionario.Item("codigo_transaccion_ref") = 0
            Pago_Concesionario.Item("flag_nc_otro_pos") = "N"
            Pago_Concesionario.Item("gift_card") = ""
            Pago_Concesionario.Item("gift_fecha") = DBNull.Value
            Pago_Concesionario.Item("gift_importe_total") = 0.0
            Pago_Concesionario.Item("gift_saldo") = 0.0
            Pago_Concesionario.Item("gift_diferencia") = 0.0
            Pago_Concesionario.Item("tarjeta_cuotas") = 0
            ' The "N" flags mark the row as not credit, cheque, staff sale, gift card or voucher.
            Pago_Concesionario.Item("flag_credito") = "N"
            Pago_Concesionario.Item("flag_cheque") = "N"
            Pago_Concesionario.Item("flag_venta_personal") = "N"
            Pago_Concesionario.Item("flag_gift_card") = "N"
            Pago_Concesionario.Item("flag_vale") = "N"
            ' Taken from the same tipo_cambio_pos setting that Forma_Pago_Venta passes to its
            ' payment dialog.
            Pago_Concesionario.Item("tipo_cambio") = ConfigurationManager.AppSettings("tipo_cambio_pos")
            Tabla_FPV.Rows.Add(Pago_Concesionario)

            If Flag_Dinero_Sep = True And Fecha_Recojo_Sep <> #12:00:00 AM# Then
                Separacion_Grabar_Cabecera(Cod_Doc)
            Else
                ' On this path ValidaImpresion is forced to True for the empty code and for "001"
                ' and "002", overriding the series print type. The other codes keep the value
                ' derived from the series.
                If Cod_Doc = "" Then
                    ValidaImpresion = True
                    Grabar_Documento_Venta()
                ElseIf Cod_Doc = "001" Then
                    If Validar_Documento("001") = True Then
                        ValidaImpresion = True
                        Grabar_Documento_Venta(False)
                    End If
                ElseIf Cod_Doc = "002" Then
                    If Validar_Documento("002") = True Then
                        ValidaImpresion = True
                        Grabar_Documento_Venta(False)
                    End If
                ElseIf Cod_Doc = "067" Then
                    If Validar_Documento("067") = True Then
                        Grabar_Documento_Venta(False)
                    End If
                ElseIf Cod_Doc = "068" Then
                    If Validar_Documento("068") = True Then
                        Grabar_Documento_Venta(False)
                    End If
                ElseIf Cod_Doc = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                    If Validar_Documento(ConfigurationManager.AppSettings("doc_ticket_boleta")) = True Then
                        Grabar_Documento_Venta(False)
                    End If
                ElseIf Cod_Doc = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                    If Validar_Documento(ConfigurationManager.AppSettings("doc_ticket_factura")) = True Then
                        Grabar_Documento_Venta(False)
                    End If
                ElseIf Cod_Doc = ConfigurationManager.AppSettings("doc_notaventa") Then
                    If Validar_Documento(ConfigurationManager.AppSettings("doc_notaventa")) = True Then
                        Grabar_Documento_Venta(False)
                    End If
                End If
            End If
        Else
            ' Cancelling the ticket dialog clears the whole sale, whereas Forma_Pago_Venta keeps
            ' it loaded.
            Limpiar()
            Validar_Panel_Producto(False)
        End If
    End Sub

    ''' <summary>
    ''' Reads the payments not yet sent through Documento_Caja_BL.ListarNoEnviados and posts each
    ''' one as a single detail through Gift_Card_Sede_Central_BL.Nuevo_Detalle.
    ''' </summary>
    Sub Enviar_PagoGiftCard_Central()
        ' One Try covers the whole loop, so an error stops at the failing row and the rows after
        ' it are not posted in this call.
        Try
            Tb_PagoGiftCard = Documento_Caja_BL.ListarNoEnviados()
            If Tb_PagoGiftCard.Rows.Count > 0 Then
                For Each row As DataRow In Tb_PagoGiftCard.Rows

                    ' BEGiftCard is reused for every row. Its card number and Detalles list are
                    ' replaced on each pass, so each call carries only that row's detail.
                    BEGiftCard.Gift_Card = row.Item("gift_card")
                    Dim Detalles As New List(Of Gift_Card_Sede_Central_BE.DetalleBE)
                    Dim Detalle_Gift As New Gift_Card_Sede_Central_BE.DetalleBE
                    Detalle_Gift.Fecha = row.Item("fecha")
                    Detalle_Gift.Codigo_Gift = 0
                    Detalle_Gift.Codigo_Punto_Emision = ConfigurationManager.AppSettings("punto_emision_central")
                    Detalle_Gift.DocRefer = row.Item("documento")
                    Detalle_Gift.Beneficiario = row.Item("auxiliar")
                    Detalle_Gift.Codigo_Movimiento_Caja = row.Item("codigo_movimiento_caja")
                    Detalle_Gift.Codigo_Moneda = row.Item("codigo_moneda")
                    Detalle_Gift.Importe = row.Item("importe_total")
                    ' Factor -1 and state "12" are the same for every detail, and Codigo_Gift is
                    ' left at 0.
                    Detalle_Gift.Factor = -1
                    Detalle_Gift.Codigo_Estado = "12"
                    Detalles.Add(Detalle_Gift)
                    BEGiftCard.Detalles = Detalles
                    Gift_Card_Sede_Central_BL.Nuevo_Detalle(BEGiftCard, True)
                Next
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Requires a real customer. While Aux_Codigo still equals the default from
    ''' codigo_auxiliar_pos, it shows an error, checks the customer button and opens the customer
    ''' panel instead.
    ''' </summary>
    Public Sub Separacion_Listar()
        Try
            If Not Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
                Dim Listar_Separaciones As New SeparacionListar
                Listar_Separaciones.Codigo_Auxiliar = Aux_Codigo
                Listar_Separaciones.ShowDialog()
                If Listar_Separaciones.Tag = "1" Then
                    Tabla.Rows.Clear()
                    Codigo_Movimiento_Sep = Listar_Separaciones.IdRegistro
                    ' Tabla is replaced by the separation's saved details, and Actualizar then
                    ' runs once per product code to recompute each line.
                    Tabla = Documento_Separacion_BL.Listar_Todos_Detalles(Codigo_Movimiento_Sep)

                    For Each row As DataRow In Tabla.Rows
                        Actualizar(row.Item("codigo_producto"))
                    Next
                    ' AcceptChanges marks the reloaded and recomputed rows as unchanged, so they
                    ' do not read as pending edits.
                    Tabla.AcceptChanges()

                    Actualizar_Labels()
                    ' Rebinding is needed because Tabla now refers to a new table, not the one the
                    ' grid was bound to.
                    GridControl1.DataSource = Tabla
                    GridView2.BestFitColumns()
                    Validar_Panel_Producto(False)
                Else
                    Validar_Panel_Producto(False)

                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado nigun cliente", "error", My.Resources.problema)
                btnCliente.Checked = True
                Validar_Panel_Producto(True, 3)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Restores a temporarily held sale chosen in the recovery dialog. The focused row's
    ''' hora_reserva and glosa_reserva serve as the key.
    ''' </summary>
    Public Sub Detalle_Listar()
        Try
            Dim Listar_Detalle_Temporal As New VentaRapidaRecuperarDetalle
            Listar_Detalle_Temporal.ShowDialog()
            If Listar_Detalle_Temporal.Tag = "1" Then
                Tabla.Rows.Clear()
                Tabla = DocumentoVenta_BL.Listar_Todos_Detalles_Temporal(Listar_Detalle_Temporal.GridView2.GetFocusedRowCellValue("hora_reserva"), Listar_Detalle_Temporal.GridView2.GetFocusedRowCellValue("glosa_reserva"))
                ' porc_descuento_editado is 0 only while Actualizar runs over the loaded rows, and
                ' is set back to -1 afterwards.
                porc_descuento_editado = 0
                For Each row As DataRow In Tabla.Rows
                    Actualizar(row.Item("codigo_producto"))
                Next
                porc_descuento_editado = -1

                Tabla.AcceptChanges()
                Actualizar_Labels()
                GridControl1.DataSource = Tabla
                GridView2.BestFitColumns()
                Validar_Panel_Producto(False)
            Else
                Validar_Panel_Producto(False)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' With the default customer, the editor opens empty and its Id_Registro is taken however the
    ''' editor closes. For an existing customer, the editor opens on that record and the id is
    ''' applied only when Tag is 1.
    ''' </summary>
    Public Sub Cliente()
        If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
            Dim Man_Clientes As New Man_Cliente_Edit
            Man_Clientes.ventaRapida = True
            Man_Clientes.IdModulo = IdModulo
            Man_Clientes.Height = 340
            Man_Clientes.ShowDialog()
            ' Assigning busGeneral.Codigo sets the customer on the form's search control.
            busGeneral.Codigo = Man_Clientes.Id_Registro
        Else
            Dim Man_Clientes As New Man_Cliente_Edit
            Man_Clientes.Id_Registro = Aux_Codigo
            Man_Clientes.ventaRapida = True
            Man_Clientes.IdModulo = IdModulo
            Man_Clientes.Height = 340
            Man_Clientes.ShowDialog()
            If Man_Clientes.Tag = 1 Then
                busGeneral.Codigo = Man_Clientes.Id_Registro
            End If
        End If
    End Sub

    Public Sub validar_usuario()
        Try

            ' Each IIf turns an access check into Visible, or into Always or Never for bar items.
            chkPrecioDistribuidor.Visible = IIf(UsuarioBL.EsAccesible(General.ePrograma.Precio_Distribuidor, Definiciones.eTipoAcceso.Ver), True, False)
            btnPorcDescuento.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.PorcDescuento, Definiciones.eTipoAcceso.Ver), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            btnCupon.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Cupon_Descuento_PF, Definiciones.eTipoAcceso.Ver), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            ' This later assignment leaves btnPorcDescuento hidden, whatever the access check
            ' above set.
            btnPorcDescuento.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
