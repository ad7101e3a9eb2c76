' Saves a credit note (nota de crédito) for a quick sale from the form's state, and can then issue
' a replacement invoice or receipt. It loads BE, fills the detail, kardex and bank-movement
' objects, and passes all three to DocumentoVenta_BL.NuevoComercial. When loyalty points are
' enabled, it records a points movement through Puntos_BL. When Flag_Padre is "S", it reuses BE
' for a second NuevoComercial call and prints that document. The form's Tag reports the result to
' the caller: "1" on success, "0" when a save returns zero.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports System.Data
Imports Utilitarios

Partial Public Class VentaRapidaNuevaNCLocal
    Inherits DevExpress.XtraEditors.XtraForm






    ''' <summary>
    ''' Reads many form fields, including S_Total, Impuesto, Total, Tabla, puntos_aplicados and
    ''' Codigo_Doc, so those must be filled before the call. Every path that ends in Close also sets
    ''' Tag first.
    ''' </summary>
    Sub Grabar_Documento_Venta(codigo_documento As String)
        Try

            BE.Numero_Serie_ref = serie_Ref
            BE.flag_ventaRapida = "S"
            BE.Flag_Venta_Personal = Flag_Venta_Personal
            BE.Flag_notacredito = "S"
            BE.Codigo_Documento = codigo_documento
            ' Copies the transaction id BE already holds, before NuevoComercial returns the new
            ' id, so the note points back to the document it credits.
            BE.Idtransaccion_referencia = BE.Idtransaccion

            BE.Codigo_Transaccion_Ref = Codigo_Documento_Ref
            BE.Codigo_Documento_Ref = Codigo_Documento_Ref
            BE.Documento_Ref = Documento_Ref

            BE.Idpersona = Aux_Codigo
            BE.Nombre = Aux_Desc
            BE.Tipo_Identidad_Sunat = Aux_Tipo_Identidad
            BE.Identidad = Aux_Identidad

            BE.Idvendedor = Vend_Codigo

            BE.IdMotivo_Manual = IdMotivo_Manual
            BE.Motivo_Sunat = Descripcion_Motivo


            ' Manual documents take their date and number from what the user typed. "001-123"
            ' splits into Numero_Serie 1 and Numero_Documento 123 through Val. Text without a "-"
            ' makes x(1) throw, and the Catch below handles it.
            If codigo_documento = ConfigurationManager.AppSettings("doc_factura_manual") Or codigo_documento = ConfigurationManager.AppSettings("doc_boleta_manual") Or codigo_documento = ConfigurationManager.AppSettings("doc_notacredito_manual") Then
                BE.Fecha = Fecha_DocManual.Date

                BE.Documento = Documento_Manual
                Dim x As String() = Documento_Manual.Split("-")

                BE.Numero_Serie = Val(x(0))

                BE.Numero_Documento = Val(x(1))

            Else
                BE.Fecha = Now.Date
            End If

            ' Only the manual note code and the ticket codes ("069" or the configured one) set
            ' these flags; any other code leaves them as they were.
            If codigo_documento = ConfigurationManager.AppSettings("doc_notacredito_manual") Then
                BE.Flag_DocManual = "S"
                BE.Flag_pos_manual = "S"
            ElseIf codigo_documento = ConfigurationManager.AppSettings("doc_ticket_notacredito") Or codigo_documento = "069" Then
                BE.Flag_DocManual = "N"
                BE.Flag_pos_manual = "N"
            End If

            BE.Codigo_Moneda = "01"
            BE.Flag_OtroLocal = "N"

            ' Runs before S_Total, Impuesto, Dcto and Total are read below.
            Actualizar_Labels()

            BE.IGV_Adelantado = 0

            BE.Porc_impuesto = IGV

            ' The note stores negative amounts. With S_Total 118 and Impuesto 18, Format gives
            ' "100.00", which becomes -100 after * -1 and rounding. Importe_Descuento is the one
            ' amount here that keeps its sign.
            BE.Importe_SubTotal = Math.Round(Format((S_Total - Impuesto), "n") * -1, 2)
            BE.Importe_Impuesto = Math.Round(Format(Impuesto, "n") * -1, 2)
            BE.Importe_Descuento = Format(Dcto, "n")
            ' Adds Impuesto to Total, so Total 100 with Impuesto 18 stores -118.
            BE.Importe_Total = Math.Round(Format((Total + Impuesto), "n") * -1, 2)

            BE.Flag_pos = "S"

            BE.Importe_ACuenta = 0

            BE.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio_pos")
            BE.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
            BE.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")
            BE.Porcentaje_Descuento = txtDscto.EditValue


            BE.Glosa = ConfigurationManager.AppSettings("motivo_anulacion_pos")

            BE.tipo_notacredito = rgTipoNotaCredito.EditValue

            ' Must run before T_Inafecto is read. Afecto flips the negative subtotal back, so -100
            ' becomes "100.00".
            Carcular_Afecto_InAfecto()
            BE.Importe_Afecto = Format(BE.Importe_SubTotal * -1, "n")
            BE.Importe_InAfecto = Format(T_Inafecto, "n")

            BE.Total_Afecto = Format(BE.Importe_SubTotal * -1, "n")
            BE.Total_InAfecto = Format(T_Inafecto, "n")

            BE.Codigo_Estado = "03"

            ' Concessionaire branches post on channel 3 and all others on channel 1.
            If ConfigurationManager.AppSettings("sucursal_concesionario") = True Then
                BE.idcanal = 3
            Else
                BE.idcanal = 1
            End If

            ' The note carries an empty discount list.
            Dim oLista_Descuentos As New List(Of DocumentoVenta_BE.CabeceraDocumentoDetalleDescuento)
            BE.Descuentos = oLista_Descuentos

            ' Adds importe_total from every line whose description contains "ICBPER:", then stores
            ' the sum negated.
            Dim total_Icbper As Decimal = Tabla.AsEnumerable.Where(Function(fila) fila("descripcion").ToString.Contains("ICBPER:")).Sum(Function(fila) CDec(fila("importe_total")))
            BE.IMPORTE_ICBPER = total_Icbper * -1

            ' Replaces the inafecto values set above with the negated sum of lines whose flag_igv
            ' is "0". Lines of 10 and 5 give -15.
            Dim total_inafecto As Decimal = Tabla.AsEnumerable.Where(Function(fila) fila("flag_igv").ToString.Equals("0")).Sum(Function(fila) CDec(fila("importe_total")))
            BE.Importe_InAfecto = total_inafecto * -1
            BE.Total_InAfecto = total_inafecto * -1

            '****************** ITEMS ***************************************
            Grabar_Detalle()


            '****************** KARDEX **************************************
            Grabar_Kardex()

            grabarMovimientoCuentaBanco()

            BE.Tipo_Cambio_Venta = BE_Tipo_Cambio.TC_Venta
            ' Grabar_Detalle, Grabar_Kardex and grabarMovimientoCuentaBanco must run first,
            ' because NuevoComercial saves BE, BE_Kardex and BE_Mov_CuentaBanco together. It
            ' returns the new transaction id, or 0 when nothing was saved.
            Dim Idt As Integer = DocumentoVenta_BL.NuevoComercial(BE, BE_Kardex, BE_Mov_CuentaBanco)

            ' On a failed save the form closes with Tag "0", and neither points nor a replacement
            ' document are attempted.
            If Idt = 0 Then
                AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                Me.Tag = "0"
                Close()
                Exit Sub
            Else

                Idtransaccion = Idt

                ' A manual credit note prints nothing here; the ticket codes print a ticket for
                ' the new id.
                If codigo_documento = ConfigurationManager.AppSettings("doc_notacredito_manual") Then
                Else
                    If codigo_documento = ConfigurationManager.AppSettings("doc_ticket_notacredito") Or codigo_documento = "069" Then
                        Ticket(CStr(Idt))
                    End If
                End If


                Dim credenciales As String = General.CredencialSistema.ToString

                ' Points run only when flag_pago_puntos is "S", and only after the note itself has
                ' been saved.
                If ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then
                    Dim BLPuntos As Puntos_BL = New Puntos_BL

                    '****************** PUNTOS QUITADOS AL CLIENTE POR LOS PRODUCTOS COMPRADOS
                    Dim soles_detalle_credito As Integer = 0
                    Dim soles_detalle As Integer = 0
                    Dim importe_total_credito As Decimal = 0
                    Dim monto_puntos_detalle As Decimal = 0
                    Dim total_venta As Decimal = 0
                    Dim tablaPuntos_credito As New DataTable
                    Dim filaPuntos_credito As DataRow = Nothing
                    Dim arrayFilas2() As DataRow
                    tablaPuntos_credito.Columns.Add("codigo_producto", GetType(String))
                    tablaPuntos_credito.Columns.Add("factor_item", GetType(Decimal))
                    tablaPuntos_credito.Columns.Add("factor_unitario", GetType(Decimal))
                    tablaPuntos_credito.AcceptChanges()
                    total_venta = importe_total_venta
                    ' Spreads puntos_aplicados over lines with a positive cantidad in proportion
                    ' to their importe_total. With 50 points, a 500 sale and a line of 100 for 4
                    ' units, factor_item is 10 and factor_unitario is 2.5.
                    For Each row As DataRow In Tabla.Rows
                        If row("cantidad") > 0 Then
                            filaPuntos_credito = tablaPuntos_credito.NewRow
                            filaPuntos_credito("codigo_producto") = row("codigo_producto")
                            filaPuntos_credito("factor_item") = (puntos_aplicados / total_venta) * row("importe_total")
                            filaPuntos_credito("factor_unitario") = filaPuntos_credito("factor_item") / row("cantidad")

                            tablaPuntos_credito.Rows.Add(filaPuntos_credito)
                        End If
                    Next

                    tablaPuntos_credito.AcceptChanges()

                    ' Rebuilds the points per line as factor_unitario × cantidad, matching rows by
                    ' codigo_producto. For a product listed once, this returns its factor_item
                    ' (2.5 × 4 = 10), and the totals are summed across lines.
                    For Each row2 As DataRow In Tabla.Rows
                        If row2("cantidad") <> 0 Then
                            arrayFilas2 = tablaPuntos_credito.Select("codigo_producto='" & row2("codigo_producto") & "'")
                            For x As Integer = 0 To arrayFilas2.Length - 1 Step 1
                                Dim FilaPuntos2 As DataRow = arrayFilas2(x)
                                importe_total_credito = importe_total_credito + (FilaPuntos2("factor_unitario") * row2("cantidad"))
                            Next
                        End If
                    Next
                    BE.Puntos_consumidos = importe_total_credito
                    ' Sends the summed points through BE.Puntos_consumidos with movement argument
                    ' 2.
                    BLPuntos.nuevoMovimiento(BE, 2, porcentaje_puntos)


                    '******************* PUNTOS GANADOS POR EL CLIENTE AL COMPRAR PRODUCTOS NUEVOS
                    monto_puntos_detalle = 0
                    importe_total_credito = 0
                    soles_detalle = 0
                    ' Clears the working table so the earned-points pass starts from empty
                    ' factors, reusing the same columns.
                    tablaPuntos_credito.Rows.Clear()
                    For Each row As DataRow In Tabla.Rows
                        If row("cantidad") > 0 Then
                            filaPuntos_credito = tablaPuntos_credito.NewRow
                            filaPuntos_credito("codigo_producto") = row("codigo_producto")
                            ' Same proportional split as above, but using puntos_ganados.
                            filaPuntos_credito("factor_item") = (puntos_ganados / total_venta) * row("importe_total")
                            filaPuntos_credito("factor_unitario") = filaPuntos_credito("factor_item") / row("cantidad")

                            tablaPuntos_credito.Rows.Add(filaPuntos_credito)
                        End If
                    Next

                    tablaPuntos_credito.AcceptChanges()

                    For Each row2 As DataRow In Tabla.Rows
                        If row2("cantidad") <> 0 Then
                            arrayFilas2 = tablaPuntos_credito.Select("codigo_producto='" & row2("codigo_producto") & "'")
                            For x As Integer = 0 To arrayFilas2.Length - 1 Step 1
                                Dim FilaPuntos2 As DataRow = arrayFilas2(x)
                                importe_total_credito = importe_total_credito + (FilaPuntos2("factor_unitario") * row2("cantidad"))
                            Next
                        End If
                    Next

                    BE.Puntos_consumidos = importe_total_credito
                    ' Reuses BE.Puntos_consumidos to carry the earned total, this time with
                    ' movement argument -1.
                    BLPuntos.nuevoMovimiento(BE, -1, porcentaje_puntos)
                End If
            End If

            ' Flag_Padre "S" chains a replacement sale after the note, calling
            ' NotaCredito_Actualizar with True only when Origen_NC is "LOCAL".
            If Flag_Padre = "S" Then

                NotaCredito_Actualizar(IIf(Origen_NC = "LOCAL", True, False))

                ' This is the form's Flag_DocManual, not BE's. The user picks a manual document
                ' type. For "001" or "002", DocManual collects the date, number and reason that
                ' feed the next save.
                If Flag_DocManual = "S" Then
                    Dim x As New FacturaBoleta
                    x.flag_soloDocManuales = "S"
                    x.ShowDialog()
                    If x.Tag = "1" Then
                        Codigo_Doc = x.Codigo_Documento
                    End If

                    If Codigo_Doc = "001" Or Codigo_Doc = "002" Then

                        Dim y As New DocManual
                        IdMotivo_Manual = 0
                        Documento_Manual = ""
                        y.Codigo_Documento = Codigo_Doc

                        y.btnSalir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                        y.ShowDialog()
                        If y.Tag = "1" Then

                            Fecha_DocManual = y.Fecha

                            Documento_Manual = y.Documento

                            IdMotivo_Manual = y.IdMotivo_Manual
                            Descripcion_Motivo = y.Descripcion_Motivo

                            Dim str_Doc As String = ""

                            If Codigo_Doc = "001" Then
                                str_Doc = "Factura "
                            Else
                                If Codigo_Doc = "002" Then
                                    str_Doc = "Boleta de Venta "
                                End If
                            End If

                            Dim x_confirmacion As New Mensaje_Confirmacion
                            x_confirmacion.Titulo = "Advertencia"
                            x_confirmacion.Mensaje = "Desea generar la " & str_Doc & "Nº " & Documento_Manual
                            x_confirmacion.ShowDialog()
                            If x_confirmacion.Tag = "1" Then

                                ' Declining the confirmation closes the form as a successful
                                ' credit note without creating the replacement document.
                                If x_confirmacion.Respuesta = False Then
                                    AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el documento Nota de Credito", "Ok", My.Resources.ok)
                                    Me.Tag = "1"
                                    Me.Close()
                                    Exit Sub
                                End If

                            End If
                        Else
                            ' Cancelling DocManual also ends with only the credit note saved.
                            AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el documento Nota de Credito", "Ok", My.Resources.ok)
                            Me.Tag = "1"
                            Me.Close()
                            Exit Sub
                        End If
                    End If
                Else
                    ' Non-manual replacements map boleta "002" and factura "001" to "068"/"067"
                    ' under electronic invoicing, or to "025"/"024" otherwise.
                    If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
                        If Codigo_Doc = "002" Then
                            Codigo_Doc = "068"
                        ElseIf Codigo_Doc = "001" Then
                            Codigo_Doc = "067"
                        End If
                    Else
                        If Codigo_Doc = "002" Then
                            Codigo_Doc = "025"
                        ElseIf Codigo_Doc = "001" Then
                            Codigo_Doc = "024"
                        End If
                    End If
                End If

                ventaRapida()

                Grabar_Movimiento()

                ' Saves the replacement through the same BE objects, after ventaRapida and
                ' Grabar_Movimiento have refilled them.
                Dim CodigoDocumentoVenta As Integer = DocumentoVenta_BL.NuevoComercial(BE, BE_Kardex, BE_Mov_CuentaBanco)
                If CodigoDocumentoVenta = 0 Then
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                    Me.Tag = "0"
                    Close()
                    Exit Sub
                End If
                ' Document codes other than "001" and "002" get a payment ticket; "001" and "002"
                ' go to preImpreso.
                If Codigo_Doc <> "001" And Codigo_Doc <> "002" Then
                    Imprimir_Ticket_PagoNC(CStr(CodigoDocumentoVenta), True)
                Else
                    preImpreso(CodigoDocumentoVenta)
                End If
            End If

            ' Concessionaire branches without a chained sale record a reversal recaudación ticket
            ' tied to the note's Idt. If the ticket save fails, the method exits without closing
            ' the form or changing Tag, although the note is already saved.
            If ConfigurationManager.AppSettings("sucursal_concesionario") = True And Flag_Padre <> "S" Then
                preparar_ticket_recaudacion(Idt)
                Dim resul As Integer = BLTicketRecaudacion.nuevoReversa(BETicketRecaudacion)
                If resul > 0 Then
                    Imprimir_Ticket_Recaudacion_Reversa(resul)
                Else
                    AlertControl1.Show(Me, "Error", "No se grabó el Ticket de Recaudación", "error", My.Resources.problema)
                    Exit Sub
                End If
            End If

            AlertControl1.Show(Me, "Nuevo Registro", "Se grabo el documento Nota de Credito", "Ok", My.Resources.ok)
            Me.Tag = "1"
            Me.Close()

        Catch ex As Exception

            ' An exception leaves the form open with Tag unchanged, even if the note was saved
            ' before the failure.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub
End Class
