' Loads an existing sale into the retail quick-sale edit form, runs the payment-method dialog
' before saving, and checks the customer against the document type. Inicio sets toolbar visibility
' from app settings and loads the payment rows into Tabla_FPV. It then calls Cargar, which reads
' the header into BE, fills the editors and the grid, and copies the header's original values into
' the many *_Back fields. Forma_Pago_Venta hands the totals and Tabla_FPV to
' VentaRapidaRetailFormaPago and, once confirmed, copies the results back and calls
' Grabar_Documento_Venta. Validar_Documento depends on BE, Codigo_Documento_Back and
' Aux_Tipo_Identidad, which Cargar sets.
Imports System.Drawing.Text
Imports Google.Apis.Drive.v3.Data
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports System.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraBars
Imports Notificaciones
Imports System.Configuration
Imports Configuration = System.Configuration

Partial Class VentaRapidaRetailEdit
    Inherits XtraForm


    ''' <summary>
    ''' Prepares the form for the document in _Codigo_Movimiento_Caja. Tabla_FPV must be loaded
    ''' before Cargar runs, because Cargar copies it and rewrites its rows. Any exception stops the
    ''' remaining steps and only raises the support alert, so the form can be left partly
    ''' initialized.
    ''' </summary>
    Public Sub Inicio()

        Try

            ' Reset on every start, because only document codes "003" and "069" below set it back
            ' to True.
            esNotaCredito = False

            Select Case Configuration.ConfigurationManager.AppSettings.Item("flag_reimprimir_pos")
                Case "S"
                    btnImprimir.Visibility = BarItemVisibility.Always
                Case Else
                    btnImprimir.Visibility = BarItemVisibility.Never
            End Select

            ' CDec throws if the setting is missing or not numeric, which jumps to the catch. This
            ' is only a starting value: Cargar replaces it with the document's own exchange rate.
            Tipo_Cambio_Back = CDec(Configuration.ConfigurationManager.AppSettings.Item("tipo_cambio_pos"))

            ' A missing key returns Nothing, which VB treats as equal to "" in string comparison,
            ' so it also skips the logo. The existence check keeps a bad path from throwing in
            ' Image.FromFile.
            Select Case Configuration.ConfigurationManager.AppSettings.Item("ruta_logocomercial_pos")
                Case ""
                Case Else
                    Dim Existe As Boolean = My.Computer.FileSystem.FileExists(Configuration.ConfigurationManager.AppSettings.Item("ruta_logocomercial_pos"))
                    Select Case Existe
                        Case True
                            peFoto.Image = Image.FromFile(Configuration.ConfigurationManager.AppSettings.Item("ruta_logocomercial_pos"))
                        Case Else
                    End Select
            End Select

            ' Sets the starting editability of the customer, seller, search, series, number and
            ' date controls. When saving is allowed, Cargar later narrows series, number and date
            ' to manual documents only.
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


            Tabla_FPV = DocumentoVenta_BL.Listar_Todos_Movimientos("2", _Codigo_Movimiento_Caja, Nothing, Nothing)

            btnVistaPrevia.Visibility = BarItemVisibility.Never

            btnImprimir.Visibility = BarItemVisibility.Never

            ' VB runs only the first matching Case, top to bottom. So if a configured code equals
            ' "003", "067", "068" or "069", the earlier configured branch handles it. In that case
            ' a code like "003" would not set esNotaCredito.
            Select Case Codigo_documento
                Case Configuration.ConfigurationManager.AppSettings.Item("doc_factura_manual") 'FACTURA
                    btnVistaPrevia.Visibility = BarItemVisibility.Always

                Case Configuration.ConfigurationManager.AppSettings.Item("doc_boleta_manual")
                    btnVistaPrevia.Visibility = BarItemVisibility.Always

                Case Configuration.ConfigurationManager.AppSettings.Item("doc_notacredito_manual") 'NOTA DE CREDITO
                    btnVistaPrevia.Visibility = BarItemVisibility.Always

                Case Configuration.ConfigurationManager.AppSettings.Item("doc_ticket_factura") 'TICKET FACTURA
                    btnImprimir.Visibility = BarItemVisibility.Always

                Case Configuration.ConfigurationManager.AppSettings.Item("doc_ticket_boleta") 'TICKET BOLETA
                    btnImprimir.Visibility = BarItemVisibility.Always

                Case Configuration.ConfigurationManager.AppSettings.Item("doc_ticket_notacredito") 'TICKET NOTA DE CREDITO
                    btnImprimir.Visibility = BarItemVisibility.Always

                ' A sales note matches here so that neither the preview nor the print button is
                ' shown.
                Case Configuration.ConfigurationManager.AppSettings.Item("doc_notaventa") 'NOTA DE VENTA

                Case "067", "068"
                    btnImprimir.Visibility = BarItemVisibility.Always

                Case "003", "069"
                    esNotaCredito = True

            End Select

            ' Validar_TouchPanel runs before Cargar, and personaliza runs last. For the
            ' credentials listed in personaliza, the date editor therefore ends up enabled even
            ' after the disables above and in Cargar.
            Validar_TouchPanel()

            Cargar()

            Validar_Panel_Producto(False, 0)

            '19/01/2014
            validar_usuario()
            personaliza()

            'Validar si tiene Vales Automaticos
            Dim BLValeAutomatico As New ValeAutomatico_BL
            ' Keeps the automatic vouchers that are currently valid for the branch in the
            ' idsucursal setting.
            TBValesAutomaticos = BLValeAutomatico.ValesAutomaticosVigentes(ConfigurationManager.AppSettings("idsucursal"))


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try


    End Sub
    ''' <summary>
    ''' Re-enables the date editor for the two listed system credentials and changes nothing for any
    ''' other credential.
    ''' </summary>
    Public Sub personaliza()
        Select Case TelviZo.BusinessEntities.General.CredencialSistema
            Case TelviZo.BusinessEntities.General.eCredencial.SelteVel, TelviZo.BusinessEntities.General.eCredencial.GARBETIX
                deFecha.Enabled = True

        End Select

    End Sub

    ''' <summary>
    ''' Reads the document header, customer, cash account, detail lines and discounts. It keeps each
    ''' original header value in a *_Back field and ends by refreshing the totals through
    ''' Actualizar_Labels.
    ''' </summary>
    Public Sub Cargar()

        Try

            BE = DocumentoVenta_BL.ObtenerCabecera(_Codigo_Movimiento_Caja, "")

            Codigo_Documento_Back = BE.Codigo_Documento

            'OBTENGO LOS DATOS DEL CLIENTE POR SEPARADO 12/01/2018
            Dim BEPersona As New Persona_BE
            ' The customer is read on its own to get the address and identity type.
            ' Validar_Documento uses Aux_Tipo_Identidad to accept or reject the document type.
            BEPersona = Persona_BL.Obtener(BE.Idpersona)
            Aux_direccion = BEPersona.Direccion
            Aux_Tipo_Identidad = BEPersona.Tipo_Identidad


            ' Zero-pads the series to 3 digits and the number to 6: series 1 and number 245 give
            ' "001-000245".
            Documento_Back = BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("000000")

            ' Manual documents load their series record. Other documents only copy the document
            ' type's abbreviation into the existing BESerie, so BESerie must already hold an
            ' object here.
            If BE.Flag_DocManual = "S" Then
                BESerie = Documento_Serie_BL.traerSerie(BE.Codigo_Documento, BE.Numero_Serie, 0)
            Else
                BEDocumento = Documento_BL.Obtener(BE.Codigo_Documento)
                BESerie.Abreviado = BEDocumento.Abreviado
            End If


            ' The fixed codes are checked first, then the configured ticket codes. Any code that
            ' matches nothing is labelled as a sales note.
            Select Case Codigo_Documento_Back
                Case "001"
                    lbDocumento.Caption = "Factura Nº " & Documento_Back
                Case "002"
                    lbDocumento.Caption = "Boleta de Venta Nº " & Documento_Back
                Case "003"
                    lbDocumento.Caption = "Nota de Credito Nº " & Documento_Back
                Case Configuration.ConfigurationManager.AppSettings.Item("doc_ticket_factura")
                    lbDocumento.Caption = "Ticket Factura Nº " & Documento_Back
                Case Configuration.ConfigurationManager.AppSettings.Item("doc_ticket_boleta")
                    lbDocumento.Caption = "Ticket Boleta Nº " & Documento_Back
                Case Configuration.ConfigurationManager.AppSettings.Item("doc_ticket_notacredito")
                    lbDocumento.Caption = "Ticket Nota de Credito Nº " & Documento_Back
                Case "067"
                    lbDocumento.Caption = "Comprobante Factura Nº " & Documento_Back
                Case "068"
                    lbDocumento.Caption = "Comprobante Boleta Nº " & Documento_Back
                Case "069"
                    lbDocumento.Caption = "Comprobante Nota de Crédito Nº " & Documento_Back
                Case Else
                    lbDocumento.Caption = "Nota de Venta Nº " & Documento_Back
            End Select

            ' The touch-panel editors get the raw numbers, while the standard editors get the same
            ' zero-padded text used in Documento_Back.
            If CBool(Configuration.ConfigurationManager.AppSettings.Item("flag_touch_panel")) = True Then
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

            ' Series, number and date stay editable only for manual documents. When _Grabar_Cambio
            ' is False, Inicio has already disabled them.
            If _Grabar_Cambio = True Then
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
            ' State "05" marks the document as annulled, and the reason is shown next to it.
            ' Forma_Pago_Venta refuses to save a document in this state.
            If BE.Codigo_Estado = "05" Then
                lbEstado.Caption = "ANULADO " & BE.Motivo_Anulacion
            End If
            Codigo_Estado_Back = BE.Codigo_Estado
            Motivo_Anulacion_Back = BE.Motivo_Anulacion

            'CargarCombo Caja
            Dim cont As Integer = 0
            ' Single quotes in the account are doubled so the filter stays one string literal. The
            ' rows are then numbered from 1 in the indice column.
            TablaCaja = Cuenta_Banco_BL.Lista_CB("cuenta_banco='" & Replace(BE.Cuenta_Banco, "'", "''") & "'")
            For Each ROW As DataRow In TablaCaja.Rows
                cont = cont + 1
                ROW("indice") = cont
            Next
            cbCaja.Properties.DataSource = TablaCaja
            ' Finds the row matching both the bank code and the account, and converts its 1-based
            ' indice to the 0-based ItemIndex. With 3 rows and a match on the second, ItemIndex is
            ' 1. With no match, cont keeps the row count from the numbering loop, so the last row
            ' is selected. An empty table gives -1.
            For Each ROW As DataRow In TablaCaja.Rows
                If ROW("codigo_banco") = BE.Codigo_Banco And ROW("cuenta_banco") = BE.Cuenta_Banco Then
                    cont = CInt(ROW("indice"))
                    Exit For
                End If
            Next
            cbCaja.ItemIndex = cont - 1

            'Cargo el cliente
            Aux_Codigo_Back = BE.Idpersona
            Aux_Codigo = BE.Idpersona
            ' With no stored name, the customer id goes to busGeneral. Otherwise the name and
            ' identity stored on the document are used directly.
            If BE.Nombre = "" Then
                busGeneral.Codigo = BE.Idpersona
            Else
                Aux_Desc = BE.Nombre
                Aux_Identidad = BE.Identidad
            End If

            Aux_Desc_Back = BE.Nombre
            Aux_Identidad_Back = BE.Identidad


            ' Shows Aux_Desc as it stands after the branch above, which does not set it when the
            ' stored name is empty.
            DockPanel2.Text = Aux_Desc

            'Cargo vendedor
            Vend_Codigo_Back = BE.Idvendedor


            Codigo_Movimiento_Caja_Ref_Back = BE.Codigo_Movimiento_Caja_Ref
            Codigo_Transaccion_Ref_Back = BE.Codigo_Transaccion_Ref

            Tipo_Cambio_Back = BE.Tipo_Cambio

            'Cargo IGV y porcentaje de Dscto.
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

            'Cargo Codigo de Ticket
            Codigo_Gift_Back = BE.Codigo_Gift

            Documento_Ref_Back = BE.Documento_Ref
            fecha_doc_referencia = BE.documento_Ref_fecha

            Configuration.ConfigurationManager.AppSettings.Set("IsMatricial", BE.flag_matricial)

            ' Loads the detail lines and their discounts for the same cash movement, and binds the
            ' details to the grid.
            Tabla = DocumentoVenta_BL.Listar_Todos_Detalles(_Codigo_Movimiento_Caja)
            TablaDescuento = DocumentoVenta_BL.Listar_Todos_Detalles_Descuentos(_Codigo_Movimiento_Caja)


            GridControl1.DataSource = Tabla
            GridView2.BestFitColumns()
            ' The copy is taken before the loop, so Tabla_FPV_Back keeps the payment rows as
            ' loaded. Each live row then gets S_Total as nc_importe_total and a zero nc_saldo.
            ' AcceptChanges marks these edits as unchanged.
            Tabla_FPV_Back = Tabla_FPV.Copy
            For Each row As DataRow In Tabla_FPV.Rows
                row("nc_importe_total") = S_Total
                row("nc_saldo") = 0.0
            Next
            Tabla_FPV.AcceptChanges()

            Actualizar_Labels()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' Refreshes the totals first so the dialog receives the current S_Total and D_Total. It saves
    ''' only when the dialog returns Tag "1".
    ''' </summary>
    Public Sub Forma_Pago_Venta()

        Try

            Actualizar_Labels()

            Dim row As DataRow
            Dim Array_Codigo() As DataRow
            ' Rows with payment code "000" are deleted, and AcceptChanges removes them from the
            ' table before it is handed to the dialog.
            Array_Codigo = Tabla_FPV.Select("codigo_forma_pagoventa='000'")
            For Each row In Array_Codigo
                row.Delete()
            Next
            Tabla_FPV.AcceptChanges()

            ' The Using block disposes the dialog after its results are read, including when the
            ' Exit Sub below leaves early.
            Using x As New VentaRapidaRetailFormaPago
            x.Cambiar_FPV = _Cambiar_FPV
            x.Flag_Venta_Rapida = False
            x.S_Total = S_Total
            x.Tipo_Cambio = Tipo_Cambio_Back 'SETEAR EL MISMO VALOR
            x.D_Total = D_Total

            x.Codigo_Auxiliar = Aux_Codigo
            x.esNotaCredito = esNotaCredito
            x.guardar_cambio = Grabar_Cambio
            x.Estado_Caja = Estado_Caja

            ' The customer code counts as a staff code only for a staff sale. Otherwise 0 is sent.
            If Flag_Venta_Personal_Back = "S" Then
                x.Personal_Codigo = Aux_Codigo
            Else
                x.Personal_Codigo = 0
            End If

            x.Tabla_FPV = Tabla_FPV
            x.PreImpreso = False
            x.TBTarjeta = TBTarjeta

            x.ShowDialog()

            'Retorno los P_Efectivo y SPago
            If x.Tag = "1" Then

                ' The annulled check runs only after the user confirms the dialog. The payment
                ' entry is then discarded, and nothing is saved.
                If BE.Codigo_Estado = "05" Then
                    AlertControl1.Show(Me, "Denegado", "No puede volver a guardar un documentos ANULADO.", "", My.Resources.problema)
                    Exit Sub
                End If

                ' These values and the returned payment table must be set before
                ' Grabar_Documento_Venta, which runs right after.
                SPago = x.SPago
                SCambio = x.SCambio
                P_Efectivo = x.P_Efectivo
                Tabla_FPV = x.Tabla_FPV

                Grabar_Documento_Venta()

            Else
                ' On cancel, the product panel is reset with the same call Inicio uses.
                Validar_Panel_Producto(False, 0)
            End If
            End Using

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub


    ''' <summary>
    ''' Returns False at the first rule that fails, after an alert. For customer errors it also
    ''' checks btnCliente and opens panel 3 so the user can pick another customer.
    ''' </summary>
    Public Function Validar_Documento() As Boolean
        If Flag_DocManual_Back = "S" Then
            If CBool(Configuration.ConfigurationManager.AppSettings.Item("flag_touch_panel")) = True Then
            Else
            End If

            ' A loaded header with a different cash movement and a set date means the manual
            ' number already belongs to another document.
            If BE.Codigo_Movimiento_Caja <> Codigo_Movimiento_Caja Then
                If BE.Fecha <> Nothing Then
                    AlertControl1.Show(Me, "Error", "El Nº de Doc. Manual ya fue registrado el " & BE.Fecha, "error", My.Resources.problema)
                    Return False
                End If
            End If
        End If

        ''____------- VERIFICAR EL TIPO DOCUMENTO (FACTURA, BOLETA NOTA DE CREDITO)
        If Codigo_Documento_Back = "001" Then 'seleccione factura
            ' An invoice cannot use the default POS customer from codigo_auxiliar_pos, and its
            ' customer must have identity type "01".
            If Aux_Codigo = CDbl(Configuration.ConfigurationManager.AppSettings.Item("codigo_auxiliar_pos")) Then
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
        ElseIf Codigo_Documento_Back = "002" Or Codigo_Documento_Back = "003" Then ''selecciono tipo docuemnto Boletas y Nota de Credito
            If Codigo_Documento_Back = "002" Then
                ' A receipt needs a customer with identity type "02" or "03".
                If Aux_Tipo_Identidad <> "02" And Aux_Tipo_Identidad <> "03" Then
                    AlertControl1.Show(Me, "Error", "Para la Boleta el Cliente debe tener DNI o R.U.T", "error", My.Resources.problema)
                    btnCliente.Checked = True
                    Validar_Panel_Producto(True, 3)
                    Return False
                End If
            End If

            ''05-07-2012
            Actualizar_Labels()
            ' Applies only when the setting is "S" and the total is strictly above the threshold.
            ' With a threshold of 700, a total of 750 is checked and a total of 700 is not.
            If Configuration.ConfigurationManager.AppSettings.Item("flag_doc_obligatorio_pos") = "S" Then
                If CDbl(S_Total) > CDbl(Configuration.ConfigurationManager.AppSettings.Item("importe_doc_obligatorio_pos")) Then

                    ' The default customer's identity is cleared so that it always falls into the
                    ' identity prompt below.
                    If Aux_Codigo = CDbl(Configuration.ConfigurationManager.AppSettings.Item("codigo_auxiliar_pos")) Then
                        Aux_Identidad = ""
                    End If


                    ' Above the threshold, type "01" is rejected for both receipts and credit
                    ' notes.
                    If Aux_Tipo_Identidad = "01" Then
                        AlertControl1.Show(Me, "Error", "Para la Boleta el Cliente debe tener DNI. o R.U.T", "error", My.Resources.problema)
                        btnCliente.Checked = True
                        Validar_Panel_Producto(True, 3)
                        Return False
                    End If
                    If Aux_Identidad = "" Then
                        If Codigo_Documento_Back = "002" Then
                            AlertControl1.Show(Me, "Error", "Para la Boleta con monto mayor a S/  " & Format(Configuration.ConfigurationManager.AppSettings.Item("importe_doc_obligatorio_pos"), "n") & " el cliente debe tener Nro. Identidad", "error", My.Resources.problema)
                        ElseIf Codigo_Documento_Back = "003" Then
                            AlertControl1.Show(Me, "Error", "Para la Nota de Credito con monto mayor a S/  " & Format(Configuration.ConfigurationManager.AppSettings.Item("importe_doc_obligatorio_pos"), "n") & " el cliente debe tener Nro. Identidad", "error", My.Resources.problema)
                        End If

                        ' The customer dialog opens with the current name. Tag "1" takes the
                        ' returned name and identity number; any other result fails validation.
                        Dim f As New VentaRapidaCliente
                        f.Auxiliar = Aux_Desc
                        f.ShowDialog()

                        If f.Tag = "1" Then
                            Aux_Desc = f.Auxiliar
                            Aux_Identidad = f.Numero_Identidad
                        Else
                            Validar_Panel_Producto(False, 0)
                            Return False
                        End If
                    End If
                End If
            End If
            ''Fin 13-01-2012

        End If

        ' Document codes other than "001", "002" and "003" pass without customer checks. Only the
        ' manual-number check above applies to them.
        Return True

    End Function


End Class
