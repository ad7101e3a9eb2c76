' Runs the payment and save step of a point-of-sale sale from this form. Forma_Pago_Venta opens a
' VentaRapidaRetailFormaPago dialog loaded with the form's totals, customer and payment table. On
' confirmation it copies the payment results back and calls Grabar_Documento_Venta, which fills
' the Me.BE fields from form state and application settings, runs the Grabar_* steps and saves
' through one of two business-logic calls. A nonzero result leads to Enviar_GiftCard_Central, then
' printing through Ticket unless the document is manual, then closing the form. Tabla_FPV is the
' shared state: the dialog's table replaces it, and Ticket reads it to decide the extra
' credit-note and gift-card prints.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Grid

Imports System.Data
Imports System.Configuration

Imports System.Security
Imports System.Security.Cryptography

Imports System.Media
Imports System.Net.Mail

Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports Utilitarios

Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Designer
Imports System.Drawing.Printing
Imports DevExpress.XtraRichEdit
Imports Notificaciones
Imports RabbitMQ.Client
Imports SPM

Imports Newtonsoft

Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Drive.v3
Imports Google.Apis.Services


Partial Public Class Tran_GiftCard_DetalleDoc_prueba
    Inherits DevExpress.XtraEditors.XtraForm

    'Tabla de FPV



