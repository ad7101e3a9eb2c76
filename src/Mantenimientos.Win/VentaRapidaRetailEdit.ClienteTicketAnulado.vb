' Adds customer selection and ticket printing to the quick retail sale form. Bus_Cliente copies
' the person picked in the busGeneral search into the Aux_ fields, may show a birthday greeting,
' and then calls Validar_Panel_Producto to return the same search control to customer lookup.
' Validar_Panel_Producto switches that control between vendor and customer searches and between
' touch and keyboard input, as Validar_TouchPanel does for the series and number boxes. Ticket
' confirms, then either asks before each print or prints directly, depending on usuario_id; a
' document in state 05 also gets the voided slip from ImprimirTicketAnulado.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Documentos
Imports TelviZo.BusinessLogic
Imports TelviZo.Win


Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO

Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports System.Threading


Partial Public Class VentaRapidaRetailEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Must run only after busGeneral has loaded a result, because every field is read from row 0
    ''' of its Tabla and an empty table throws here.
    ''' </summary>
    Public Sub Bus_Cliente()
        Aux_Codigo = busGeneral.Codigo
        Aux_Desc = busGeneral.Tabla.Rows(0)("persona")
        Aux_IdCanal = busGeneral.Tabla.Rows(0)("idcanal")
        Aux_Identidad = busGeneral.Tabla.Rows(0)("numero_identidad")
        Aux_Tipo_Identidad = busGeneral.Tabla.Rows(0)("tipo_identidad")

        ' The dock panel caption shows the selected customer's name.
        DockPanel2.Text = Aux_Desc



        ' The cumpleanio column holds a day/month string that is compared with today formatted as
        ' dd/MM. An empty value skips the greeting. Because And does not short-circuit, the column
        ' is read even when the flag is off.
        If ConfigurationManager.AppSettings("flag_saludo_onomastico_pos") = "S" And busGeneral.Tabla.Rows(0)("cumpleanio") <> "" Then
            If busGeneral.Tabla.Rows(0)("cumpleanio") = Now.Day.ToString("00") & "/" & Now.Month.ToString("00") Then
                Dim SaludoOnomastico As New Onomastico
                SaludoOnomastico.Cumpleanio = busGeneral.Tabla.Rows(0)("cumpleanio")
                SaludoOnomastico.ShowDialog()
            ElseIf Now.Date > CDate(busGeneral.Tabla.Rows(0)("cumpleanio") & "/2000").AddYears(Now.Year - 2000).Date Then
                ' Example: birthday 10/03, now 12/03 at 10:00, dias_despues_onomastico_pos = 3.
                ' The day difference is 2, and 2 <= 3, so the greeting is shown. Both windows only
                ' use this year's birthday and never reach into the next or previous year.
                If Math.Abs(DateDiff(DateInterval.Day, Now, CDate(busGeneral.Tabla.Rows(0)("cumpleanio") & "/2000").AddYears(Now.Year - 2000))) <= CDbl(ConfigurationManager.AppSettings("dias_despues_onomastico_pos")) Then
                    Dim SaludoOnomastico As New Onomastico
                    SaludoOnomastico.Cumpleanio = busGeneral.Tabla.Rows(0)("cumpleanio")
                    SaludoOnomastico.ShowDialog()
                End If
            Else
                ' The birthday is still ahead this year. The greeting is shown when it is within
                ' dias_antes_onomastico_pos days of now.
                If Math.Abs(DateDiff(DateInterval.Day, CDate(busGeneral.Tabla.Rows(0)("cumpleanio") & "/2000").AddYears(Now.Year - 2000), Now)) <= CDbl(ConfigurationManager.AppSettings("dias_antes_onomastico_pos")) Then
                    Dim SaludoOnomastico As New Onomastico
                    SaludoOnomastico.Cumpleanio = busGeneral.Tabla.Rows(0)("cumpleanio")
                    SaludoOnomastico.ShowDialog()
                End If
            End If

        End If

        ' Resets the search to customer mode and clears its text, ready for the next lookup.
        Validar_Panel_Producto(False, 0)

    End Sub

    ''' <summary>
    ''' A single flag_touch_panel setting picks which pair of series and correlative boxes is
    ''' visible. Exactly one box of each pair is shown.
    ''' </summary>
    Public Sub Validar_TouchPanel()
        If CBool(ConfigurationManager.AppSettings("flag_touch_panel")) = True Then
            txtSerie_TouchPanel.Visible = True
            txtSerie.Visible = False

            txtNroCorrelativo_TouchPanel.Visible = True
            txtNroCorrelativo.Visible = False

        Else
            txtSerie.Visible = True
            txtSerie_TouchPanel.Visible = False

            txtNroCorrelativo.Visible = True
            txtNroCorrelativo_TouchPanel.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Btn True means a toolbar toggle was pressed. Tipo_Btn 2 selects the vendor search and 3 the
    ''' customer search, and each unchecks the other button. Any other value leaves the search
    ''' settings untouched and only clears the input. Btn False always forces customer mode.
    ''' </summary>
    Public Sub Validar_Panel_Producto(ByVal Btn As Boolean, ByVal Tipo_Btn As Integer)
        Try
            If Btn = True Then
                If Tipo_Btn = 2 Then
                    btnCliente.Checked = False

                    lbGeneral.Text = "Vendedor: "


                    ' Vendor lookups have no filter and allow neither adding nor editing records.
                    busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Get_Vendedor
                    busGeneral.Filtro = Nothing
                    busGeneral.Agregar = False
                    busGeneral.Editar = False


                ElseIf Tipo_Btn = 3 Then
                    btnVendedor.Checked = False

                    lbGeneral.Text = "Cliente: "

                    busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Get_Personas
                    busGeneral.Filtro = "a.tipo_persona=1"
                    busGeneral.Agregar = True
                    busGeneral.Editar = True

                End If

                ' In touch mode, text is typed through the UcLetras on-screen keyboard popup.
                ' Otherwise focus goes straight to the search box.
                If CBool(ConfigurationManager.AppSettings("flag_touch_panel")) = True Then
                    UcLetras.EditValue = ""
                    UcLetras.Visible = True
                    UcLetras.popTexto.ShowPopup()
                Else
                    busGeneral.popTexto.EditValue = ""
                    busGeneral.Focus()

                End If
            Else
                ' Customer mode limits results with tipo_persona=1 and allows adding and editing
                ' records from the search.
                btnVendedor.Checked = False

                lbGeneral.Text = "Cliente: "

                busGeneral.TipoBusqueda = General.eBusqueda_Nuevo.Get_Personas
                busGeneral.Filtro = "a.tipo_persona=1"
                busGeneral.Agregar = True
                busGeneral.Editar = True

                ' UcLetras is hidden here whatever the touch setting is, so a later button press
                ' is what shows it again.
                UcLetras.EditValue = ""
                UcLetras.Visible = False
                busGeneral.popTexto.EditValue = ""
                busGeneral.Focus()


            End If
        Catch ex As Exception
            ' Any failure is shown as a support alert and is not rethrown.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' ID is the document number used in prompts and passed to each print routine.
    ''' </summary>
    Public Sub Ticket(ByVal ID As String)

        Dim Mensaje As New Mensaje_Confirmacion
        With Mensaje
            .Titulo = "Imprimir"
            .Mensaje = "¿Esta seguro que desea imprimir?, si ha realizado cambios primero debe guardarlos"
            .ShowDialog()
            ' Each dialog is read the same way. Tag "1" means the user answered, and only then
            ' does Respuesta choose between True (send to the printer) and False, which the prompt
            ' text says redirects output to the ruta_impresion_pos file.
            If .Tag = "1" Then
                If .Respuesta = True Then
                    Dim Mensaje_GuiaRem As New Mensaje_Confirmacion
                    Dim Mensaje_Regalo As New Mensaje_Confirmacion
                    Dim Mensaje_NC As New Mensaje_Confirmacion
                    Dim Mensaje_Gift_Card As New Mensaje_Confirmacion


                    ' A usuario_id of Q gets a prompt before every print. Any other value prints
                    ' everything directly with True.
                    If ConfigurationManager.AppSettings("usuario_id") = "Q" Then

                        ' In this prompted branch only code 001 counts as the sale ticket.
                        ' flag_no_ticket_ft_pos = "S" suppresses it.
                        If BE.Codigo_Documento = "001" Then
                            If ConfigurationManager.AppSettings("flag_no_ticket_ft_pos") <> "S" Then
                                With Mensaje_GuiaRem
                                    .Titulo = "Imprimir"
                                    .Mensaje = "Desea imprimir el Doc. Nº: " & ID & ". Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")
                                    .ShowDialog()
                                    If .Tag = "1" Then
                                        If Mensaje_GuiaRem.Respuesta = True Then
                                            Imprimir_Ticket_FT_BV(ID, True)
                                        Else
                                            Imprimir_Ticket_FT_BV(ID, False)
                                        End If
                                    End If
                                End With
                            End If

                        Else


                            ' For the configured credential value this setting holds, no main
                            ' ticket is printed for other document codes.
                            If ConfigurationManager.AppSettings("credencial") <> "BELBETO" Then


                                With Mensaje_GuiaRem
                                .Titulo = "Imprimir"
                                .Mensaje = "Desea imprimir el Doc. Nº: " & ID & ". Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")
                                .ShowDialog()
                                If .Tag = "1" Then
                                    If Mensaje_GuiaRem.Respuesta = True Then
                                        ' Codes 003 and 069, plus the configured
                                        ' doc_ticket_notacredito, use the credit-note layout.
                                        ' Every other code uses the sale layout.
                                        If BE.Codigo_Documento = "003" Or BE.Codigo_Documento = "069" Or BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_notacredito") Then
                                            Imprimir_Ticket_NC(ID, True)
                                        Else
                                            Imprimir_Ticket_FT_BV(ID, True)
                                        End If

                                    Else
                                        If BE.Codigo_Documento = "003" Or BE.Codigo_Documento = "069" Or BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_notacredito") Then
                                            Imprimir_Ticket_NC(ID, False)
                                        Else
                                            Imprimir_Ticket_FT_BV(ID, False)
                                        End If
                                    End If
                                End If
                                End With
                            End If
                        End If

                        ' Sums cantidad_regalo over all detail rows. For example, quantities 0, 2
                        ' and 1 give 3, so the gift ticket is offered once for the whole document.
                        Dim Contador_Regalo As Integer = 0
                        For Each dr As DataRow In Tabla.Rows
                            Contador_Regalo += dr("cantidad_regalo")
                        Next

                        If Contador_Regalo > 0 Then
                        With Mensaje_Regalo
                            .Titulo = "Imprimir"
                            .Mensaje = "Desea imprimir el Ticket de Regalo. Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")
                            .ShowDialog()
                            If .Tag = "1" Then
                                If Mensaje_Regalo.Respuesta = True Then
                                    Imprimir_Ticket_Regalo(ID, True)
                                Else
                                    Imprimir_Ticket_Regalo(ID, False)
                                End If
                            End If
                        End With
                        End If

                        ' Counts payment rows of type 004 with a positive nc_diferencia. Any
                        ' match, however many, triggers a single applied credit-note slip.
                        Dim Contador_NC As Integer = 0
                        For Each dr As DataRow In Tabla_FPV.Rows
                            If dr("codigo_forma_pagoventa") = "004" And dr("nc_diferencia") > 0.0 Then
                                Contador_NC += 1
                            End If
                        Next

                        If Contador_NC > 0 Then
                            With Mensaje_NC
                                .Titulo = "Imprimir"
                                .Mensaje = "Desea imprimir la Nota de Credito a aplicar. Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")
                                .ShowDialog()
                                If .Tag = "1" Then
                                    If Mensaje_NC.Respuesta = True Then
                                        Imprimir_Ticket_Nota_Credito_Aplicar(True)
                                    Else
                                        Imprimir_Ticket_Nota_Credito_Aplicar(False)
                                    End If
                                End If
                            End With
                        End If


                        ' Same rule for gift card payments, whose code comes from
                        ' codigo_gift_card_pos and whose leftover is gift_diferencia.
                        Dim Contador_GiftCard As Integer = 0
                        For Each dr As DataRow In Tabla_FPV.Rows
                            If dr("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") And dr("gift_diferencia") > 0.0 Then
                                Contador_GiftCard += 1
                            End If
                        Next

                        If Contador_GiftCard > 0 Then
                            With Mensaje_Gift_Card
                                .Titulo = "Imprimir"
                                .Mensaje = "Desea imprimir el Gift Card a aplicar. Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")
                                .ShowDialog()
                                If .Tag = "1" Then
                                    If Mensaje_Gift_Card.Respuesta = True Then
                                        Imprimir_Ticket_Gift_Card_Aplicar(True)
                                    Else
                                        Imprimir_Ticket_Gift_Card_Aplicar(False)
                                    End If
                                End If
                            End With
                        End If

                    Else

                        ' The direct branch also treats the configured ticket invoice and ticket
                        ' receipt codes as sale tickets, which the prompted branch does not.
                        If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Or BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
                            If ConfigurationManager.AppSettings("flag_no_ticket_ft_pos") <> "S" Then
                                Imprimir_Ticket_FT_BV(ID, True)
                            End If
                        Else
                            If ConfigurationManager.AppSettings("credencial") <> "BELBETO" Then
                                If BE.Codigo_Documento = "003" Or BE.Codigo_Documento = "069" Or BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_notacredito") Then
                                    Imprimir_Ticket_NC(ID, True)
                                Else
                                    Imprimir_Ticket_FT_BV(ID, True)
                                End If
                            End If
                        End If

                        ' These are the same gift, credit-note and gift-card checks as the
                        ' prompted branch, but they print without asking.
                        Dim Contador_Regalo As Integer = 0
                        For Each dr As DataRow In Tabla.Rows
                            Contador_Regalo += dr("cantidad_regalo")
                        Next

                        If Contador_Regalo > 0 Then
                            Imprimir_Ticket_Regalo(ID, True)
                        End If


                        Dim Contador_NC As Integer = 0
                        For Each dr As DataRow In Tabla_FPV.Rows
                            If dr("codigo_forma_pagoventa") = "004" And dr("nc_diferencia") > 0.0 Then
                                Contador_NC += 1
                            End If
                        Next

                        If Contador_NC > 0 Then
                            Imprimir_Ticket_Nota_Credito_Aplicar(True)
                        End If

                        Dim Contador_GiftCard As Integer = 0
                        For Each dr As DataRow In Tabla_FPV.Rows
                            If dr("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") And dr("gift_diferencia") > 0.0 Then
                                Contador_GiftCard += 1
                            End If
                        Next

                        If Contador_GiftCard > 0 Then
                            Imprimir_Ticket_Gift_Card_Aplicar(True)
                        End If


                        ' Only this direct branch prints the voided slip for a document whose
                        ' Codigo_Estado is 05.
                        If BE.Codigo_Estado = "05" Then
                            Me.ImprimirTicketAnulado(ID, True)
                        End If


                    End If
                End If
            End If
        End With


    End Sub

    ''' <summary>
    ''' Builds a 40-column voided-document slip in a text file. Imprimir only matters for
    ''' non-electronic output, where False leaves the file on disk without printing it.
    ''' </summary>
    Public Sub ImprimirTicketAnulado(ByVal NroDoc As String, Imprimir As Boolean)
        ' Starts as Nothing so the Catch block can tell whether the file was ever opened.
        Dim file As System.IO.StreamWriter = Nothing
        Try
            Dim columns = 40

            ' Randomize seeds Rnd from the timer. The file name is the print folder plus a
            ' fraction in [0,1), for example 0.7055475.txt, so the folder path must end with a
            ' separator.
            Randomize()
            Dim rutaArchivo1 As String = ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            file = System.IO.File.CreateText(rutaArchivo1)
            ' With IsFacElectronica set to 1, no printer control bytes are written, because the
            ' file goes to ImpresionTicket_BL instead of a raw port.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

            Else
                'letra mas pequeña
                file.WriteLine(Chr(27) + "!" + Chr(17))
            End If


            ' Each header line goes through Centrar_Impresion with the same 40-column width used
            ' for the separator lines.
            file.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), columns))
            file.WriteLine(Centrar_Impresion("ANEXO : " & ConfigurationManager.AppSettings("codigo_anexo"), columns))

            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

            Else
                file.WriteLine(Chr(27) & "@") 'letra mas delgada
            End If


            file.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), columns))
            file.WriteLine(Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), columns))
            file.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), columns))
            file.WriteLine(Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos2"), columns))
            file.WriteLine(Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), columns))

            file.WriteLine(StrDup(columns, "="))
            file.WriteLine(Centrar_Impresion("DOCUMENTO ANULADO", columns))
            file.WriteLine(StrDup(columns, "="))
            file.WriteLine(StrDup(columns, " "))

            ' PadRight uses a literal 40 that matches columns. Longer text is not cut.
            file.WriteLine(("   NRO DOC : " & NroDoc).PadRight(40))
            file.WriteLine(("   FECHA   : " & MiFechaDDMMYYYYHora(Now)).PadRight(40))


            ' Electronic output ends with blank padding lines. Raw printer output ends with
            ' control sequences instead.
            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                file.WriteLine(StrDup(columns, " "))
                file.WriteLine(StrDup(columns, " "))
            Else
                file.WriteLine(Chr(27) + "d" + Chr(8))
                file.WriteLine(Chr(27) + "i")
            End If


            ' The file is closed before printing so its contents are flushed before another
            ' process reads it.
            file.Close()

            If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                ' For electronic invoicing the file path is handed to the business layer with
                ' empty and 1 arguments. Imprimir is ignored in this case.
                Dim negocioImpresionTicket As New ImpresionTicket_BL
                negocioImpresionTicket.ImprimirTicket(rutaArchivo1, "", CStr(1))
            Else
                If Imprimir = True Then
                    ' Uses the Windows print command to send the file to the configured port.
                    ' Chr(34) quotes the path so spaces in it survive.
                    Shell("print /d:" & ConfigurationManager.AppSettings("puerto_impresion_pos") & " " & Chr(34) & rutaArchivo1 & Chr(34), AppWinStyle.Hide)
                    ' Shell returns without waiting for the command to finish, so the three-second
                    ' pause keeps the next print from starting right away.
                    Threading.Thread.Sleep(3000)
                End If
            End If


        Catch ex As Exception
            ' Closes a file left open when an error occurred before the normal Close. The error is
            ' then shown as an alert and not rethrown.
            If file IsNot Nothing Then file.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
