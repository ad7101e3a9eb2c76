' Builds a plain-text credit-note ticket 40 columns wide and sends it to a printer. The form's BE
' header, the rows of Tabla and many AppSettings keys supply the content. IsFacElectronica and
' IsMatricial pick one of three header layouts and decide whether raw printer escape bytes are
' written. The file is always closed before printing starts. In electronic mode the file goes to
' ImpresionTicket_BL with the composed document id; otherwise it is spooled through the shell. A
' separate routine shows or hides three toolbar buttons according to the user's access rights.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class VentaRapidaRetailEdit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Impresiones"
    ''' <summary>
    ''' Writes the ticket to a new file under ruta_impresion_pos and then prints it. Imprimir is
    ''' only checked on the non-electronic path; electronic mode always hands the file to
    ''' ImpresionTicket_BL. Any exception closes the writer and shows the message in AlertControl1
    ''' instead of propagating.
    ''' </summary>
    Public Sub Imprimir_Ticket_NC(ByVal NroDoc As String, ByVal Imprimir As Boolean)
        Dim TI As String
        Dim cant_itmx As Integer

        Dim fileName As System.IO.StreamWriter = Nothing
        Try
            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                ' For idempresa 4 in electronic mode, the company name setting is replaced before
                ' it is read for the header a few lines below.
                If System.Configuration.ConfigurationManager.AppSettings("idempresa") = 4 Then
                    Configuration.ConfigurationManager.AppSettings.Set("razon_social_pos", "EMPRESA DEMO CORP.")
                End If

            End If

            ' Every PadRight, PadLeft, StrDup and centring call below targets this width, so the
            ' 40-column layout changes with this one value.
            Dim long_linea As Integer = 40

            Dim narchivo As String

            Dim dr As DataRow
            Randomize()
            ' The name is the folder setting plus the text of a random Single, e.g. a path ending
            ' in "0.7055475.txt", so each call writes a separate file.
            narchivo = System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            fileName = System.IO.File.CreateText(narchivo)
            ' The escape-code lines are only written for non-electronic printing, where the file
            ' goes straight to the device.
            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

            Else
                fileName.WriteLine(Chr(27) & "!" & Chr(17))
            End If
            fileName.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("nombre_tienda_pos"), long_linea))
            fileName.WriteLine(Definiciones.Centrar_Impresion("ANEXO : " & System.Configuration.ConfigurationManager.AppSettings("codigo_anexo"), long_linea))
            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                fileName.WriteLine(StrDup(long_linea, " "))
            Else
                fileName.WriteLine(Chr(27) & "@")
            End If
            fileName.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("razon_social_pos"), long_linea))
            fileName.WriteLine(Definiciones.Centrar_Impresion("RUC : " & System.Configuration.ConfigurationManager.AppSettings("ruc_pos"), long_linea))
            fileName.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("direccion_pos"), long_linea))
            fileName.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("direccion_pos2"), long_linea))
            fileName.WriteLine(Definiciones.Centrar_Impresion("TELF. : " & System.Configuration.ConfigurationManager.AppSettings("telefono_pos"), long_linea))
            fileName.WriteLine(StrDup(long_linea, "="))
            Dim tserie As String = ""
            Dim Prefijo_Doc As String = String.Empty

            ' The prefix comes from the referenced document's code: "TB…" gives "B", "TF…" gives
            ' "F", any other "T…" leaves it empty, and a code that does not start with T keeps its
            ' first letter. An empty code makes Substring throw, which ends in the catch alert.
            tserie = BE.Documento_Ref.Substring(0, 1)
            Select Case BE.Documento_Ref.Substring(0, 1)
                Case "T" ' TICKET
                    Select Case BE.Documento_Ref.Substring(0, 2)
                        Case "TB"
                            Prefijo_Doc = "B"
                        Case "TF"
                            Prefijo_Doc = "F"
                    End Select
                Case Else
                    Prefijo_Doc = tserie
            End Select

            ' The two electronic layouts differ only in label padding. TI is assigned only in
            ' these branches, and only the electronic print path reads it.
            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") And System.Configuration.ConfigurationManager.AppSettings("IsMatricial").Equals("0") Then
                fileName.WriteLine(("Maq.Regist.Nro         : " & System.Configuration.ConfigurationManager.AppSettings("serie_impresora_pos")).PadRight(long_linea))
                fileName.WriteLine(("N. Crédito Electrónica : " & Prefijo_Doc & BE.Numero_Serie & "-" & Format(Val(BE.Numero_Documento), "0000000")).PadRight(long_linea))
                ' Val turns the document number into digits padded to seven places; for example,
                ' prefix "B" and number "25" give "B…-0000025". The series is formatted with "000"
                ' here but printed unformatted on the line above.
                TI = Prefijo_Doc & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")

                fileName.WriteLine(("Fecha                  : " & BE.Fecha.Date).PadRight(long_linea))

                ' Only codes 1 to 4 print a Tipo line; any other value prints nothing there.
                Select Case BE.tipo_notacredito
                    Case 1
                        fileName.WriteLine("Tipo                   : Por cambio de prenda.".PadRight(long_linea))
                    Case 2
                        fileName.WriteLine("Tipo                   : Por devolucion de dinero.".PadRight(long_linea))
                    Case 3
                        fileName.WriteLine("Tipo                   : Por acreditacion a cuenta.".PadRight(long_linea))
                    Case 4
                        fileName.WriteLine("Tipo                   : Por cambio cod. padre.".PadRight(long_linea))
                End Select

            ElseIf System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") And System.Configuration.ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                fileName.WriteLine(("Maq.Regist.Nro         : " & System.Configuration.ConfigurationManager.AppSettings("serie_impresora_pos")).PadRight(long_linea))
                fileName.WriteLine(("N. Crédito Electrónica : " & Prefijo_Doc & BE.Numero_Serie & "-" & Format(Val(BE.Numero_Documento), "0000000")).PadRight(long_linea))
                TI = Prefijo_Doc & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")

                fileName.WriteLine(("Fecha         : " & BE.Fecha.Date).PadRight(long_linea))

                Select Case BE.tipo_notacredito
                    Case 1
                        fileName.WriteLine("Tipo          : Por cambio de prenda.".PadRight(long_linea))
                    Case 2
                        fileName.WriteLine("Tipo          : Por devolucion de dinero.".PadRight(long_linea))
                    Case 3
                        fileName.WriteLine("Tipo          : Por acreditacion a cuenta.".PadRight(long_linea))
                    Case 4
                        fileName.WriteLine("Tipo          : Por cambio cod. padre.".PadRight(long_linea))
                End Select

            Else
                fileName.WriteLine(("Maq.Regist.Nro: " & System.Configuration.ConfigurationManager.AppSettings("serie_impresora_pos")).PadRight(long_linea))
                ' Non-electronic tickets show a fixed "NC " label and no prefix derived from the
                ' referenced document.
                fileName.WriteLine(("Ticket        : " & "NC " & BE.Numero_Serie & "-" & Format(Val(BE.Numero_Documento), "0000000")).PadRight(long_linea))
                fileName.WriteLine(("Fecha         : " & BE.Fecha.Date).PadRight(long_linea))

                Select Case BE.tipo_notacredito
                    Case 1
                        fileName.WriteLine("Tipo          : Por cambio de prenda.".PadRight(long_linea))
                    Case 2
                        fileName.WriteLine("Tipo          : Por devolucion de dinero.".PadRight(long_linea))
                    Case 3
                        fileName.WriteLine("Tipo          : Por acreditacion a cuenta.".PadRight(long_linea))
                    Case 4
                        fileName.WriteLine("Tipo          : Por cambio cod. padre.".PadRight(long_linea))
                End Select
            End If

            fileName.WriteLine(StrDup(long_linea, "="))
            ' The column widths are 16 + 5 + 1 + 8 + 1 + 8 = 39 characters, and each item row
            ' below uses the same widths so the figures line up.
            fileName.WriteLine("  Descripcion   ".PadLeft(16) + "" + "Cant.".PadLeft(5) + " " + "P.Unit.".PadLeft(8) + " " + "Total".PadLeft(8))
            fileName.WriteLine(StrDup(long_linea, "="))


            Dim precioConDescuento As Decimal
            For Each dr In Tabla.Rows

                ' Rows with zero or negative quantity are left off the ticket entirely.
                If dr("cantidad") > 0 Then

                    ' The unit price shown is the price less its percentage discount; the row
                    ' total is taken as stored. With rounding on, 33.50 at 10% gives 30.15, which
                    ' prints as 30.00; without rounding it prints as 30.15.
                    If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        precioConDescuento = Math.Round(dr("precio_unitario") - ((dr("porc_descuento") / 100) * dr("precio_unitario")))

                    Else
                        precioConDescuento = (dr("precio_unitario") - ((dr("porc_descuento") / 100) * dr("precio_unitario")))
                    End If

                    ' Each item takes two lines: the product code alone, then the description row
                    ' with the figures.
                    fileName.WriteLine((dr("codigo_producto")).ToString.PadRight(long_linea))

                    ' Descriptions longer than 16 characters are cut to 16 so the quantity column
                    ' keeps its position.
                    If dr("producto").ToString.Length > 16 Then

                        fileName.WriteLine(dr("producto").Substring(0, 16).ToString.PadRight(16) + "" + Format(dr("cantidad"), "n").PadLeft(5) + " " + Format(precioConDescuento, "n").PadLeft(8) + " " + Format(dr("importe_subtotal"), "n").PadLeft(8))
                        cant_itmx = cant_itmx + dr("cantidad")

                    Else

                        fileName.WriteLine(dr("producto").ToString.PadRight(16) + "" + Format(dr("cantidad"), "n").PadLeft(5) + " " + Format(precioConDescuento, "n").PadLeft(8) + " " + Format(dr("importe_subtotal"), "n").PadLeft(8))
                        cant_itmx = cant_itmx + dr("cantidad")

                    End If

                End If

            Next

            ' Totals right-align a label padded to 30 characters plus an amount padded to 9,
            ' ending one column before the line width.
            fileName.WriteLine(StrDup(10, "=").PadLeft(long_linea))
            fileName.WriteLine(("Sub Total " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) + "" + Format(BE.Importe_SubTotal, "n").PadLeft(9))
            ' The discount line appears only when the header discount is positive.
            If Convert.ToDouble(BE.Importe_Descuento) > 0 Then
                fileName.WriteLine(("Descuento " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) + "" + Format(BE.Importe_Descuento, "n").PadLeft(9))
            End If

            ' The IGV rate setting is shown with no decimals, so a setting of "18" prints as "IGV
            ' (18%)".
            fileName.WriteLine(("IGV (" & Format(CDec(System.Configuration.ConfigurationManager.AppSettings("igv")), "f0") & "%) " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) + "" + Format(BE.Importe_Impuesto, "n").PadLeft(9))
            fileName.WriteLine(("Total " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) + "" + Format(BE.Importe_Total, "n").PadLeft(9))

            fileName.WriteLine(StrDup(10, "=").PadLeft(long_linea))
            fileName.WriteLine(StrDup(long_linea, " "))

            fileName.WriteLine(("Cliente: " & Aux_Desc).PadRight(long_linea))

            ' The customer's identity number is printed only when S_Total exceeds the configured
            ' amount from which a document is required.
            If Convert.ToDouble(S_Total) > System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                fileName.WriteLine(("    DNI: " & Aux_Identidad).PadRight(long_linea))
            End If

            fileName.WriteLine(StrDup(long_linea, " "))

            ' Codes "003", "069" and the configured credit-note document code add the referenced
            ' document, its date and blank name, signature and ID lines to fill in by hand.
            If BE.Codigo_Documento = "003" Or BE.Codigo_Documento = "069" Or BE.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_notacredito") Then
                fileName.WriteLine(("Referencia: " & Documento_Ref_Back).PadRight(long_linea))
                fileName.WriteLine(("Fecha Ref : " & Format(fecha_doc_referencia, "dd/MM/yyyy")).PadRight(long_linea))
                fileName.WriteLine(("Tienda    : " & System.Configuration.ConfigurationManager.AppSettings("nombre_tienda_pos")).PadRight(long_linea))

                fileName.WriteLine(StrDup(long_linea, " "))
                fileName.WriteLine("Nombre : ")
                fileName.WriteLine(StrDup(long_linea, "_"))
                fileName.WriteLine(StrDup(long_linea, " "))

                fileName.WriteLine(StrDup(long_linea, "_"))
                fileName.WriteLine(StrDup(long_linea, " "))

                fileName.WriteLine("Firma : ")
                fileName.WriteLine(StrDup(long_linea, "_"))

                fileName.WriteLine("D.N.I. : ")
                fileName.WriteLine(StrDup(long_linea, "_"))

                fileName.WriteLine(StrDup(long_linea, " "))
            End If

            fileName.WriteLine(StrDup(long_linea, " "))
            ' The user id is padded to 22 characters and the date plus current time to 16, keeping
            ' the line within the width.
            fileName.WriteLine(("Usuario: " & System.Configuration.ConfigurationManager.AppSettings("usuario_id")).PadRight(22) + "" + (BE.Fecha.Date & " " & Format(Now(), "H:mm")).PadLeft(16))

            fileName.WriteLine(StrDup(long_linea, "="))

            ' The closing text comes from the document-type record and is stored in the form's
            ' BEDocumento field. Splitting on "|" lets one stored comment become several centred
            ' lines.
            BEDocumento = TelviZo.BusinessLogic.Documento_BL.Obtener_POS(BE.Codigo_Documento)
            If BEDocumento.Comentario <> "" Then

                Dim lineasc() As String = BEDocumento.Comentario.Split("|")
                If lineasc.Length >= 2 Then
                    For iline As Integer = 0 To lineasc.Length - 1
                        fileName.WriteLine(Definiciones.Centrar_Impresion(lineasc(iline), long_linea))
                    Next

                Else

                    If lineasc.Length = 1 Then
                        fileName.WriteLine(Definiciones.Centrar_Impresion(lineasc(0), long_linea))
                    ElseIf lineasc.Length = 0 Then
                        fileName.WriteLine(Definiciones.Centrar_Impresion(lineasc(0), long_linea))
                    End If

                End If

            End If

            ' Non-electronic output ends with further escape-byte lines for the printer.
            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

            Else
                fileName.WriteLine(Chr(27) & "d" & Chr(8))
                fileName.WriteLine(Chr(27) & "i")
            End If

            ' Electronic tickets add the authorisation resolution from RISunat, a notice that this
            ' is a printed copy of an electronic document, and the lookup URL. IsMatricial only
            ' changes where that notice wraps.
            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                fileName.WriteLine(StrDup(long_linea, " "))
                fileName.WriteLine(StrDup(long_linea, "="))
                fileName.WriteLine("Autorizado Mediante")
                fileName.WriteLine("Resolución Nro : " & System.Configuration.ConfigurationManager.AppSettings("RISunat") & "/SUNAT")
                If System.Configuration.ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                    fileName.WriteLine("Representación Impresa del comprobante ")
                    fileName.WriteLine("de venta electrónico, para consultar   ")
                    fileName.WriteLine("el documento ingrese a : ")
                Else
                    fileName.WriteLine("Representación Impresa del comprobante de ")
                    fileName.WriteLine("venta electrónico, para consultar el ")
                    fileName.WriteLine("documento ingrese a : ")

                End If

                fileName.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("URLSunat"), long_linea))
                fileName.WriteLine(StrDup(long_linea, " "))
                ' The default customer notice is printed only when observacion_documentos is
                ' empty.
                If System.Configuration.ConfigurationManager.AppSettings("observacion_documentos") <> "" Then

                Else

                    fileName.WriteLine("Estimado Cliente ")
                    fileName.WriteLine("Conserve su comprobante, es indispensable")
                    fileName.WriteLine("presentarlo para solicitar cambios o")
                    fileName.WriteLine("devoluciones.")
                End If

                fileName.WriteLine(StrDup(long_linea, "="))
            End If

            ' The writer is closed here so the whole file is flushed to disk before another
            ' process or component reads it.
            fileName.Close()

            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                Dim _impresionBL = New ImpresionTicket_BL()
                ' The printing component receives the file path and the id built in the electronic
                ' header branch.
                _impresionBL.ImprimirTicket(narchivo, TI, 0)
            Else
                If Imprimir Then
                    ' The file is sent with the shell print command to the configured port,
                    ' without waiting for it. The fixed three-second pause that follows gives the
                    ' spooler time before the method returns.
                    Shell("print /d:" + System.Configuration.ConfigurationManager.AppSettings("puerto_impresion_pos") + " " + Chr(34) & narchivo & Chr(34), 0, False)
                    System.Threading.Thread.Sleep(3000)
                End If
            End If

        Catch ex As Exception
            ' The writer may still be open if the failure happened while writing, so it is closed
            ' before the error is shown.
            If fileName IsNot Nothing Then fileName.Close()
            AlertControl1.Show(Me, "Error", ex.Message)
        End Try
    End Sub


#End Region

    ''' <summary>
    ''' Each button's Visibility is set to 0 when the user can access that Venta_Rapida action and
    ''' to 1 otherwise, checked once for each of the three buttons.
    ''' </summary>
    Sub validar_usuario()
        btnCliente.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Venta_Rapida, Definiciones.eTipoAcceso.Cliente), 0, 1)
        btnVendedor.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Venta_Rapida, Definiciones.eTipoAcceso.Vendedor), 0, 1)
        btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Venta_Rapida, Definiciones.eTipoAcceso.Imprimir), 0, 1)
    End Sub
End Class