#Region "Forma de Pago Venta"
    ''' <summary>
    ''' Cod_Doc picks the save path after payment. "" saves as a manual document, using whatever
    ''' Fecha_DocManual and Documento_Manual already hold. "001", "002" and the configured ticket
    ''' and nota de venta codes must pass Validar_Documento first. "000" sets the manual date, the
    ''' number from txtGiftCard and Codigo_Documento, then saves as non-manual without validation.
    ''' Any other code saves nothing, even after a confirmed payment.
    ''' </summary>
    Public Sub Forma_Pago_Venta(Cod_Doc As String)
        Actualizar_Labels()

        ''************************************************** Formulario FPV *******************************************************
        ''Se envia parametros al Formulario FVP
        Dim FPV As New VentaRapidaRetailFormaPago
        FPV.Cambiar_FPV = True

        FPV.Flag_Venta_Rapida = True

        FPV.S_Total = S_Total
        ' The same tipo_cambio_pos setting is later written to Me.BE.Tipo_Cambio, so the dialog
        ' and the saved document use one exchange rate.
        FPV.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio_pos")

        FPV.D_Total = D_Total

        FPV.Codigo_Auxiliar = Aux_Codigo
        FPV.Personal_Codigo = 0

        ' The current table goes in, and it is replaced by FPV.Tabla_FPV only when the dialog is
        ' confirmed.
        FPV.Tabla_FPV = Tabla_FPV

        'Llenar las Forma de pago
        Dim TBFormaPagoVenta As New DataTable
        ' The payment-method list is reloaded from FormaPagoComercial_BL.Listar_Todos on every
        ' call, not cached.
        Dim FP As New FormaPagoComercial_BL
        TBFormaPagoVenta = FP.Listar_Todos
        FPV.TBFormaPagoVenta = TBFormaPagoVenta

        FPV.TBTarjeta = TBTarjeta

        ' Modal, so the code below runs only after the dialog closes.
        FPV.ShowDialog()

        ' The dialog confirms with Tag "1". Any other Tag, including Nothing, takes the cancel
        ' path, and SPago, SCambio, P_Efectivo and Tabla_FPV keep their earlier values.
        If FPV.Tag = "1" Then

            SPago = FPV.SPago
            SCambio = FPV.SCambio
            P_Efectivo = FPV.P_Efectivo
            Tabla_FPV = FPV.Tabla_FPV

            ' For example, if Cod_Doc is "002" and Validar_Documento("002") returns False, the
            ' payment values have already been copied but nothing is saved and the form stays
            ' open.
            If Cod_Doc = "" Then
                Grabar_Documento_Venta(True)
            ElseIf Cod_Doc = "001" Then
                If Validar_Documento("001") = True Then
                    Grabar_Documento_Venta(False)
                End If
            ElseIf Cod_Doc = "002" Then
                If Validar_Documento("002") = True Then
                    Grabar_Documento_Venta(False)
                End If
            ElseIf Cod_Doc = "000" Then
                ' Only this branch sets Codigo_Documento, so every other path needs it set before
                ' this call, because Grabar_Documento_Venta copies it into Me.BE.
                Codigo_Documento = "000"
                Fecha_DocManual = Now()
                Documento_Manual = txtGiftCard.EditValue
                Grabar_Documento_Venta(False)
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
        Else
            Validar_Panel_Producto(False, 0)
        End If
        ' Runs after any save, including one that closed the form, because Grabar_Documento_Venta
        ' reports errors instead of rethrowing them.
        FPV.Dispose()

    End Sub
#End Region

    ''******************************************************************************************************************************
    Public Sub Ticket(ID As String)

        ' With usuario_id "Q", each extra print asks the user first; the prompts state that
        ' answering No sends output to ruta_impresion_pos. Otherwise everything prints without
        ' asking.
        If ConfigurationManager.AppSettings("usuario_id") = "Q" Then

            ' In this branch document "001" prints no sale ticket, and other documents print only
            ' the fiscal ticket when credencial is "BELBETO".
            If Me.BE.Codigo_Documento = "001" Then
            Else
                If ConfigurationManager.AppSettings("credencial") = "BELBETO" Then
                    Imprimir_Fiscal(ID)
                Else
                End If

            End If

            'Print Nota de Credito...
            Dim Nota_Credito As Mensaje_Confirmacion
            Dim contador_Nota_Credito As Integer = 0
            ' Counts payment rows with code "004" and a positive nc_diferencia. A count of two
            ' still gives one prompt and one print. Because And does not short-circuit,
            ' nc_diferencia is compared on every row and must hold a number even where the code is
            ' not "004".
            For Each filas As DataRow In Tabla_FPV.Rows
                If filas("codigo_forma_pagoventa") = "004" And filas("nc_diferencia") > 0 Then
                    contador_Nota_Credito += 1
                End If
            Next

            If contador_Nota_Credito > 0 Then
                Nota_Credito = New Mensaje_Confirmacion
                Nota_Credito.Titulo = "Imprimir"
                Nota_Credito.Mensaje = "Desea imprimir la Nota de Credito a aplicar. Si ELIGE NO la impresion se direccionara al archivo " + ConfigurationManager.AppSettings("ruta_impresion_pos")
                Nota_Credito.ShowDialog()

                ' Tag "1" means the user answered. Respuesta True or False is passed straight to
                ' the print call, and closing the prompt any other way prints nothing.
                If Nota_Credito.Tag = "1" Then
                    Select Case Nota_Credito.Respuesta
                        Case True
                            Imprimir_Ticket_Nota_Credito_Aplicar(True)
                        Case False
                            Imprimir_Ticket_Nota_Credito_Aplicar(False)
                    End Select
                End If
                Nota_Credito.Dispose()
            End If

            Dim Gift_Card_Alerta As Mensaje_Confirmacion
            Dim contador_Gift_Card = 0

            For Each filas As DataRow In Tabla_FPV.Rows
                ' Same counting rule as the credit note, but the code comes from
                ' codigo_gift_card_pos and the amount from gift_diferencia, which must be numeric
                ' in every row.
                If filas("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") And filas("gift_diferencia") > 0 Then
                    contador_Gift_Card += 1
                End If
            Next

            If contador_Gift_Card > 0 Then
                Gift_Card_Alerta = New Mensaje_Confirmacion
                Gift_Card_Alerta.Titulo = "Imprimir"
                Gift_Card_Alerta.Mensaje = "Desea imprimir el Gift Card a aplicar. Si ELIGE NO la impresion se direccionara al archivo " + ConfigurationManager.AppSettings("ruta_impresion_pos")
                Gift_Card_Alerta.ShowDialog()

                If Gift_Card_Alerta.Tag = "1" Then
                    Select Case Gift_Card_Alerta.Respuesta
                        Case True
                            Imprimir_Ticket_Gift_Card_Aplicar(True)
                        Case False
                            Imprimir_Ticket_Gift_Card_Aplicar(False)
                    End Select
                End If
                Gift_Card_Alerta.Dispose()
            End If

            ' Unlike the two prompts above, this gift card ticket prompt is shown on every call in
            ' this branch, with no row check.
            Dim imp_pos_d As New Mensaje_Confirmacion
            imp_pos_d.Titulo = "Imprimir"
            imp_pos_d.Mensaje = "Desea imprimir el Ticket de Gift Card. Si ELIGE NO la impresion se direccionara al archivo " + ConfigurationManager.AppSettings("ruta_impresion_pos")
            imp_pos_d.ShowDialog()
            If imp_pos_d.Tag = "1" Then
                Select Case imp_pos_d.Respuesta
                    Case True
                        Imprimir_Ticket_Gift_POS(True)
                    Case False
                        Imprimir_Ticket_Gift_POS(False)
                End Select
            End If
            imp_pos_d.Dispose()
        Else
            ' Document "001" prints a ticket unless flag_no_ticket_ft_pos is "S". Other documents
            ' print fiscally under credencial "BELBETO" and as a ticket otherwise.
            If Me.BE.Codigo_Documento = "001" Then
                If ConfigurationManager.AppSettings("flag_no_ticket_ft_pos") <> "S" Then
                    Imprimir_Ticket(ID, True)
                End If
            Else
                If ConfigurationManager.AppSettings("credencial") = "BELBETO" Then
                    Imprimir_Fiscal(ID)
                Else
                    Imprimir_Ticket(ID, True)
                End If
            End If

            'Print Nota de Credito...
            Dim Contador_Nota_Credito As Integer = 0
            For Each filas As DataRow In Tabla_FPV.Rows
                If filas("codigo_forma_pagoventa") = "004" And filas("nc_diferencia") > 0 Then
                    Contador_Nota_Credito += 1
                End If
            Next
            ' Same row counts as the "Q" branch, but printing goes straight to the True path with
            ' no prompt.
            If Contador_Nota_Credito > 0 Then
                Imprimir_Ticket_Nota_Credito_Aplicar(True)
            End If

            Dim Contador_Gift_Card As Integer = 0

            For Each filas As DataRow In Tabla_FPV.Rows
                If filas("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") And filas("gift_diferencia") > 0 Then
                    Contador_Gift_Card += 1
                End If
            Next

            If Contador_Gift_Card > 0 Then
                Imprimir_Ticket_Gift_Card_Aplicar(True)
            End If

            ' The gift card POS ticket is always printed in this branch.
            Imprimir_Ticket_Gift_POS(True)

        End If
    End Sub

    ''*****************************************************************************************************************************
    Public Sub Grabar_Documento_Venta(Flag_Doc_Manual As Boolean)

        Try

            ' Flag_Venta_Personal is "S" only when Personal_Codigo is positive, equals Aux_Codigo
            ' and differs from codigo_auxiliar_pos. For example, Personal_Codigo 15 and Aux_Codigo
            ' 15 give "S", while Aux_Codigo 20 gives "N". The check runs before the default
            ' customer is set below.
            If Personal_Codigo <> ConfigurationManager.AppSettings("codigo_auxiliar_pos") And
               Personal_Codigo = Aux_Codigo And Personal_Codigo > 0 Then
                'Validando q venta fue realizada por el personal o el mimismo cliente
                Me.BE.Flag_Venta_Personal = "S"
            Else
                Me.BE.Flag_Venta_Personal = "N"
            End If

            Me.BE.Codigo_Documento = Codigo_Documento

            ' Aux_Codigo 0 falls back to the configured generic customer. The name becomes
            ' "CLIENTES VARIOS" when nombre_auxiliar_pos is missing.
            If Aux_Codigo = 0 Then
                Aux_Codigo = ConfigurationManager.AppSettings("codigo_auxiliar_pos")
                Aux_Desc = IIf(ConfigurationManager.AppSettings("nombre_auxiliar_pos") = Nothing, "CLIENTES VARIOS", ConfigurationManager.AppSettings("nombre_auxiliar_pos"))
                Aux_Identidad = ConfigurationManager.AppSettings("doc_auxiliar_pos")
            End If
            Me.BE.Idpersona = Aux_Codigo
            Me.BE.Nombre = Aux_Desc
            Me.BE.IdAuditoria = 0
            Me.BE.Identidad = Aux_Identidad
            Me.BE.Idvendedor = Vend_Codigo
            Me.BE.Flag_pos = "S"
            Me.BE.Codigo_punto_emision = ConfigurationManager.AppSettings("idsucursal")

            Me.BE.Codigo_documento_pos = Me.BE.Codigo_Documento
            Me.BE.Flag_notacredito = "N"

            ' True only on the Cod_Doc "" path, where the date and number come from the form
            ' fields instead of today and the flag is always "S".
            If Flag_Doc_Manual = True Then
                'Flag_pos_manual de acuerdo al documento y de lo checks
                Me.BE.Fecha = Fecha_DocManual.Date
                Me.BE.Documento = Documento_Manual

                Me.BE.Flag_pos_manual = "S"
            Else
                Me.BE.Fecha = Now.Date

                'Flag_pos_manual de acuerdo al documento y de lo checks
                If Codigo_Documento = ConfigurationManager.AppSettings("codigo_notaventa") Then
                    Me.BE.Flag_pos_manual = "S"
                Else
                    Select Case Codigo_Documento
                        Case ConfigurationManager.AppSettings("doc_ticket_factura")
                            Me.BE.Flag_pos_manual = "N"
                        Case ConfigurationManager.AppSettings("doc_ticket_boleta")
                            Me.BE.Flag_pos_manual = "N"
                        Case ConfigurationManager.AppSettings("doc_ticket_notacredito")
                            Me.BE.Flag_pos_manual = "N"
                        Case ConfigurationManager.AppSettings("doc_factura_manual")
                            Me.BE.Flag_pos_manual = "S"
                        Case ConfigurationManager.AppSettings("doc_boleta_manual")
                            Me.BE.Flag_pos_manual = "S"
                        Case ConfigurationManager.AppSettings("doc_notaventa")
                            Me.BE.Flag_pos_manual = "S"
                        Case "000"
                            Me.BE.Flag_pos_manual = "N"
                        Case Else
                            Me.BE.Flag_pos_manual = "S"
                    End Select
                End If
            End If
            Me.BE.Codigo_Moneda = "01"

            Actualizar_Labels()
            ' Format with "n" rounds to the current culture's default decimals and adds group
            ' separators. For example, 1234.5 becomes "1,234.50" under an en-US culture.
            Me.BE.IGV_Adelantado = Format(IGV_Adelantado, "n")

            Me.BE.Porc_impuesto = 0
            Me.BE.Importe_SubTotal = 0
            Me.BE.Importe_Impuesto = Format(Impuesto, "n")
            Me.BE.Importe_Descuento = Format(Dcto, "n")
            ' The stored total adds tax to Total. For example, Total 100 and Impuesto 18 store
            ' 118.00.
            Me.BE.Importe_Total = Format(Total + Impuesto, "n")

            Me.BE.Importe_ACuenta = 0
            Me.BE.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio_pos")
            Me.BE.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
            Me.BE.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")

            Me.BE.Porc_descuento = 0
            ' Called before T_Afecto and T_Inafecto are read just below, so the amounts saved
            ' reflect this call.
            Carcular_Afecto_InAfecto()

            Me.BE.Importe_Afecto = Format(T_Afecto, "n")
            Me.BE.Importe_InAfecto = Format(T_Inafecto, "n")

            Me.BE.Total_Afecto = Format(T_Afecto, "n")
            Me.BE.Total_InAfecto = Format(T_Inafecto, "n")

            Me.BE.idcanal = 1
            ' These steps run before the save. The objects passed to the save call below
            ' (BE_Mov_CajaVenta, BE_Mov_CajaVenta_Cuotas, BEGiftPos, BE_Kardex,
            ' BEDetalleCajaVenta) are the ones they work with.
            Grabar_Movimiento_Caja_Venta()
            Grabar_Movimiento_Caja_Venta_Cuotas()
            Grabar_Gift_POS()
            Grabar_Detalle()
            Grabar_Movimiento()
            Grabar_Kardex()

            Grabar_Detalle_caja_banco()
            ' Document "000" is saved only through Detalle_Caja_Banco_BL.Nuevo with the cash-box
            ' objects. Every other code goes through DocumentoVenta_BL.NuevoComercial with the
            ' full set.
            If Codigo_Documento = "000" Then
                ID = Detalle_Caja_Banco_BL.Nuevo(BEDetalleCajaVenta, BE_Mov_CajaVenta, Nothing, Nothing, Nothing, Nothing)
            Else
                ID = DocumentoVenta_BL.NuevoComercial(BE, BE_Kardex, BE_Mov_CajaVenta, BE_Mov_CajaVenta_Cuotas, BEGiftPos, BEGiftCard, False, Nothing, Nothing, 0, 0, 0, Nothing, 0, 0, 0, 0)
            End If


            ' A zero ID shows an error and leaves the form open, skipping the gift card send,
            ' printing and closing.
            If (ID = 0) Then
                AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
            Else

                Enviar_GiftCard_Central()
                ' Manual documents print nothing here, because the BELBETO check has an empty
                ' body.
                If Flag_Doc_Manual = True Then
                    If ConfigurationManager.AppSettings("credencial") = "BELBETO" Then
                    End If
                Else
                    Ticket(ID)
                End If

                AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el nuevo Documento de Nº " & ID, "Ok", My.Resources.ok)
                Me.Close()
            End If
        Catch ex As Exception
            ' Any exception from any step above ends up here, shows a support message with
            ' ex.Message, and returns normally to the caller.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
