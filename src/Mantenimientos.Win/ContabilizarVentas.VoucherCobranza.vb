' Builds the accounting voucher for collecting a sales document, given its transaction id. It
' reads the document header from the form's TB table and the payment movements from
' DocumentoVenta_BL. It classifies each movement through the payment-method flags in TBFormaPago
' and checks TBPersonasVinculadas to choose the receivable account. Debit lines are written first,
' one per payment kind matched, then a single credit line for the document totals. Account codes
' are resolved by name and year through General_BL. The shared tables must be loaded before the
' call; the result is left in the BEVou field and also returned.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios

Partial Public Class ContabilizarVentas
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every TB row with the given idtransaccion rebuilds BEVou with a header, debit lines from its
    ''' movements and one closing credit line. Only the voucher from the last such row is returned.
    ''' </summary>
    Function voucherCobranza(ByVal idtransaccion As Integer) As Voucher_BE
        Try
            ' Counts the debit lines added. It is declared outside the row loop, so it is not
            ' reset between document rows. While it is still zero, no credit line is written.
            Dim item As Integer = 0
            Dim glosa As String = ""
            Dim Documento As String = ""
            ' Set to 1 once the credit line is added, which stops the credit loop after a single
            ' line.
            Dim X As Integer = 0
            ' The filter compares idtransaccion as a quoted string, so a column that is numeric or
            ' text both match the integer passed in.
            For Each rowBB As DataRow In TB.Select("idtransaccion='" & idtransaccion & "'")
                Dim tb_detalle As New DataTable
                Documento = rowBB("documento")
                ' Each movement row supplies codigo_forma_pagoventa, importe_total and
                ' codigo_moneda, which drive the lines below.
                tb_detalle = DocumentoVenta_BL.traerMovimientosPorID(CInt(rowBB("idtransaccion")))
                ' Documents in state "05" get " - ANULADO" appended to the gloss; the gloss is
                ' copied onto every detail line.
                If rowBB("codigo_estado") = "05" Then
                    glosa = rowBB("doc") & " DEL " & rowBB("fecha_documento") & " " & rowBB("persona") & " - ANULADO"
                Else
                    glosa = rowBB("doc") & " DEL " & rowBB("fecha_documento") & " " & rowBB("persona")
                End If
                ' Only credential 2 forces book "001". Under any other credential, libro_cobranza
                ' keeps whatever value the form field already holds.
                If General.CredencialSistema = 2 Then
                    libro_cobranza = "001"
                End If
                ' A fresh header is created for each document row and stored in the form-level
                ' field. That field is what the method returns.
                BEVou = New Voucher_BE
                BEVou.Anio = CDate(rowBB("fecha_documento")).Year
                BEVou.Mes = CDate(rowBB("fecha_documento")).Month
                BEVou.Codigo_Libro = libro_cobranza
                BEVou.Fecha = CDate(rowBB("fecha_documento"))
                BEVou.Glosa = glosa
                BEVou.Tipo_Cambio = CDec(rowBB("tipo_cambio"))
                BEVou.Flag_Automatico = "S"
                BEVou.Codigo_Moneda = CStr(rowBB("codigo_moneda"))
                ' Currency code "01" maps to "S"; any other code maps to "D".
                BEVou.Moneda = IIf(rowBB("codigo_moneda") = "01", "S", "D")
                BEVou.IdAuditoria = 0
                BEVou.IdVoucher = rowBB("idvoucher_cobranza")
                ' Numbering is per document; each line added below first increments secuencia and
                ' then takes its value.
                Dim secuencia As Integer = 0
                Dim listadovoucher As New List(Of Voucher_BE.DetalleBE)
                secuencia += 1
                Dim BEVouDet As New Voucher_BE.DetalleBE
                BEVouDet.Secuencia = secuencia
                Dim fecha As Date = rowBB("fecha_documento")
                Dim rq As String = ""
                Dim rqme As String = ""
                ' Credential 149 picks the receivable account by document type: "001" and "003"
                ' use facturas, "002" uses boletas, and any other type uses tickets only when
                ' flag_pos is "S". Otherwise rq and rqme stay unset.
                If (General.CredencialSistema = 149) Then
                    Select Case rowBB("codigo_documento")
                        Case "001"
                            rq = "FACTURAS POR COBRAR MN"
                            rqme = "FACTURAS POR COBRAR ME"
                        Case "002"
                            rq = "BOLETAS DE VENTA POR COBRAR MN"
                            rqme = "BOLETAS DE VENTA POR COBRAR ME"
                        Case "003"
                            rq = "FACTURAS POR COBRAR MN"
                            rqme = "FACTURAS POR COBRAR ME"
                        Case Else
                            If rowBB("flag_pos") = "S" Then
                                rq = "TICKETS EN SOLES"
                                rqme = "TICKETS EN DOLARES"
                            End If
                    End Select
                Else
                    ' Every credential other than 149 uses the facturas receivable accounts,
                    ' whatever the document type.
                    rq = "FACTURAS POR COBRAR MN"
                    rqme = "FACTURAS POR COBRAR ME"
                End If
                ' If the person appears in TBPersonasVinculadas even once, the linked-company
                ' accounts replace any choice made above, including the credential 149 ones.
                Dim arFilasRe As DataRow() = TBPersonasVinculadas.Select("idpersona='" & rowBB("idpersona") & "'")
                For Each rowVinculados As DataRow In arFilasRe
                    rq = "FACTURAS POR COBRAR DE EMPRESAS VINCULADAS MN"
                    rqme = "FACTURAS POR COBRAR DE EMPRESAS VINCULADAS ME"
                Next

                Dim importeTickets As Decimal = 0

                ' importeTickets holds the "000" amounts with their sign flipped.
                ' For example, cash 100.00 and one "000" row of -20.00 give
                ' importeTickets 20.00 and Importe_Soles 80.00. At tipo_cambio
                ' 3.50 the dollar amount is 28.5714 - 5.7143, which rounds to
                ' 22.86. The full "000" total is taken off the first cash line
                ' only, once.
                For Each rowsTickets As DataRow In tb_detalle.Select("codigo_forma_pagoventa='000'")
                    importeTickets += rowsTickets("importe_total") * (-1)
                Next
                ' Each movement is matched to its payment method in TBFormaPago. A movement with
                ' no matching method adds no line, and several matches repeat the flag checks once
                ' per match.
                For Each row As DataRow In tb_detalle.Rows
                    Dim arFilasReFormaPago As DataRow() = TBFormaPago.Select("codigo_forma_pagoventa='" & row("codigo_forma_pagoventa") & "'")
                    For Each rowP As DataRow In arFilasReFormaPago
                        ' Rows with payment method "000" get no debit line of their own; their
                        ' amount is netted into the first cash line.
                        If row("codigo_forma_pagoventa") = "000" Then
                        Else
                            ' The cash account follows the movement's own currency (row), while
                            ' the card, gift card and credit note lines below follow the
                            ' document's currency (rowBB). Credential 155 posts cash to the ticket
                            ' accounts instead of remittances in transit.
                            If rowP("flag_efectivo") = "S" Then
                                item = item + 1
                                BEVouDet = New Voucher_BE.DetalleBE
                                secuencia += 1
                                BEVouDet.Secuencia = secuencia
                                If row("codigo_moneda") = "01" Then
                                    If General.CredencialSistema = 155 Then
                                        BEVouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("TICKETS EN SOLES", fecha.Year)
                                    Else
                                        BEVouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("REMESAS EN TRANSITO MN", fecha.Year)
                                    End If

                                Else
                                    If General.CredencialSistema = 155 Then
                                        BEVouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("TICKETS EN DOLARES", fecha.Year)
                                    Else
                                        BEVouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("REMESAS EN TRANSITO ME", fecha.Year)
                                    End If

                                End If
                                BEVouDet.Partida = ""
                                BEVouDet.Codigo_Concepto = 0
                                BEVouDet.Tipo_Persona = 1
                                BEVouDet.IdPersona = rowBB("idpersona")
                                BEVouDet.Glosa = glosa
                                BEVouDet.Codigo_Documento = rowBB("codigo_documento")
                                BEVouDet.Documento = Documento
                                BEVouDet.Centro_Costo = ""
                                BEVouDet.DH = "D"
                                BEVouDet.Analitico = IIf(IsDBNull(rowBB("numero_identidad")) = True, "", rowBB("numero_identidad"))
                                BEVouDet.Fecha = CDate(rowBB("fecha_documento"))
                                BEVouDet.Fecha_Vencimiento = Nothing
                                BEVouDet.Flag_Inafecto = "S"
                                BEVouDet.Flag_Afecto = "N"
                                BEVouDet.Tipo_Cambio = BEVou.Tipo_Cambio
                                BEVouDet.Codigo_Moneda = BEVou.Codigo_Moneda
                                BEVouDet.Moneda = BEVou.Moneda
                                BEVouDet.Importe_Soles = Math.Round((row("importe_total") - importeTickets), 2, MidpointRounding.AwayFromZero)
                                BEVouDet.Importe_Dolares = Math.Round((row("importe_total") / rowBB("tipo_cambio")) - (importeTickets / rowBB("tipo_cambio")), 2, MidpointRounding.AwayFromZero)
                                importeTickets = 0
                                listadovoucher.Add(BEVouDet)
                            End If
                            ' The flags are tested independently, so one payment method can add
                            ' several lines. A credit card flagged as gift card gets both a card
                            ' line and a gift card line, while a debit card flagged as gift card
                            ' gets only the gift card line.
                            If (rowP("flag_tarjeta_credito") = "S") Or ((rowP("flag_tarjeta_debito") = "S") And (rowP("flag_gift_card") = "N")) Then
                                item = item + 1
                                Dim cuenta As String = ""
                                Dim cuentaME As String = ""
                                ' InStr returns the 1-based position of the text, or 0 when it is
                                ' absent, and a non-zero position counts as True. The brands are
                                ' tried in order, so the first match wins.
                                If InStr(rowP("abreviado"), "VISA") Then
                                    cuenta = "REMESAS EN TRANSITO-VISA MN"
                                    cuentaME = "REMESAS EN TRANSITO-VISA ME"
                                Else
                                    If InStr(rowP("abreviado"), "MASTERCARD") Then
                                        cuenta = "EFECTIVO EN TRANSITO-MASTER CARD MN"
                                        cuentaME = "EFECTIVO EN TRANSITO-MASTER CARD ME"
                                    Else
                                        If InStr(rowP("abreviado"), "DINERS") Then
                                            cuenta = "REMESAS EN TRANSITO-DINERS MN"
                                            cuentaME = "REMESAS EN TRANSITO-DINERS ME"
                                        Else
                                            ' Or combines the two positions bitwise: for "AMEX
                                            ' ORO" it gives 0 Or 1 = 1, which is True. If none of
                                            ' the four brands matched, cuenta and cuentaME stay as
                                            ' declared.
                                            If (InStr(rowP("abreviado"), "AMERICAN") Or InStr(rowP("abreviado"), "AMEX")) Then
                                                cuenta = "EFECTIVO EN TRANSITO-AMERICAN EXPRESS MN"
                                                cuentaME = "EFECTIVO EN TRANSITO-AMERICAN EXPRESS ME"
                                            End If
                                        End If
                                    End If
                                End If


                                BEVouDet = New Voucher_BE.DetalleBE
                                secuencia += 1
                                BEVouDet.Secuencia = secuencia
                                ' The card account is chosen by the document's currency, not the
                                ' movement's.
                                If rowBB("codigo_moneda") = "01" Then
                                    BEVouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica(cuenta, fecha.Year)
                                Else
                                    BEVouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica(cuentaME, fecha.Year)
                                End If
                                BEVouDet.Partida = ""
                                BEVouDet.Codigo_Concepto = 0
                                BEVouDet.Tipo_Persona = 1
                                BEVouDet.IdPersona = rowBB("idpersona")
                                BEVouDet.Glosa = glosa
                                BEVouDet.Codigo_Documento = rowBB("codigo_documento")
                                BEVouDet.Documento = Documento
                                BEVouDet.Centro_Costo = ""
                                BEVouDet.DH = "D"
                                BEVouDet.Analitico = IIf(IsDBNull(rowBB("numero_identidad")) = True, "", rowBB("numero_identidad"))
                                BEVouDet.Fecha = CDate(rowBB("fecha_documento"))
                                BEVouDet.Fecha_Vencimiento = Nothing
                                BEVouDet.Flag_Inafecto = "S"
                                BEVouDet.Flag_Afecto = "N"
                                BEVouDet.Tipo_Cambio = BEVou.Tipo_Cambio
                                BEVouDet.Codigo_Moneda = BEVou.Codigo_Moneda
                                BEVouDet.Moneda = BEVou.Moneda

                                ' The soles amount uses the default to-even rounding, so 10.125
                                ' becomes 10.12, while the dollar amount rounds away from zero.
                                ' With 100.00 at 3.50, dollars are 28.5714, giving 28.57. No
                                ' ticket netting applies here.
                                BEVouDet.Importe_Soles = Math.Round(row("importe_total"), 2)
                                BEVouDet.Importe_Dolares = Math.Round(row("importe_total") / rowBB("tipo_cambio"), 2, MidpointRounding.AwayFromZero)
                                listadovoucher.Add(BEVouDet)
                            End If
                            ' A gift card payment debits the gift card sale account, choosing MN
                            ' or ME by the document's currency.
                            If (rowP("flag_gift_card") = "S") Then
                                item = item + 1
                                BEVouDet = New Voucher_BE.DetalleBE
                                secuencia += 1
                                BEVouDet.Secuencia = secuencia
                                If rowBB("codigo_moneda") = "01" Then
                                    BEVouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("VENTA DE GIFT CARD MN", fecha.Year)
                                Else
                                    BEVouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("VENTA DE GIFT CARD ME", fecha.Year)
                                End If
                                BEVouDet.Partida = ""
                                BEVouDet.Codigo_Concepto = 0
                                BEVouDet.Tipo_Persona = 1
                                BEVouDet.IdPersona = rowBB("idpersona")
                                BEVouDet.Glosa = glosa
                                BEVouDet.Codigo_Documento = rowBB("codigo_documento")
                                BEVouDet.Documento = Documento
                                BEVouDet.Centro_Costo = ""
                                BEVouDet.DH = "D"
                                BEVouDet.Analitico = IIf(IsDBNull(rowBB("numero_identidad")) = True, "", rowBB("numero_identidad"))
                                BEVouDet.Fecha = CDate(rowBB("fecha_documento"))
                                BEVouDet.Fecha_Vencimiento = Nothing
                                BEVouDet.Flag_Inafecto = "S"
                                BEVouDet.Flag_Afecto = "N"
                                BEVouDet.Tipo_Cambio = BEVou.Tipo_Cambio
                                BEVouDet.Codigo_Moneda = BEVou.Codigo_Moneda
                                BEVouDet.Moneda = BEVou.Moneda
                                BEVouDet.Importe_Soles = Math.Round(row("importe_total"), 2)
                                BEVouDet.Importe_Dolares = Math.Round(row("importe_total") / rowBB("tipo_cambio"), 2, MidpointRounding.AwayFromZero)
                                listadovoucher.Add(BEVouDet)
                            End If
                            ' A credit note payment debits the fixed facturas receivable accounts,
                            ' not rq or rqme, so the linked-company override does not reach this
                            ' line.
                            If (rowP("flag_notacredito") = "S") Then
                                item = item + 1
                                BEVouDet = New Voucher_BE.DetalleBE
                                secuencia += 1
                                BEVouDet.Secuencia = secuencia
                                If rowBB("codigo_moneda") = "01" Then
                                    BEVouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR COBRAR MN", fecha.Year)
                                Else
                                    BEVouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR COBRAR ME", fecha.Year)
                                End If
                                BEVouDet.Partida = ""
                                BEVouDet.Codigo_Concepto = 0
                                BEVouDet.Tipo_Persona = 1
                                BEVouDet.IdPersona = rowBB("idpersona")
                                BEVouDet.Glosa = glosa
                                BEVouDet.Codigo_Documento = rowBB("codigo_documento")
                                BEVouDet.Documento = Documento
                                BEVouDet.Centro_Costo = ""
                                BEVouDet.DH = "D"
                                BEVouDet.Analitico = IIf(IsDBNull(rowBB("numero_identidad")) = True, "", rowBB("numero_identidad"))
                                BEVouDet.Fecha = CDate(rowBB("fecha_documento"))
                                BEVouDet.Fecha_Vencimiento = Nothing
                                BEVouDet.Flag_Inafecto = "S"
                                BEVouDet.Flag_Afecto = "N"
                                BEVouDet.Tipo_Cambio = BEVou.Tipo_Cambio
                                BEVouDet.Codigo_Moneda = BEVou.Codigo_Moneda
                                BEVouDet.Moneda = BEVou.Moneda
                                BEVouDet.Importe_Soles = Math.Round(row("importe_total"), 2)
                                BEVouDet.Importe_Dolares = Math.Round(row("importe_total") / rowBB("tipo_cambio"), 2, MidpointRounding.AwayFromZero)
                                listadovoucher.Add(BEVouDet)
                            End If
                            ' The discount account for vouchers is looked up with the current
                            ' clock year rather than the document's year.
                            If (rowP("flag_vale") = "S") Then
                                item = item + 1
                                BEVouDet = New Voucher_BE.DetalleBE
                                secuencia += 1
                                BEVouDet.Secuencia = secuencia
                                BEVouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("DSCTO REBAJAS Y BONIFICACIONES CONCEDIDAS", Now.Year)
                                BEVouDet.Partida = ""
                                BEVouDet.Codigo_Concepto = 0
                                BEVouDet.Tipo_Persona = 1
                                BEVouDet.IdPersona = rowBB("idpersona")
                                BEVouDet.Glosa = glosa
                                BEVouDet.Codigo_Documento = rowBB("codigo_documento")
                                BEVouDet.Documento = Documento
                                BEVouDet.Centro_Costo = ""
                                ' The side depends on the document row: a document with
                                ' flag_notacredito "S" credits this line, and any other document
                                ' debits it.
                                BEVouDet.DH = IIf(rowBB("flag_notacredito") = "S", "H", "D")
                                BEVouDet.Analitico = IIf(IsDBNull(rowBB("numero_identidad")) = True, "", rowBB("numero_identidad"))
                                BEVouDet.Fecha = CDate(rowBB("fecha_documento"))
                                BEVouDet.Fecha_Vencimiento = Nothing
                                BEVouDet.Flag_Inafecto = "S"
                                BEVouDet.Flag_Afecto = "N"
                                BEVouDet.Tipo_Cambio = BEVou.Tipo_Cambio
                                BEVouDet.Codigo_Moneda = BEVou.Codigo_Moneda
                                BEVouDet.Moneda = BEVou.Moneda
                                ' The movement's amount, in dollars at the document's exchange
                                ' rate, as the card lines take it.
                                Dim imp As Decimal = Math.Round(row("importe_total"), 2)
                                Dim impUSD As Decimal = Math.Round(row("importe_total") / rowBB("tipo_cambio"), 2, MidpointRounding.AwayFromZero)
                                BEVouDet.Importe_Soles = imp
                                BEVouDet.Importe_Dolares = impUSD
                                listadovoucher.Add(BEVouDet)
                            End If
                        End If
                    Next
                Next
                ' Reset per document so that every document row can write its own credit line.
                X = 0
                For Each rowFP As DataRow In tb_detalle.Rows
                    If X = 1 Then
                        Exit For
                    End If
                    ' With no debit line counted so far, no credit line is written at all.
                    If item = 0 Then
                        Exit For
                    End If
                    ' The first movement whose method exists in TBFormaPago produces the credit
                    ' line. Movements with no match are passed over, and the inner Exit For takes
                    ' only the first match.
                    Dim arFilasReFormaPago As DataRow() = TBFormaPago.Select("codigo_forma_pagoventa='" & rowFP("codigo_forma_pagoventa") & "'")
                    For Each rowP As DataRow In arFilasReFormaPago
                        secuencia += 1
                        BEVouDet = New Voucher_BE.DetalleBE
                        BEVouDet.Secuencia = secuencia
                        If rowBB("codigo_moneda") = "01" Then
                            ' Uses the receivable account chosen earlier by credential, document
                            ' type and linked-company check.
                            BEVouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica(rq, fecha.Year)
                        Else
                            BEVouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica(rqme, fecha.Year)
                        End If
                        BEVouDet.Partida = ""
                        BEVouDet.Codigo_Concepto = 0
                        BEVouDet.Tipo_Persona = 1
                        BEVouDet.IdPersona = rowBB("idpersona")
                        BEVouDet.Glosa = glosa
                        BEVouDet.Codigo_Documento = rowBB("codigo_documento")
                        BEVouDet.Documento = Documento
                        BEVouDet.Centro_Costo = ""
                        BEVouDet.DH = "H"
                        BEVouDet.Analitico = IIf(IsDBNull(rowBB("numero_identidad")) = True, "", rowBB("numero_identidad"))
                        BEVouDet.Fecha = CDate(rowBB("fecha_documento"))
                        BEVouDet.Fecha_Vencimiento = Nothing
                        BEVouDet.Flag_Inafecto = "S"
                        BEVouDet.Flag_Afecto = "N"
                        BEVouDet.Tipo_Cambio = BEVou.Tipo_Cambio
                        BEVouDet.Codigo_Moneda = BEVou.Codigo_Moneda
                        BEVouDet.Moneda = BEVou.Moneda
                        ' The credit amount comes from the document's own soles and dollar totals,
                        ' not from the sum of the debit lines built above.
                        BEVouDet.Importe_Soles = Math.Round(rowBB("importe_total_soles"), 2, MidpointRounding.AwayFromZero)
                        BEVouDet.Importe_Dolares = Math.Round(rowBB("importe_total_dolares"), 2, MidpointRounding.AwayFromZero)
                        listadovoucher.Add(BEVouDet)
                        X = 1
                        Exit For
                    Next
                Next
                ' Lines are attached only here, so an exception partway through leaves this header
                ' without its details.
                BEVou.Detalles = listadovoucher
            Next
        Catch ex As Exception
            ' The exception is written to the console and not rethrown, so the caller still
            ' receives BEVou.
            Console.Write(ex.Message)
        End Try
        ' Returns the form field. When TB has no row for the id, the field is returned as it was
        ' before the call.
        Return BEVou
    End Function

End Class
