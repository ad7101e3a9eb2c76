' Prints a credit-note ticket and sets which toolbar buttons the current user can see.
' Imprimir_Ticket_NC builds a 40-column text ticket from the form's document entity BE, its line
' table Tabla, the client fields and application settings, and writes it to a file. It then hands
' that file to ImpresionTicket_BL when IsFacElectronica is "1", or to the shell print command
' otherwise. IsFacElectronica and IsMatricial choose the header layout and whether raw escape
' sequences are written. validar_usuario shows or hides three bar buttons according to UsuarioBL
' access checks.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.Accessibility
Imports System.IO
Imports DevExpress.XtraBars.Ribbon.ViewInfo
Imports Utilitarios.Funciones
Imports Utilitarios
Imports RabbitMQ.Client
Imports SPM
Partial Public Class VentaRapidaRetailEditLocal
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes the ticket line by line to a new file, closes it, then prints it. NroDoc is not read
    ''' here, and Imprimir only matters on the non-electronic path. The catch closes the writer and
    ''' shows the message in AlertControl1 without rethrowing, so the caller never sees a failure
    ''' and a partly written file can remain on disk.
    ''' </summary>
    Sub Imprimir_Ticket_NC(ByVal NroDoc As String, Imprimir As Boolean)
        Dim objStreamWriter As StreamWriter = Nothing
        Try
            ' Changes razon_social_pos in the in-process AppSettings collection when electronic
            ' mode is on and idempresa equals 4. The new value is what the header line further
            ' down prints, and any later reader in the same process sees it too.
            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

                If System.Configuration.ConfigurationManager.AppSettings("idempresa") = 4 Then
                    System.Configuration.ConfigurationManager.AppSettings.Set("razon_social_pos", "EMPRESA MODELO SAC")
                End If
            End If

            Dim x As String
            ' NroLineas is the ticket width in characters, and every padded or centered line is
            ' sized against it.
            Dim NroLineas As Integer = 40
            Randomize()
            ' The file name is the configured print folder, then the text of a pseudo-random
            ' number in the range 0 to 1, then ".txt". Randomize reseeds the generator from the
            ' clock first.
            Dim ArchivoNombre As String = System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos") & Rnd() & ".txt"
            objStreamWriter = File.CreateText(ArchivoNombre)

            ' Raw escape sequences (ChrW(27) plus control characters) are written only in
            ' non-electronic mode. Electronic mode leaves the branch empty, or writes a blank
            ' padded line in its place.
            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

            Else
                objStreamWriter.WriteLine(ChrW(27) & "!" & ChrW(17))
            End If

            objStreamWriter.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("nombre_tienda_pos"), NroLineas))

            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                objStreamWriter.WriteLine(StrDup(NroLineas, " "))
            Else
                objStreamWriter.WriteLine(ChrW(27) & "@")
            End If

            objStreamWriter.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("razon_social_pos"), NroLineas))
            objStreamWriter.WriteLine(Definiciones.Centrar_Impresion("RUC : " & System.Configuration.ConfigurationManager.AppSettings("ruc_pos"), NroLineas))
            objStreamWriter.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("direccion_pos"), NroLineas))
            objStreamWriter.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("direccion_pos2"), NroLineas))
            objStreamWriter.WriteLine(Definiciones.Centrar_Impresion("TELF. : " & System.Configuration.ConfigurationManager.AppSettings("telefono_pos"), NroLineas))
            objStreamWriter.WriteLine(StrDup(NroLineas, "="))

            Dim serieDoc As String = ""
            Dim letraDoc As String = String.Empty
            ' letraDoc is the letter placed before the series number. A reference starting "TB"
            ' gives "B" and one starting "TF" gives "F". Any other "T" prefix leaves it empty, and
            ' a non-"T" reference uses its own first character, so "F001-12" gives "F".
            serieDoc = BE.Documento_Ref.Substring(0, 1)

            Select Case BE.Documento_Ref.Substring(0, 1)

                Case "T"
                    Select Case BE.Documento_Ref.Substring(0, 2)
                        Case "TB"
                            letraDoc = "B"
                        Case "TF"
                            letraDoc = "F"
                    End Select

                Case Else
                    letraDoc = serieDoc
            End Select

            ' Three header layouts are possible. Electronic and non-dot-matrix uses wide labels.
            ' Electronic and dot-matrix prints the same number line with narrower date and type
            ' labels. Every other combination prints "Ticket : NC" with no letter.
            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") And System.Configuration.ConfigurationManager.AppSettings("IsMatricial").Equals("0") Then
                objStreamWriter.WriteLine(("Maq.Regist.Nro         : " & System.Configuration.ConfigurationManager.AppSettings("serie_impresora_pos")).PadRight(NroLineas))
                objStreamWriter.WriteLine(("N. Crédito Electrónica : " & letraDoc & BE.Numero_Serie & "-" & Format(Val(BE.Numero_Documento), "0000000")).PadRight(NroLineas))
                ' x is the document identifier passed to ImprimirTicket. With letraDoc "B" and
                ' Numero_Documento "45", Val gives 45 and the "0000000" format gives "0000045", so
                ' x becomes "B", then the series through the "000" format, then "-0000045".
                x = letraDoc & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")
                objStreamWriter.WriteLine(("Fecha                  : " & BE.Fecha.Date).PadRight(NroLineas))
                ' tipo_notacredito values 1 to 4 each print a reason line. Any other value prints
                ' no type line at all.
                Select Case BE.tipo_notacredito
                    Case 1
                        objStreamWriter.WriteLine("Tipo                   : Por cambio de prenda.".PadRight(NroLineas))
                    Case 2
                        objStreamWriter.WriteLine("Tipo                   : Por devolucion de dinero.".PadRight(NroLineas))
                    Case 3
                        objStreamWriter.WriteLine("Tipo                   : Por acreditacion a cuenta.".PadRight(NroLineas))
                    Case 4
                        objStreamWriter.WriteLine("Tipo                   : Por cambio cod. padre.".PadRight(NroLineas))
                End Select
            Else
                If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") And System.Configuration.ConfigurationManager.AppSettings("IsMatricial").Equals("1") Then
                    objStreamWriter.WriteLine(("Maq.Regist.Nro         : " & System.Configuration.ConfigurationManager.AppSettings("serie_impresora_pos")).PadRight(NroLineas))
                    objStreamWriter.WriteLine(("N. Crédito Electrónica : " & letraDoc & BE.Numero_Serie & "-" & Format(Val(BE.Numero_Documento), "0000000")).PadRight(NroLineas))
                    x = letraDoc & Format(BE.Numero_Serie, "000") & "-" & Format(Val(BE.Numero_Documento), "0000000")
                    objStreamWriter.WriteLine(("Fecha         : " & BE.Fecha.Date).PadRight(NroLineas))
                    Select Case BE.tipo_notacredito
                        Case 1
                            objStreamWriter.WriteLine("Tipo          : Por cambio de prenda.".PadRight(NroLineas))
                        Case 2
                            objStreamWriter.WriteLine("Tipo          : Por devolucion de dinero.".PadRight(NroLineas))
                        Case 3
                            objStreamWriter.WriteLine("Tipo          : Por acreditacion a cuenta.".PadRight(NroLineas))
                        Case 4
                            objStreamWriter.WriteLine("Tipo          : Por cambio cod. padre.".PadRight(NroLineas))
                    End Select
                Else
                    objStreamWriter.WriteLine(("Maq.Regist.Nro: " & System.Configuration.ConfigurationManager.AppSettings("serie_impresora_pos")).PadRight(NroLineas))
                    objStreamWriter.WriteLine(("Ticket        : NC " & BE.Numero_Serie & "-" & Format(Val(BE.Numero_Documento), "0000000")).PadRight(NroLineas))
                    objStreamWriter.WriteLine(("Fecha         : " & BE.Fecha.Date).PadRight(NroLineas))
                    Select Case BE.tipo_notacredito
                        Case 1
                            objStreamWriter.WriteLine("Tipo          : Por cambio de prenda.".PadRight(NroLineas))
                        Case 2
                            objStreamWriter.WriteLine("Tipo          : Por devolucion de dinero.".PadRight(NroLineas))
                        Case 3
                            objStreamWriter.WriteLine("Tipo          : Por acreditacion a cuenta.".PadRight(NroLineas))
                        Case 4
                            objStreamWriter.WriteLine("Tipo          : Por cambio cod. padre.".PadRight(NroLineas))
                    End Select
                End If
            End If
            objStreamWriter.WriteLine(StrDup(NroLineas, "="))

            ' Column widths are 16 for the description, 5 for quantity, 8 for unit price and 8 for
            ' total, with single spaces between. That makes 39 characters, within the 40-column
            ' width, and the item rows below use the same widths.
            objStreamWriter.WriteLine("  Descripcion   ".PadLeft(16) + "" + "Cant.".PadLeft(5) + " " + "P.Unit.".PadLeft(8) + " " + "Total".PadLeft(8))
            objStreamWriter.WriteLine(StrDup(NroLineas, "="))
            Dim NroProductos As Integer
            For Each ItemRow As DataRow In Tabla.Rows
                ' Rows with a quantity of zero or less are skipped entirely and add nothing to
                ' NroProductos.
                If ItemRow("cantidad") > 0 Then
                    Dim PrecioNeto As Decimal

                    ' The net unit price is the unit price less its percentage discount. With
                    ' 49.90 and 10, it is 49.90 - 4.99 = 44.91, and when redondea_igv_pos is "S",
                    ' Math.Round turns that into 45.
                    If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                        PrecioNeto = Math.Round(ItemRow("precio_unitario") - ((ItemRow("porc_descuento") / 100) * (ItemRow("precio_unitario"))))
                    Else
                        PrecioNeto = ItemRow("precio_unitario") - ((ItemRow("porc_descuento") / 100) * (ItemRow("precio_unitario")))
                    End If

                    objStreamWriter.WriteLine(ItemRow("codigo_producto").ToString().PadRight(NroLineas))

                    ' Product names longer than 16 characters are cut to their first 16, so the
                    ' quantity column always starts at position 17.
                    If ItemRow("producto").ToString.Length > 16 Then
                        objStreamWriter.WriteLine(ItemRow("producto").Substring(0, 16).ToString().PadRight(16) + "" + Format((ItemRow("cantidad")), "n").PadLeft(5) + " " + Format((PrecioNeto), "n").PadLeft(8) + " " + Format((ItemRow("importe_subtotal")), "n").PadLeft(8))
                        NroProductos += ItemRow("cantidad")
                    Else
                        objStreamWriter.WriteLine(ItemRow("producto").ToString().PadRight(16) + "" + Format((ItemRow("cantidad")), "n").PadLeft(5) + " " + Format((PrecioNeto), "n").PadLeft(8) + " " + Format((ItemRow("importe_subtotal")), "n").PadLeft(8))
                        NroProductos += ItemRow("cantidad")
                    End If
                End If
            Next

            objStreamWriter.WriteLine(StrDup(10, "=").PadLeft(NroLineas))

            ' Each totals label is right-aligned in 30 characters, followed by the amount
            ' right-aligned in 9. The label ends at column 30 and the amount at column 39.
            objStreamWriter.WriteLine(("Sub Total " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) + Format((BE.Importe_SubTotal), "n").PadLeft(9))

            ' The discount line appears only when Importe_Descuento is above zero. Subtotal, tax
            ' and total are always printed.
            If Convert.ToDouble(BE.Importe_Descuento) > 0 Then
                objStreamWriter.WriteLine(("Descuento " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) + Format((BE.Importe_Descuento), "n").PadLeft(9))
            End If

            ' The tax rate setting is shown without decimals, so a setting of 18 prints "IGV
            ' (18%)" followed by the currency setting.
            objStreamWriter.WriteLine(("IGV (" & Format(CDec(System.Configuration.ConfigurationManager.AppSettings("igv")), "f0") & "%) " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) + Format((BE.Importe_Impuesto), "n").PadLeft(9))
            objStreamWriter.WriteLine(("Total " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn") & " ").PadLeft(30) + Format((BE.Importe_Total), "n").PadLeft(9))

            objStreamWriter.WriteLine(StrDup(10, "=").PadLeft(NroLineas))

            objStreamWriter.WriteLine(StrDup(NroLineas, " "))

            objStreamWriter.WriteLine(("Cliente: " & Aux_Desc).PadRight(NroLineas))

            ' The DNI line is printed only when S_Total exceeds the importe_doc_obligatorio_pos
            ' setting. The client name line above is always printed.
            If Convert.ToDouble(S_Total) > System.Configuration.ConfigurationManager.AppSettings("importe_doc_obligatorio_pos") Then
                objStreamWriter.WriteLine(("    DNI: " & Aux_Identidad).PadRight(NroLineas))
            End If

            objStreamWriter.WriteLine(StrDup(NroLineas, " "))

            ' For codes "003" and "069", or the code configured in doc_ticket_notacredito, a block
            ' is added with the referenced document, its date and the store. Blank lines for name,
            ' signature and DNI follow.
            If BE.Codigo_Documento = "003" Or BE.Codigo_Documento = "069" Or BE.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_notacredito") Then
                objStreamWriter.WriteLine(("Referencia: " & Documento_Ref_Back).PadRight(NroLineas))
                objStreamWriter.WriteLine(("Fecha Ref : " & Format(fecha_doc_referencia, "dd/MM/yyyy")).PadRight(NroLineas))
                objStreamWriter.WriteLine(("Tienda    : " & System.Configuration.ConfigurationManager.AppSettings("nombre_tienda_pos")).PadRight(NroLineas))
                objStreamWriter.WriteLine(StrDup(NroLineas, " "))

                objStreamWriter.WriteLine("Nombre : ")
                objStreamWriter.WriteLine(StrDup(NroLineas, "_"))
                objStreamWriter.WriteLine(StrDup(NroLineas, " "))
                objStreamWriter.WriteLine(StrDup(NroLineas, "_"))
                objStreamWriter.WriteLine(StrDup(NroLineas, " "))
                objStreamWriter.WriteLine("Firma : ")
                objStreamWriter.WriteLine(StrDup(NroLineas, "_"))
                objStreamWriter.WriteLine("D.N.I. : ")
                objStreamWriter.WriteLine(StrDup(NroLineas, "_"))

                objStreamWriter.WriteLine(StrDup(NroLineas, " "))

            End If

            objStreamWriter.WriteLine(StrDup(NroLineas, " "))

            ' The user id is padded to 22 characters and the date with the current time is
            ' right-aligned in 16, giving 38 characters.
            objStreamWriter.WriteLine(("Usuario: " & System.Configuration.ConfigurationManager.AppSettings("usuario_id")).PadRight(22) + (BE.Fecha.Date & " " & Format((Now), "H:mm")).PadLeft(16))

            objStreamWriter.WriteLine(StrDup(NroLineas, "="))

            ' BEDocumento is replaced with the POS document record for BE.Codigo_Documento. Its
            ' Comentario supplies the closing lines.
            BEDocumento = Documento_BL.Obtener_POS(BE.Codigo_Documento)

            If BEDocumento.Comentario <> "" Then
                Dim ComentarioDoc() As String
                ' Comentario is split on "|". Up to the first three parts are each centered on
                ' their own line, and any parts beyond the third are dropped. An empty Comentario
                ' prints nothing.
                ComentarioDoc = BEDocumento.Comentario.Split("|"c)

                If ComentarioDoc.Length >= 3 Then
                    objStreamWriter.WriteLine(Definiciones.Centrar_Impresion(ComentarioDoc(0), NroLineas))
                    objStreamWriter.WriteLine(Definiciones.Centrar_Impresion(ComentarioDoc(1), NroLineas))
                    objStreamWriter.WriteLine(Definiciones.Centrar_Impresion(ComentarioDoc(2), NroLineas))
                ElseIf ComentarioDoc.Length = 2 Then
                    objStreamWriter.WriteLine(Definiciones.Centrar_Impresion(ComentarioDoc(0), NroLineas))
                    objStreamWriter.WriteLine(Definiciones.Centrar_Impresion(ComentarioDoc(1), NroLineas))
                ElseIf ComentarioDoc.Length = 1 Then
                    objStreamWriter.WriteLine(Definiciones.Centrar_Impresion(ComentarioDoc(0), NroLineas))
                End If
            End If

            ' Non-electronic tickets end with two more escape sequences written before the file is
            ' closed.
            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then

            Else
                objStreamWriter.WriteLine(ChrW(27) & "d" & ChrW(8))
                objStreamWriter.WriteLine(ChrW(27) & "i")
            End If


            ' The electronic footer adds the resolution line and a representation notice chosen by
            ' document code: "001"/"067" for an invoice, "002"/"068" for a receipt, "003"/"069"
            ' for a credit note. Any other code gets no notice text before the centered URLSunat
            ' line.
            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                objStreamWriter.WriteLine(StrDup(NroLineas, " "))
                objStreamWriter.WriteLine(StrDup(NroLineas, "="))
                objStreamWriter.WriteLine("Autorizado Mediante")
                objStreamWriter.WriteLine("Resolución Nro : " & System.Configuration.ConfigurationManager.AppSettings("RISunat") & "/SUNAT")
                If BE.Codigo_Documento = "001" Or BE.Codigo_Documento = "067" Then
                    objStreamWriter.WriteLine("Representación Impresa de la factura ")
                    objStreamWriter.WriteLine("de venta Electrónica, para consultar   ")
                    objStreamWriter.WriteLine("el documento ingrese a : ")
                End If
                If BE.Codigo_Documento = "002" Or BE.Codigo_Documento = "068" Then
                    objStreamWriter.WriteLine("Representación Impresa de la boleta ")
                    objStreamWriter.WriteLine("de venta Electrónica, para consultar   ")
                    objStreamWriter.WriteLine("el documento ingrese a : ")
                End If
                If BE.Codigo_Documento = "003" Or BE.Codigo_Documento = "069" Then
                    objStreamWriter.WriteLine("Representación Impresa de la nota de crédito ")
                    objStreamWriter.WriteLine("de Electrónica, para consultar   ")
                    objStreamWriter.WriteLine("el documento ingrese a : ")
                End If
                objStreamWriter.WriteLine(Definiciones.Centrar_Impresion(System.Configuration.ConfigurationManager.AppSettings("URLSunat"), NroLineas))
                objStreamWriter.WriteLine(StrDup(NroLineas, " "))
                If System.Configuration.ConfigurationManager.AppSettings("observacion_documentos") <> "" Then
                End If
                objStreamWriter.WriteLine(StrDup(NroLineas, "="))
            End If

            ' The writer is closed before printing so the whole ticket is flushed to disk before
            ' the file path is handed to the printing routine or the shell.
            objStreamWriter.Close()

            If System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                ' In electronic mode the file path and x go to ImprimirTicket, and the Imprimir
                ' flag is not consulted.
                Dim Impresion As New ImpresionTicket_BL
                Impresion.ImprimirTicket(ArchivoNombre, x, CStr(0), 0)
            Else
                If Imprimir Then
                    ' The print command gets the configured port and the quoted file path. Window
                    ' style 0 runs it hidden, and Shell returns without waiting for it to finish.
                    Shell("print /d:" & System.Configuration.ConfigurationManager.AppSettings("puerto_impresion_pos") & " " & """" & ArchivoNombre & """", 0)
                    ' The calling thread, which is the form's thread here, is blocked for three
                    ' seconds after the print command is launched.
                    Threading.Thread.Sleep(3000)
                End If
            End If

        Catch ex As System.Exception
            If objStreamWriter IsNot Nothing Then objStreamWriter.Close()
            AlertControl1.Show(Me, "Error", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets visibility for the customer, seller and print buttons. Each button is shown always or
    ''' never, depending on whether the POS program grants the matching access type.
    ''' </summary>
    Sub validar_usuario()
        btnCliente.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.POS, Definiciones.eTipoAcceso.Cliente_POS), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnVendedor.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible(General.ePrograma.POS, Definiciones.eTipoAcceso.Vendedor_POS), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.POS, Definiciones.eTipoAcceso.Otro_POS), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

    End Sub

End Class
