' Drives the retail quick-sale form's customer and seller search panel, and the printing of
' tickets after a sale. It writes plain-text receipts to the folder set in "ruta_impresion_pos"
' and sends them either to an electronic-invoicing print routine or to the Windows print command.
' Ticket is the entry point for printing. After a confirmation dialog it picks the sale, gift,
' credit-note, gift-card and voided receipts from the document code, the form's line table (Tabla)
' and the payment table (Tabla_FPV). The printing methods all read the same AppSettings keys and
' must run after the sale data is loaded into BE and the two tables.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities.General

Partial Public Class VentaRapidaRetailEditLocal
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Switches between the touch-panel and regular series/number inputs so that exactly one of
    ''' each pair is visible, depending on the "flag_touch_panel" setting.
    ''' </summary>
    Sub Validar_TouchPanel()
        If CBool(ConfigurationManager.AppSettings("flag_touch_panel")) = True Then
            Me.txtSerie_TouchPanel.Visible = True
            Me.txtSerie.Visible = False
            Me.txtNroCorrelativo_TouchPanel.Visible = True
            Me.txtNroCorrelativo.Visible = False
        Else
            Me.txtSerie.Visible = True
            Me.txtSerie_TouchPanel.Visible = False
            Me.txtNroCorrelativo.Visible = True
            Me.txtNroCorrelativo_TouchPanel.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Reconfigures the shared search control busGeneral. Btn true with Tipo_Btn 2 selects seller
    ''' search. Btn true with Tipo_Btn 3 selects customer search. Btn false always resets to
    ''' customer search. Any other Tipo_Btn leaves the search settings unchanged and only clears and
    ''' refocuses the input.
    ''' </summary>
    Sub Validar_Panel_Producto(ByVal Btn As Boolean, ByVal Tipo_Btn As Integer)

        Try
            If Btn Then
                ' The two toggle buttons act as a pair: choosing seller unchecks customer and vice
                ' versa, so at most one stays checked.
                If Tipo_Btn = 2 Then
                    btnCliente.Checked = False
                    lbGeneral.Text = "Vendedor: "
                    busGeneral.TipoBusqueda = eBusqueda_Nuevo.Vendedor
                    ' Sellers are searched unfiltered and can't be added or edited from here,
                    ' unlike customers below.
                    busGeneral.Filtro = Nothing
                    busGeneral.Agregar = False
                    busGeneral.Editar = False
                ElseIf Tipo_Btn = 3 Then
                    btnVendedor.Checked = False
                    lbGeneral.Text = "Cliente: "
                    busGeneral.TipoBusqueda = eBusqueda_Nuevo.ProveedoresClientes
                    ' Customer searches are restricted to records whose tipo_persona is 1, and
                    ' allow creating or editing a customer inline.
                    busGeneral.Filtro = "a.tipo_persona=1"
                    busGeneral.Agregar = True
                    busGeneral.Editar = True
                End If

                ' On touch setups the on-screen letter pad UcLetras collects the text and its
                ' popup opens at once. Otherwise the search box itself is cleared and focused for
                ' keyboard entry.
                If CBool(ConfigurationManager.AppSettings("flag_touch_panel")) = True Then
                    Me.UcLetras.EditValue = ""
                    Me.UcLetras.Visible = True
                    Me.UcLetras.popTexto.ShowPopup()
                Else
                    Me.busGeneral.popTexto.EditValue = ""
                    Me.busGeneral.Focus()
                End If
            Else
                ' The reset path repeats the customer configuration and hides the letter pad,
                ' whatever the touch setting.
                btnVendedor.Checked = False
                lbGeneral.Text = "Cliente: "
                busGeneral.TipoBusqueda = eBusqueda_Nuevo.ProveedoresClientes
                busGeneral.Filtro = "a.tipo_persona=1"
                busGeneral.Agregar = True
                busGeneral.Editar = True
                Me.UcLetras.EditValue = ""
                Me.UcLetras.Visible = False
                Me.busGeneral.popTexto.EditValue = ""
                Me.busGeneral.Focus()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Prints every receipt that applies to the document identified by ID. When "usuario_id" is "Q"
    ''' each receipt gets its own Yes/No prompt, where No passes Imprimir=False so the text file is
    ''' only written to the print folder. Any other user prints every receipt directly with
    ''' Imprimir=True.
    ''' </summary>
    Sub Ticket(ByVal ID As String)
        Dim Msg As New Mensaje_Confirmacion
        Msg.Titulo = "Imprimir"
        Msg.Mensaje = "¿Esta seguro que desea imprimir?, si ha realizado cambios primero debe guardarlos"
        Msg.ShowDialog()
        ' Tag "1" marks a dialog that was answered; only then is Respuesta consulted, so closing
        ' the dialog any other way prints nothing.
        If Msg.Tag = "1" Then
            If Msg.Respuesta = True Then
                If ConfigurationManager.AppSettings("usuario_id") = "Q" Then
                    ' In the prompted path only code "001" counts as a sale ticket. The direct
                    ' path below also accepts the configured factura and boleta ticket codes.
                    If Me.BE.Codigo_Documento = "001" Then
                        If ConfigurationManager.AppSettings("flag_no_ticket_ft_pos") <> "S" Then
                            Dim Msg2 As New Mensaje_Confirmacion
                            Msg2.Titulo = "Imprimir"
                            Msg2.Mensaje = "Desea imprimir el Doc. Nº: " & ID & ". Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")
                            Msg2.ShowDialog()
                            If Msg2.Tag = "1" Then
                                If Msg2.Respuesta = True Then
                                    Imprimir_Ticket_FT_BV(ID, True)
                                Else
                                    Imprimir_Ticket_FT_BV(ID, False)
                                End If
                            End If
                        End If
                    Else
                        ' The credit-note layout is used for codes "003", "069" and the configured
                        ' credit-note ticket code. Every other code gets the sale layout. Both are
                        ' skipped when "credencial" equals the literal compared here.
                        If ConfigurationManager.AppSettings("credencial") <> "BELBETO" Then
                            Dim Msg2 As New Mensaje_Confirmacion
                            Msg2.Titulo = "Imprimir"
                            Msg2.Mensaje = "Desea imprimir el Doc. Nº: " & ID & ". Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")
                            Msg2.ShowDialog()
                            If Msg2.Tag = "1" Then
                                If Msg2.Respuesta = True Then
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
                        End If
                    End If

                    ' Sums cantidad_regalo over all sale lines. For example, lines with 0 and 2
                    ' gift units give c = 2, so a gift ticket is offered; all zeros skip it.
                    Dim c = 0
                    For Each row As DataRow In Me.Tabla.Rows
                        c = c + row("cantidad_regalo")
                    Next
                    If c > 0 Then
                        Dim Msg2 As New Mensaje_Confirmacion
                        Msg2.Titulo = "Imprimir"
                        Msg2.Mensaje = "Desea imprimir el Ticket de Regalo. Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")
                        Msg2.ShowDialog()
                        If Msg2.Tag = "1" Then
                            If Msg2.Respuesta = True Then
                                Imprimir_Ticket_Regalo(ID, True)
                            Else
                                Imprimir_Ticket_Regalo(ID, False)
                            End If
                        End If
                    End If

                    ' Counts payments of form "004" that leave a positive nc_diferencia. Any such
                    ' row triggers the credit-note-to-apply receipt, which prints all of them
                    ' itself.
                    Dim c1 = 0
                    For Each row As DataRow In Tabla_FPV.Rows
                        If row("codigo_forma_pagoventa") = "004" And row("nc_diferencia") > 0 Then
                            c1 = c1 + 1
                        End If
                    Next
                    If c1 > 0 Then
                        Dim Msg2 As New Mensaje_Confirmacion
                        Msg2.Titulo = "Imprimir"
                        Msg2.Mensaje = "Desea imprimir la Nota de Credito a aplicar. Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")
                        Msg2.ShowDialog()
                        If Msg2.Tag = "1" Then
                            If Msg2.Respuesta = True Then
                                Imprimir_Ticket_Nota_Credito_Aplicar(True)
                            Else
                                Imprimir_Ticket_Nota_Credito_Aplicar(False)
                            End If
                        End If
                    End If

                    ' Uses the same filter as Imprimir_Ticket_Gift_Card_Aplicar: rows paid with
                    ' the configured gift-card code that have a positive gift_diferencia.
                    Dim c2 = 0
                    For Each row As DataRow In Tabla_FPV.Rows
                        If row("codigo_forma_pagoventa") = CStr(ConfigurationManager.AppSettings("codigo_gift_card_pos")) And row("gift_diferencia") > 0 Then
                            c2 = c2 + 1
                        End If
                    Next
                    If c2 > 0 Then
                        Dim Msg2 As New Mensaje_Confirmacion
                        Msg2.Titulo = "Imprimir"
                        Msg2.Mensaje = "Desea imprimir el Gift Card a aplicar. Si ELIGE NO la impresion se direccionara al archivo " & ConfigurationManager.AppSettings("ruta_impresion_pos")
                        Msg2.ShowDialog()
                        If Msg2.Tag = "1" Then
                            If Msg2.Respuesta = True Then
                                Imprimir_Ticket_Gift_Card_Aplicar(True)
                            Else
                                Imprimir_Ticket_Gift_Card_Aplicar(False)
                            End If
                        End If
                    End If
                Else
                    ' Direct path without prompts: same receipt choices, each printed with
                    ' Imprimir=True.
                    If Me.BE.Codigo_Documento = "001" Or Me.BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_factura") Or Me.BE.Codigo_Documento = ConfigurationManager.AppSettings("doc_ticket_boleta") Then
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

                    Dim c = 0
                    For Each row As DataRow In Me.Tabla.Rows
                        c = c + row("cantidad_regalo")
                    Next
                    If c > 0 Then
                        Imprimir_Ticket_Regalo(ID, True)
                    End If

                    Dim c1 = 0
                    For Each row As DataRow In Tabla_FPV.Rows
                        If row("codigo_forma_pagoventa") = "004" And row("nc_diferencia") > 0 Then
                            c1 = c1 + 1
                        End If
                    Next
                    If c1 > 0 Then
                        Imprimir_Ticket_Nota_Credito_Aplicar(True)
                    End If

                    Dim c2 = 0
                    For Each row As DataRow In Tabla_FPV.Rows
                        If row("codigo_forma_pagoventa") = CStr(ConfigurationManager.AppSettings("codigo_gift_card_pos")) And row("gift_diferencia") > 0 Then
                            c2 = c2 + 1
                        End If
                    Next
                    If c2 > 0 Then
                        Imprimir_Ticket_Gift_Card_Aplicar(True)
                    End If

                    ' Only this direct path prints the voided-document notice, for documents in
                    ' state "05"; the prompted path above never prints it.
                    If Me.BE.Codigo_Estado = "05" Then
                        ImprimirTicketAnulado(ID, True)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes a short voided-document notice for NroDoc to a new text file, then prints it. In
    ''' electronic mode it goes through ImpresionTicket_BL, and the Imprimir flag is ignored.
    ''' Otherwise it goes to the configured printer port only when Imprimir is True, and the file is
    ''' left in the folder.
    ''' </summary>
    Sub ImprimirTicketAnulado(ByVal NroDoc As String, ByVal Imprimir As Boolean)
        Dim objWriText As IO.StreamWriter = Nothing
        Try
            ' Every centred or padded line is laid out for a 40-character paper width.
            Dim C_ancho = 40
            ' The file name is the string form of Rnd() after seeding from the timer. For example,
            ' 0.7055475 gives "<ruta_impresion_pos>0.7055475.txt". The setting must therefore end
            ' with a path separator for the file to land inside the folder.
            Randomize()
            Dim RutaFile As String = (CStr(ConfigurationManager.AppSettings("ruta_impresion_pos")) + (CStr(Rnd()) + ".txt"))
            objWriText = IO.File.CreateText(RutaFile)
            ' Raw control sequences starting with character 27 are written only for non-electronic
            ' printers. The empty branch means electronic output gets plain text only.
            If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("1")) Then
            Else
                objWriText.WriteLine(ChrW(27) + "!" + ChrW(17))
            End If

            objWriText.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), C_ancho))
            If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("1")) Then
            Else
                objWriText.WriteLine(ChrW(27) + "@")
            End If

            objWriText.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), C_ancho))
            objWriText.WriteLine(Definiciones.Centrar_Impresion(("RUC : " + (CStr(ConfigurationManager.AppSettings("ruc_pos")))), C_ancho))
            objWriText.WriteLine(Definiciones.Centrar_Impresion(CStr(ConfigurationManager.AppSettings("direccion_pos")), C_ancho))
            objWriText.WriteLine(Definiciones.Centrar_Impresion(CStr(ConfigurationManager.AppSettings("direccion_pos2")), C_ancho))
            objWriText.WriteLine(Definiciones.Centrar_Impresion(("TELF. : " + (CStr(ConfigurationManager.AppSettings("telefono_pos")))), C_ancho))
            objWriText.WriteLine(StrDup(C_ancho, "="))
            objWriText.WriteLine(Definiciones.Centrar_Impresion("DOCUMENTO ANULADO", C_ancho))
            objWriText.WriteLine(StrDup(C_ancho, "="))
            objWriText.WriteLine(StrDup(C_ancho, " "))
            ' PadRight fills short lines to 40 characters but doesn't cut longer ones, so a long
            ' document number can overflow the paper width.
            objWriText.WriteLine(("   NRO DOC : " + (NroDoc)).PadRight(40))
            objWriText.WriteLine(("   FECHA   : " + (Definiciones.MiFechaDDMMYYYYHora(Now))).PadRight(40))

            ' Electronic output ends with two blank lines. Otherwise the trailing control
            ' sequences written for the printer follow.
            If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("1")) Then
                objWriText.WriteLine(StrDup(C_ancho, " "))
                objWriText.WriteLine(StrDup(C_ancho, " "))
            Else
                objWriText.WriteLine(ChrW(27) + "d" + ChrW(8))
                objWriText.WriteLine(ChrW(27) + "i")
            End If

            ' The writer is closed before printing so the buffered text is flushed to disk before
            ' another process reads the file.
            objWriText.Close()
            If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("1")) Then
                'imprimeELectronica
                Dim objtic As New ImpresionTicket_BL
                ' The electronic routine receives the file path, an empty string, "1" and 0.
                objtic.ImprimirTicket(RutaFile, "", CStr(1), 0)
            Else
                If Imprimir Then
                    ' Runs the Windows print command hidden and without waiting. The path is
                    ' quoted so spaces in the folder still work.
                    Shell("print /d:" + (CStr(ConfigurationManager.AppSettings("puerto_impresion_pos")) + (" " + ("""" + (RutaFile + """")))), AppWinStyle.Hide, False)
                    ' The fixed 3-second pause holds the UI thread, giving the print command time
                    ' to read the file before the caller continues.
                    System.Threading.Thread.Sleep(3000)
                End If
            End If

        Catch ex As Exception
            ' The writer may still be open if writing failed, so it is closed here before the
            ' error is shown in the form's alert control.
            If objWriText IsNot Nothing Then objWriText.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Writes one "gift card to apply" block per payment row that used the configured gift-card
    ''' code and still has a positive gift_diferencia. All the blocks go into a single file that is
    ''' printed once. If no row matches, an empty file is still created and sent to print.
    ''' </summary>
    Sub Imprimir_Ticket_Gift_Card_Aplicar(ByVal Imprimir As Boolean)
        Dim objWriText As IO.StreamWriter = Nothing
        Try
            Dim C_ancho = 40
            Randomize()
            Dim RutaFile As String = (CStr(ConfigurationManager.AppSettings("ruta_impresion_pos")) + (CStr(Rnd()) + ".txt"))
            objWriText = IO.File.CreateText(RutaFile)
            ' The header, store details and closing control codes are repeated inside the loop, so
            ' each card prints as a separate self-contained slip within the same job.
            For Each row As DataRow In Tabla_FPV.Rows
                If row("codigo_forma_pagoventa") = CStr(ConfigurationManager.AppSettings("codigo_gift_card_pos")) And row("gift_diferencia") > 0 Then
                    If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("1")) Then
                    Else
                        objWriText.WriteLine(ChrW(27) + "!" + ChrW(17))
                    End If

                    objWriText.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("nombre_tienda_pos"), C_ancho))
                    ' Unlike the voided notice, electronic mode adds a blank line after the store
                    ' name here instead of a control sequence.
                    If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("1")) Then
                        objWriText.WriteLine(StrDup(C_ancho, " "))
                    Else
                        objWriText.WriteLine(ChrW(27) + "@")
                    End If

                    objWriText.WriteLine(Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), C_ancho))
                    objWriText.WriteLine(Definiciones.Centrar_Impresion(("RUC : " + (CStr(ConfigurationManager.AppSettings("ruc_pos")))), C_ancho))
                    objWriText.WriteLine(Definiciones.Centrar_Impresion(CStr(ConfigurationManager.AppSettings("direccion_pos")), C_ancho))
                    objWriText.WriteLine(Definiciones.Centrar_Impresion(("TELF. : " + (CStr(ConfigurationManager.AppSettings("telefono_pos")))), C_ancho))
                    objWriText.WriteLine(StrDup(C_ancho, "="))
                    objWriText.WriteLine(Definiciones.Centrar_Impresion("GIFT CARD POR APLICAR", C_ancho))
                    objWriText.WriteLine(StrDup(C_ancho, "="))
                    objWriText.WriteLine(StrDup(C_ancho, " "))

                    ' Card number and date come straight from the payment row's gift_card and
                    ' gift_fecha columns, converted with their default string form.
                    objWriText.WriteLine(("GIFT CARD : " & row("gift_card")).PadRight(C_ancho))
                    objWriText.WriteLine(("FECHA     : " & row("gift_fecha")).PadRight(C_ancho))
                    ' The remaining balance uses format "n", the current culture's grouped number
                    ' format. For example, 1234.5 shows as "1,234.50" under en-US, after the
                    ' "moneda_mn" currency label.
                    objWriText.WriteLine(("IMPORTE   : " + ConfigurationManager.AppSettings("moneda_mn") + " " + Format(row("gift_diferencia"), "n")).PadRight((C_ancho)))

                    objWriText.WriteLine(StrDup(C_ancho, " "))
                    objWriText.WriteLine(Definiciones.Centrar_Impresion("GUARDE ESTE DOCUMENTO Y PRESENTELO", C_ancho))
                    objWriText.WriteLine(Definiciones.Centrar_Impresion("EN SU PROXIMA COMPRA", C_ancho))

                    If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("1")) Then
                        objWriText.WriteLine(StrDup(C_ancho, " "))
                        objWriText.WriteLine(StrDup(C_ancho, " "))
                    Else
                        objWriText.WriteLine(ChrW(27) + "d" + ChrW(8))
                        objWriText.WriteLine(ChrW(27) + "i")
                    End If
                End If
            Next
            ' The same close-then-print order as the voided notice applies: the file must be
            ' complete on disk before either print route reads it.
            objWriText.Close()
            If (ConfigurationManager.AppSettings("IsFacElectronica").Equals("1")) Then
                'imprimeELectronica
                Dim objtic As New ImpresionTicket_BL
                objtic.ImprimirTicket(RutaFile, "", CStr(1), 0)
            Else
                ' When Imprimir is False on a non-electronic setup the slip file is only left in
                ' the print folder, as the prompt in Ticket tells the user.
                If Imprimir Then
                    Shell("print /d:" + (CStr(ConfigurationManager.AppSettings("puerto_impresion_pos")) + (" " + ("""" + (RutaFile + """")))), AppWinStyle.Hide, False)
                    System.Threading.Thread.Sleep(3000)
                End If
            End If
        Catch ex As Exception
            If objWriText IsNot Nothing Then objWriText.Close()
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
