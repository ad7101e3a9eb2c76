' Loads an existing sales document from local storage into this edit form, decides which controls
' and print buttons are available, runs the payment-method dialog and checks the customer's
' identity before the document is saved again. Inicio is the entry point: it reads settings, sets
' which fields can be edited from _Grabar_Cambio, loads the payment rows into Tabla_FPV and then
' calls Cargar. Cargar fills the header, the detail grids and the many *_Back fields that keep the
' loaded values. Forma_Pago_Venta passes Tabla_FPV and the totals to the payment dialog and, when
' it is confirmed, calls Grabar_Documento_Venta. Validar_Documento applies the per-document-type
' customer rules.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports System.Configuration


Partial Public Class VentaRapidaRetailEditLocal
    Inherits DevExpress.XtraEditors.XtraForm



    Public Sub Inicio()
        Try
            Dim Flag_Reimpresion_POS As String = ConfigurationManager.AppSettings("flag_reimprimir_pos")
            If Flag_Reimpresion_POS = "S" Then
                btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If

            ' Starting exchange rate from settings; Cargar overwrites it with the document's own
            ' rate, so this value remains only if Cargar fails before that assignment.
            Tipo_Cambio_Back = CDec(ConfigurationManager.AppSettings("tipo_cambio_pos"))
            Dim logo_comercial As String = ConfigurationManager.AppSettings("ruta_logocomercial_pos")
            If logo_comercial = "" Then
            Else
            End If
            ' Customer, seller, series, number and date are opened or locked together here. Cargar
            ' then narrows series, number and date to manual documents, and personaliza may reopen
            ' the date.
            If _Grabar_Cambio = True Then
                btnCliente.Enabled = True
                btnVendedor.Enabled = True
                busGeneral.Enabled = True
                txtSerie.Enabled = True
                txtSerie_TouchPanel.Enabled = True
                txtNroCorrelativo.Enabled = True
                txtNroCorrelativo_TouchPanel.Enabled = True
                deFecha.Enabled = True
            Else
                btnCliente.Enabled = False
                btnVendedor.Enabled = False
                busGeneral.Enabled = False
                txtSerie.Enabled = False
                txtSerie_TouchPanel.Enabled = False
                txtNroCorrelativo.Enabled = False
                txtNroCorrelativo_TouchPanel.Enabled = False
                deFecha.Enabled = False
            End If
            ' Tabla_FPV must be loaded before Cargar runs, because Cargar copies it into
            ' Tabla_FPV_Back and rewrites its nc_ columns.
            Tabla_FPV = DocumentoVenta_BL.Listar_Todos_MovimientosLocal("2", _Codigo_Movimiento_Caja, DateTime.MinValue, DateTime.MinValue)
            btnVistaPrevia.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ' The first matching document code wins. Manual documents get preview, while ticket
            ' documents and codes 067/068 get print. The doc_notaventa case matches only so that
            ' both buttons stay hidden.
            Select Case Codigo_documento
                Case ConfigurationManager.AppSettings("doc_factura_manual")
                    btnVistaPrevia.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Case ConfigurationManager.AppSettings("doc_boleta_manual")
                    btnVistaPrevia.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Case ConfigurationManager.AppSettings("doc_notacredito_manual")
                    btnVistaPrevia.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

                Case ConfigurationManager.AppSettings("doc_ticket_factura")
                    btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Case ConfigurationManager.AppSettings("doc_ticket_boleta")
                    btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Case ConfigurationManager.AppSettings("doc_ticket_notacredito")
                    btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Case ConfigurationManager.AppSettings("doc_notaventa")
                Case "067", "068"
                    btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            End Select

            ' Order matters: Cargar fills the fields before the panel and user checks run, and
            ' personaliza runs last so its date enabling is not undone.
            Validar_TouchPanel()
            Cargar()
            Validar_Panel_Producto(False, 0)
            validar_usuario()
            personaliza()
            Dim objBL As ValeAutomatico_BL = New ValeAutomatico_BL
            ' CInt throws if idsucursal is missing or not numeric; the Catch below reports it, and
            ' the vouchers table is then not loaded.
            TBValesAutomaticos = objBL.ValesAutomaticosVigentes(CInt(ConfigurationManager.AppSettings("idsucursal")))
        Catch ex As Exception
            ' Any exception stops the remaining setup steps and shows the exception message in the
            ' alert.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' For credentials 135 and 2, the date field is enabled even when Inicio or Cargar locked it.
    ''' Other credentials leave it as it is.
    ''' </summary>
    Public Sub personaliza()

        Select Case CredencialSistema

            Case CType(135, eCredencial)

                deFecha.Enabled = True

            Case CType(2, eCredencial)

                deFecha.Enabled = True

        End Select


    End Sub

    Sub Cargar()
        Try
            BE = DocumentoVenta_BL.ObtenerCabeceraLocal(_Codigo_Movimiento_Caja, "")

            Codigo_Documento_Back = BE.Codigo_Documento

            Dim BEPersona As New Persona_BE
            ' The customer's identity type is kept in Aux_Tipo_Identidad, which Validar_Documento
            ' uses for the factura and boleta rules.
            BEPersona = Persona_BL.Obtener3Local(BE.Idpersona)
            Aux_direccion = BEPersona.Direccion
            Aux_Tipo_Identidad = BEPersona.Tipo_Identidad

            ' Series 1 and number 245 give "001-000245".
            Documento_Back = BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("000000")



            ' Manual documents read their series record. Other documents copy only the
            ' abbreviation into the existing BESerie, so BESerie must already be an object here.
            If BE.Flag_DocManual = "S" Then
                BESerie = Documento_Serie_BL.traerSerieLocal(BE.Codigo_Documento, BE.Numero_Serie, 0)
            Else

                BEDocumento = Documento_BL.ObtenerLocal(BE.Codigo_Documento)
                BESerie.Abreviado = BEDocumento.Abreviado

            End If



            ' The first matching code sets the caption, and any code not listed is captioned as a
            ' Nota de Venta.
            If Codigo_Documento_Back = "001" Then
                lbDocumento.Caption = "Factura Nº " & Documento_Back

            ElseIf Codigo_Documento_Back = "002" Then
                lbDocumento.Caption = "Boleta de Venta Nº " & Documento_Back

            ElseIf Codigo_Documento_Back = "003" Then
                lbDocumento.Caption = "Nota de Credito Nº " & Documento_Back

            ElseIf Codigo_Documento_Back = ConfigurationManager.AppSettings("doc_ticket_factura") Then
                lbDocumento.Caption = "Ticket Factura Nº " & Documento_Back

            ElseIf Codigo_Documento_Back = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                lbDocumento.Caption = "Ticket Boleta Nº " & Documento_Back

            ElseIf Codigo_Documento_Back = ConfigurationManager.AppSettings("doc_ticket_notacredito") Then
                lbDocumento.Caption = "Ticket Nota de Credito Nº " & Documento_Back
            ElseIf Codigo_Documento_Back = "067" Then
                lbDocumento.Caption = "Comprobante Factura Nº " & Documento_Back
            ElseIf Codigo_Documento_Back = "068" Then
                lbDocumento.Caption = "Comprobante Boleta Nº " & Documento_Back
            ElseIf Codigo_Documento_Back = "069" Then
                lbDocumento.Caption = "Comprobante Nota de Crédito Nº " & Documento_Back
            Else
                lbDocumento.Caption = "Nota de Venta Nº " & Documento_Back
            End If


            ' The setting text is converted to Boolean, so it must read True or False; other text
            ' throws and is caught below. Touch fields take the raw numbers, while the standard
            ' fields take the zero-padded text.
            If ConfigurationManager.AppSettings("flag_touch_panel") Then
                txtSerie_TouchPanel.EditValue = BE.Numero_Serie
                txtNroCorrelativo_TouchPanel.EditValue = BE.Numero_Documento
            Else
                txtSerie.EditValue = BE.Numero_Serie.ToString("000")
                txtNroCorrelativo.EditValue = BE.Numero_Documento.ToString("000000")
            End If

            Fecha_Back = BE.Fecha
            deFecha.EditValue = BE.Fecha
            Flag_OtroLocal_Back = BE.Flag_OtroLocal
            Flag_DocManual_Back = BE.Flag_DocManual


            If _Grabar_Cambio = True Then


                ' While editing is allowed, only manual documents may change series, number and
                ' date; system-numbered documents keep theirs.
                If BE.Flag_DocManual = "S" Then

                    txtSerie.Enabled = True
                    txtSerie_TouchPanel.Enabled = True
                    txtNroCorrelativo.Enabled = True
                    txtNroCorrelativo_TouchPanel.Enabled = True
                    deFecha.Enabled = True

                Else

                    txtSerie.Enabled = False
                    txtSerie_TouchPanel.Enabled = False
                    txtNroCorrelativo.Enabled = False
                    txtNroCorrelativo_TouchPanel.Enabled = False
                    deFecha.Enabled = False

                End If

            End If

            Codigo_Moneda_Back = BE.Codigo_Moneda
            ' State "05" marks an annulled document; Forma_Pago_Venta refuses to save it again.
            If BE.Codigo_Estado = "05" Then
                lbEstado.Caption = "ANULADO " & BE.Motivo_Anulacion
            End If
            Codigo_Estado_Back = BE.Codigo_Estado
            Motivo_Anulacion_Back = BE.Motivo_Anulacion

            Dim cuenta_banco_seleccionado As Integer = 0
            Dim row As DataRow
            ' Single quotes in the account are doubled so they cannot end the filter string early.
            TablaCaja = Cuenta_Banco_BL.Lista_CBLocal("cuenta_banco='" & Replace(BE.Cuenta_Banco, "'", "''") & "'")

            ' Rows are numbered 1..n in "indice". The next loop picks the row matching both bank
            ' code and account, and ItemIndex is that number minus one. With three rows and a
            ' match on the second, ItemIndex is 1. With no match the count n stays, so row n-1 is
            ' chosen; an empty table gives -1.
            For Each row In TablaCaja.Rows
                cuenta_banco_seleccionado += 1
                row("indice") = cuenta_banco_seleccionado
            Next
            cbCaja.Properties.DataSource = TablaCaja

            For Each row In TablaCaja.Rows
                If row("codigo_banco") = BE.Codigo_Banco And row("cuenta_banco") = BE.Cuenta_Banco Then
                    cuenta_banco_seleccionado = row("indice")
                    Exit For
                End If
            Next
            cbCaja.ItemIndex = cuenta_banco_seleccionado - 1


            Aux_Codigo_Back = BE.Idpersona
            Aux_Codigo = BE.Idpersona

            If BE.Nombre = "" Then ' ES AUXILIAR SE ESTA VOLVIENDO A EDITAR 
                busGeneral.Codigo = BE.Idpersona
            Else
                Aux_Desc = BE.Nombre
                Aux_Identidad = BE.Identidad
            End If
            ' The *_Back fields hold the values as loaded, kept apart from the Aux_ fields that
            ' the user can change.
            Aux_Desc_Back = BE.Nombre
            Aux_Identidad_Back = BE.Identidad
            DockPanel2.Text = Aux_Desc

            Vend_Codigo_Back = BE.Idvendedor

            Codigo_Movimiento_Caja_Ref_Back = BE.Codigo_Movimiento_Caja_Ref
            Codigo_Transaccion_Ref_Back = BE.Codigo_Transaccion_Ref
            Tipo_Cambio_Back = BE.Tipo_Cambio
            txtDscto.EditValue = BE.Porc_descuento
            IGV_Back = BE.Porc_impuesto
            IGV_Adelantado_Back = BE.IGV_Adelantado
            Importe_SubTotal_Back = BE.Importe_SubTotal
            Importe_Impuesto_Back = BE.Importe_Impuesto
            Importe_Descuento_Back = BE.Importe_Descuento
            Importe_Total_Back = BE.Importe_Total
            Importe_ACuenta_Back = BE.Importe_ACuenta
            Flag_Adelanto_Back = BE.Flag_Adelanto
            Flag_Venta_Personal_Back = BE.Flag_Venta_Personal
            Flag_Enviado_Back = BE.Flag_Enviado
            Flag_Delivery_Back = BE.Flag_Delivery


            Codigo_Transaccion_Back = BE.Idtransaccion

            Codigo_Gift_Back = BE.Codigo_Gift

            Documento_Ref_Back = BE.Documento_Ref
            fecha_doc_referencia = BE.documento_Ref_fecha

            Nombre_Vendedor = BE.Nombre_Vendedor

            ConfigurationManager.AppSettings.Set("IsMatricial", BE.flag_matricial)

            Tabla = DocumentoVenta_BL.Listar_Todos_DetallesLocal(_Codigo_Movimiento_Caja)

            TablaDescuento = DocumentoVenta_BL.Listar_Todos_Detalles_DescuentosLocal(_Codigo_Movimiento_Caja)

            GridControl1.DataSource = Tabla
            GridView2.BestFitColumns()

            ' The copy is taken before the loop below, so Tabla_FPV_Back keeps the nc_ values as
            ' loaded.
            Tabla_FPV_Back = Tabla_FPV.Copy

            Dim Row_Tabla_FPV As DataRow
            ' Each payment row is given the current S_Total as its credit-note total and a zero
            ' balance. AcceptChanges then marks these edits as unchanged, so they do not show as
            ' pending changes.
            For Each Row_Tabla_FPV In Tabla_FPV.Rows
                Row_Tabla_FPV("nc_importe_total") = S_Total
                Row_Tabla_FPV("nc_saldo") = 0.0
            Next
            Tabla_FPV.AcceptChanges()

            Actualizar_Labels()


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' Refreshes the totals, removes the '000' payment rows, and opens the payment dialog. A
    ''' confirmed dialog leads to a save; a cancelled one returns to the default panel.
    ''' </summary>
    Public Sub Forma_Pago_Venta()
        Try
            Actualizar_Labels()


            Dim Fila_Elim() As DataRow
            ' Delete only marks these rows; the AcceptChanges that follows removes them from the
            ' table before it is handed to the dialog.
            Fila_Elim = Tabla_FPV.Select("codigo_forma_pagoventa='000'")

            For Each lFila In Fila_Elim

                lFila.Delete()

            Next
            Tabla_FPV.AcceptChanges()


            Using objForma_Pago_Edit As New VentaRapidaRetailFormaPago

            objForma_Pago_Edit.Cambiar_FPV = _Cambiar_FPV
            objForma_Pago_Edit.Flag_Venta_Rapida = False
            objForma_Pago_Edit.S_Total = S_Total
            objForma_Pago_Edit.Tipo_Cambio = Tipo_Cambio_Back
            objForma_Pago_Edit.D_Total = D_Total
            objForma_Pago_Edit.Codigo_Auxiliar = Aux_Codigo
            objForma_Pago_Edit.guardar_cambio = Grabar_Cambio
            objForma_Pago_Edit.Estado_Caja = Estado_Caja
            ' The customer code is passed as the staff code only for staff sales; other sales pass
            ' 0.
            If Flag_Venta_Personal_Back = "S" Then
                objForma_Pago_Edit.Personal_Codigo = Aux_Codigo
            Else
                objForma_Pago_Edit.Personal_Codigo = 0
            End If

            ' The dialog receives this same table object, and the table it returns replaces
            ' Tabla_FPV after confirmation.
            objForma_Pago_Edit.Tabla_FPV = Tabla_FPV
            objForma_Pago_Edit.PreImpreso = False
            objForma_Pago_Edit.TBTarjeta = TBTarjeta


            objForma_Pago_Edit.ShowDialog()


            ' Tag "1" means the dialog was confirmed. Any other value, including a closed window,
            ' takes the Else path.
            If objForma_Pago_Edit.Tag = "1" Then

                ' The annulled check runs after the dialog. Exit Sub leaves without saving, and
                ' the Using block still disposes the dialog.
                If BE.Codigo_Estado = "05" Then
                    AlertControl1.Show(Me, "Denegado", "No puede volver a guardar un documentos ANULADO.", "", My.Resources.problema)
                    Exit Sub
                End If

                SPago = objForma_Pago_Edit.SPago
                SCambio = objForma_Pago_Edit.SCambio
                P_Efectivo = objForma_Pago_Edit.P_Efectivo
                Tabla_FPV = objForma_Pago_Edit.Tabla_FPV

                ' Grabar_Documento_Venta is called only after SPago, SCambio, P_Efectivo and
                ' Tabla_FPV hold the dialog's results.
                Grabar_Documento_Venta()


            Else

                Validar_Panel_Producto(False, 0)

            End If
            End Using
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' Returns False at the first failed rule after showing an alert, and usually opens the
    ''' customer panel (Validar_Panel_Producto(True, 3)) so the user can correct it.
    ''' </summary>
    Public Function Validar_Documento() As Boolean

        If Flag_DocManual_Back = "S" Then

            If ConfigurationManager.AppSettings("flag_touch_panel") Then

            Else

            End If


            ' For a manual document, BE holding another movement code with a date set means that
            ' number is already registered, and the alert shows that date.
            If Not BE.Codigo_Movimiento_Caja = Codigo_Movimiento_Caja Then
                If Not BE.Fecha = Nothing Then
                    AlertControl1.Show(Me, "Error", "El Nº de Doc. Manual ya fue registrado el " & BE.Fecha, "error", My.Resources.problema)
                    Return False
                End If
            End If
        End If

        ' A factura needs a customer other than the default POS customer, and that customer's
        ' identity type must be "01".
        If Codigo_Documento_Back = "001" Then

            If Aux_Codigo = CDbl(ConfigurationManager.AppSettings("codigo_auxiliar_pos")) Then
                AlertControl1.Show(Me, "Error", "Elija el Cliente", "error", My.Resources.problema)
                btnCliente.Checked = True
                Validar_Panel_Producto(True, 3)

                Return False
            End If

            If Aux_Tipo_Identidad <> "01" Then
                AlertControl1.Show(Me, "Error", "Para la Factura el Cliente debe tener R.U.C.", "error", My.Resources.problema)
                btnCliente.Checked = True
                Validar_Panel_Producto(True, 3)

                Return False
            End If

        ElseIf Codigo_Documento_Back = "002" Or Codigo_Documento_Back = "003" Then

            ' A boleta accepts identity types "02" and "03". A nota de credito skips this check
            ' but is still subject to the amount threshold below.
            If Codigo_Documento_Back = "002" Then
                If Aux_Tipo_Identidad <> "02" And Aux_Tipo_Identidad <> "03" Then
                    AlertControl1.Show(Me, "Error", "Para la Boleta el Cliente debe tener DNI o R.U.T", "error", My.Resources.problema)
                    btnCliente.Checked = True
                    Validar_Panel_Producto(True, 3)
                    Return False
                End If
            End If

            ' Totals are refreshed so that S_Total is current before it is compared with the
            ' threshold.
            Actualizar_Labels()

            If ConfigurationManager.AppSettings("flag_doc_obligatorio_pos") = "S" Then

                ' The setting text is converted to a number for the comparison. With a threshold
                ' of 700, a total of 750 goes through the checks, while a total of exactly 700
                ' does not.
                If S_Total > ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then

                    ' The default POS customer has its identity cleared, so above the threshold it
                    ' must go through the identity prompt below.
                    If Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos") Then
                        Aux_Identidad = ""
                    End If
                    If Aux_Tipo_Identidad = "01" Then
                        AlertControl1.Show(Me, "Error", "Para la Boleta el Cliente debe tener DNI. o R.U.T", "error", My.Resources.problema)
                        btnCliente.Checked = True
                        Validar_Panel_Producto(True, 3)
                        Return False
                    End If

                    If Aux_Identidad = "" Then
                        If Codigo_Documento_Back = "002" Then
                            AlertControl1.Show(Me, "Error", "Para la Boleta con monto mayor a S/ " & Format(ConfigurationManager.AppSettings("importe_doc_obligatorio_pos"), "n") & " el cliente debe tener Nro. Identidad", "error", My.Resources.problema)
                        ElseIf Codigo_Documento_Back = "003" Then
                            AlertControl1.Show(Me, "Error", "Para la Nota de Credito con monto mayor a S/ " & Format(ConfigurationManager.AppSettings("importe_doc_obligatorio_pos"), "n") & " el cliente debe tener Nro. Identidad", "error", My.Resources.problema)
                        End If

                        ' The dialog collects a name and identity number. A confirmed dialog
                        ' replaces Aux_Desc and Aux_Identidad but leaves Aux_Tipo_Identidad as it
                        ' was; a cancelled one resets the panel and fails validation.
                        Dim ingreso_cliente As New VentaRapidaCliente

                        ingreso_cliente.Auxiliar = Aux_Desc

                        ingreso_cliente.ShowDialog()

                        If ingreso_cliente.Tag = "1" Then
                            Aux_Desc = ingreso_cliente.Auxiliar
                            Aux_Identidad = ingreso_cliente.Numero_Identidad

                        Else
                            Validar_Panel_Producto(False, 0)
                            Return False
                        End If
                    End If
                End If
            End If

        End If
        ' Any other document code reaches here with only the manual-number check applied.
        Return True
    End Function

End Class
