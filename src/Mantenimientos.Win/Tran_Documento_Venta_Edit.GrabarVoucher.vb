' Builds the automatic accounting voucher for the sales document open in this form. It fills the
' form's BE_Vou entity from three sources: the document entity BE, the document-type row in
' busDocumento.Tabla and the item rows in TB. Grabar_Voucher writes the header first, then appends
' detail lines in a fixed order: receivable, sales tax, an optional pair of deferred-tax lines,
' one line per item row and at most one rounding line. Each line carries a soles amount and a
' dollar amount, and four running totals track each side in each currency. When exactly one
' currency ends up out of balance, a rounding line absorbs the gap. BE_Vou must already hold an
' object before the call, and the detail list is attached to it only after every line has been
' built.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration

Partial Public Class Tran_Documento_Venta_Edit
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Metodos"
#Region "Contabilidad"

    ''' <summary>
    ''' Leaves its result in BE_Vou rather than returning it: Nothing for a document type flagged as
    ''' a sale note, otherwise a filled header plus a Detalles list. It reads BE, TB, busDocumento,
    ''' IdVoucher and the deferred-tax checkbox, and it assigns into BE_Vou's properties, so BE_Vou
    ''' cannot be Nothing on entry.
    ''' </summary>
    Public Sub Grabar_Voucher()
        Try

            ' Only row 0 of busDocumento.Tabla is consulted, so that table needs at least one row.
            ' A sale note produces no voucher, and clearing BE_Vou lets whatever reads it
            ' afterwards see that nothing is to be posted.
            If busDocumento.Tabla.Rows(0).Item("flag_notaventa") = "S" Then
                BE_Vou = Nothing
                Return
            End If

            ' Running totals of booked amounts: the mn totals add up the soles figures and the me
            ' totals the dollar figures, the _d totals the debit side and the _h totals the credit
            ' side. They are compared only at the end to decide whether a rounding line is needed.
            Dim tot_convertido_mn_h As Decimal = 0, tot_convertido_me_h As Decimal = 0, tot_convertido_mn_d As Decimal = 0, tot_convertido_me_d As Decimal = 0
            Dim secuencia As Integer
            Dim detalle_voucher As Voucher_BE.DetalleBE
            Dim lista_detalle As List(Of Voucher_BE.DetalleBE)
            Dim fila As DataRow

            ' The audit id is looked up for the voucher id held by the form, and that same
            ' IdVoucher is written to the header on the next line.
            BE_Vou.IdAuditoria = Voucher_BL.Obtener_IdAuditoria(IdVoucher)
            BE_Vou.IdVoucher = IdVoucher
            ' Year and month come from the document date, not the current date, so the voucher
            ' lands in the period of the document.
            BE_Vou.Anio = BE.Fecha_Documento.Year
            BE_Vou.Mes = BE.Fecha_Documento.Month
            ' The book code comes from the application settings key "codigo_libro_venta". If the
            ' key is missing, AppSettings yields Nothing.
            BE_Vou.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_venta")
            BE_Vou.Fecha = BE.Fecha_Documento
            BE_Vou.Glosa = BE.Glosa
            BE_Vou.Tipo_Cambio = BE.Tipo_Cambio

            ' Every voucher built by this method is marked "S" here.
            BE_Vou.Flag_Automatico = "S"

            BE_Vou.Codigo_Moneda = BE.Codigo_Moneda
            ' Currency code "01" is handled as soles, and every other code is handled as dollars.
            ' The amount branches below rely on the same test: for "01" the document figures are
            ' the soles amounts, and for any other code they are the dollar amounts.
            If BE.Codigo_Moneda = "01" Then
                BE_Vou.Moneda = "S"
            Else
                BE_Vou.Moneda = "$"
            End If

            secuencia = 0
            ' A fresh list on each call, so lines from an earlier run are never carried over.
            lista_detalle = New List(Of Voucher_BE.DetalleBE)

            ' FACTURAS POR COBRAR
            ' Fila detalle
            secuencia = secuencia + 1
            ' First line: the receivable for the full document total.
            detalle_voucher = New Voucher_BE.DetalleBE
            detalle_voucher.Secuencia = secuencia
            If BE.Codigo_Moneda = "01" Then
                ' The account is resolved from a fixed label plus the document's year. The MN or
                ' ME label follows the document currency.
                detalle_voucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR COBRAR MN", BE.Fecha_Documento.Year)
            Else
                detalle_voucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR COBRAR ME", BE.Fecha_Documento.Year)
            End If
            detalle_voucher.Partida = ""
            detalle_voucher.Codigo_Concepto = 0
            detalle_voucher.Tipo_Persona = BE.Tipo_Persona
            detalle_voucher.IdPersona = BE.IdPersona
            detalle_voucher.Glosa = BE.Glosa
            detalle_voucher.Codigo_Documento = BE.Codigo_Documento
            ' The reference is a 3-digit series, a dash and a 7-digit number; for example, series
            ' 1 and number 245 give "001-0000245". Every line of the voucher repeats this format.
            detalle_voucher.Documento = BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("0000000")
            detalle_voucher.Centro_Costo = ""
            ' For a credit-note document type the receivable is credited instead of debited. The
            ' side is read from busDocumento's row, while the totals below are chosen through
            ' Documento_BL.Obtener_Flag for BE.Codigo_Documento, so both sources must agree for
            ' the totals to match the sides.
            If busDocumento.Tabla.Rows(0).Item("flag_notacredito") = "S" Then
                detalle_voucher.DH = "H"
            Else
                detalle_voucher.DH = "D"
            End If

            ' The customer's identity number is looked up once per line; every line gets the same
            ' value.
            detalle_voucher.Analitico = Persona_BL.Obtener_Variable(BE.IdPersona, "numero_identidad", "")
            detalle_voucher.Fecha = BE.Fecha_Documento
            detalle_voucher.Fecha_Vencimiento = BE.Fecha_Vencimiento
            detalle_voucher.IdProyecto = BE.IdProyecto
            detalle_voucher.Flag_Inafecto = "N"
            detalle_voucher.Flag_Afecto = "S"
            ' Each line copies the exchange rate and currency from the header, so the header must
            ' be filled before any line is built.
            detalle_voucher.Tipo_Cambio = BE_Vou.Tipo_Cambio
            detalle_voucher.Codigo_Moneda = BE_Vou.Codigo_Moneda
            detalle_voucher.Moneda = BE_Vou.Moneda
            If BE.Codigo_Moneda = "01" Then
                ' Format(…, "n") yields a formatted string that VB converts back to a number on
                ' assignment, so each amount is rounded to two decimals before it is stored or
                ' summed. The dollar figure is the rounded soles total divided by Tipo_Cambio,
                ' then rounded again. Because each line is rounded on its own, the lines' dollar
                ' amounts need not add up exactly, which is what the rounding line later absorbs.
                detalle_voucher.Importe_Soles = Format(BE.Importe_Total, "n")
                detalle_voucher.Importe_Dolares = Format(Format(BE.Importe_Total, "n") / BE.Tipo_Cambio, "n")
                ' The totals go to the same side as the line's DH: credit (_h) for a credit note,
                ' debit (_d) otherwise.
                If Documento_BL.Obtener_Flag(BE.Codigo_Documento, "flag_notacredito") = "S" Then
                    tot_convertido_mn_h += Format(BE.Importe_Total, "n")
                    tot_convertido_me_h += Format(Format(BE.Importe_Total, "n") / BE.Tipo_Cambio, "n")
                Else
                    tot_convertido_mn_d += Format(BE.Importe_Total, "n")
                    tot_convertido_me_d += Format(Format(BE.Importe_Total, "n") / BE.Tipo_Cambio, "n")
                End If
            Else
                ' For a dollar document the roles swap: the dollar amount is the total, and soles
                ' is the total times Tipo_Cambio, rounded.
                detalle_voucher.Importe_Soles = Format(Format(BE.Importe_Total, "n") * BE.Tipo_Cambio, "n")
                detalle_voucher.Importe_Dolares = Format(BE.Importe_Total, "n")
                If Documento_BL.Obtener_Flag(BE.Codigo_Documento, "flag_notacredito") = "S" Then
                    tot_convertido_mn_h += Format(Format(BE.Importe_Total, "n") * BE.Tipo_Cambio, "n")
                    tot_convertido_me_h += Format(BE.Importe_Total, "n")
                Else
                    tot_convertido_mn_d += Format(Format(BE.Importe_Total, "n") * BE.Tipo_Cambio, "n")
                    tot_convertido_me_d += Format(BE.Importe_Total, "n")
                End If
            End If
            lista_detalle.Add(detalle_voucher)

            ' LA FILA DEL IMPUESTO
            ' Fila detalle
            secuencia = secuencia + 1
            ' Second line: the sales tax for the document's IGV amount.
            detalle_voucher = New Voucher_BE.DetalleBE
            detalle_voucher.Secuencia = secuencia
            detalle_voucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("IMPUESTO A LAS VENTAS", BE.Fecha_Documento.Year)
            detalle_voucher.Partida = ""
            detalle_voucher.Codigo_Concepto = 0
            detalle_voucher.Tipo_Persona = BE.Tipo_Persona
            detalle_voucher.IdPersona = BE.IdPersona
            detalle_voucher.Glosa = BE.Glosa
            detalle_voucher.Codigo_Documento = BE.Codigo_Documento
            detalle_voucher.Documento = BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("0000000")
            detalle_voucher.Centro_Costo = ""
            ' The tax goes on the opposite side of the receivable: credit on an invoice, debit on
            ' a credit note. This is why it adds to the other pair of totals.
            If Documento_BL.Obtener_Flag(BE.Codigo_Documento, "flag_notacredito") = "S" Then
                detalle_voucher.DH = "D"
            Else
                detalle_voucher.DH = "H"
            End If
            detalle_voucher.Analitico = Persona_BL.Obtener_Variable(BE.IdPersona, "numero_identidad", "")
            detalle_voucher.Fecha = BE.Fecha_Documento
            detalle_voucher.Fecha_Vencimiento = BE.Fecha_Vencimiento
            detalle_voucher.IdProyecto = BE.IdProyecto
            detalle_voucher.Flag_Inafecto = "N"
            detalle_voucher.Flag_Afecto = "S"
            detalle_voucher.Tipo_Cambio = BE_Vou.Tipo_Cambio
            detalle_voucher.Codigo_Moneda = BE_Vou.Codigo_Moneda
            detalle_voucher.Moneda = BE_Vou.Moneda
            If BE.Codigo_Moneda = "01" Then
                ' Same two-currency conversion and rounding as the receivable line, applied to
                ' Importe_IGV.
                detalle_voucher.Importe_Soles = Format(BE.Importe_IGV, "n")
                detalle_voucher.Importe_Dolares = Format(Format(BE.Importe_IGV, "n") / BE.Tipo_Cambio, "n")
                If Documento_BL.Obtener_Flag(BE.Codigo_Documento, "flag_notacredito") = "S" Then
                    tot_convertido_mn_d += Format(BE.Importe_IGV, "n")
                    tot_convertido_me_d += Format(Format(BE.Importe_IGV, "n") / BE.Tipo_Cambio, "n")
                Else
                    tot_convertido_mn_h += Format(BE.Importe_IGV, "n")
                    tot_convertido_me_h += Format(Format(BE.Importe_IGV, "n") / BE.Tipo_Cambio, "n")
                End If
            Else
                detalle_voucher.Importe_Soles = Format(Format(BE.Importe_IGV, "n") * BE.Tipo_Cambio, "n")
                detalle_voucher.Importe_Dolares = Format(BE.Importe_IGV, "n")
                If Documento_BL.Obtener_Flag(BE.Codigo_Documento, "flag_notacredito") = "S" Then
                    tot_convertido_mn_d += Format(Format(BE.Importe_IGV, "n") * BE.Tipo_Cambio, "n")
                    tot_convertido_me_d += Format(BE.Importe_IGV, "n")
                Else
                    tot_convertido_mn_h += Format(Format(BE.Importe_IGV, "n") * BE.Tipo_Cambio, "n")
                    tot_convertido_me_h += Format(BE.Importe_IGV, "n")
                End If
            End If

            lista_detalle.Add(detalle_voucher)


            ' opcional MINUTA POR COBRAR
            If chIgvDiferido.EditValue = "S" Then
                ' Fila detalle
                secuencia = secuencia + 1
                ' Only when the deferred-tax box is "S", two more lines for the same IGV amount
                ' are added. This first one is on the receivable's side, and the next one, to the
                ' MINUTA POR COBRAR account, is on the opposite side. Both carry identical rounded
                ' figures, so the pair nets to zero in both currencies and never changes whether
                ' the totals balance.
                detalle_voucher = New Voucher_BE.DetalleBE
                detalle_voucher.Secuencia = secuencia

                If BE.Codigo_Moneda = "01" Then
                    detalle_voucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("IGV DIFERIDO MN", BE.Fecha_Documento.Year)
                Else
                    detalle_voucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("IGV DIFERIDO ME", BE.Fecha_Documento.Year)
                End If
                detalle_voucher.Partida = ""
                detalle_voucher.Codigo_Concepto = 0
                detalle_voucher.Tipo_Persona = BE.Tipo_Persona
                detalle_voucher.IdPersona = BE.IdPersona
                detalle_voucher.Glosa = BE.Glosa
                detalle_voucher.Codigo_Documento = BE.Codigo_Documento
                detalle_voucher.Documento = BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("0000000")
                detalle_voucher.Centro_Costo = ""
                ' Same side as the receivable: debit on an invoice, credit on a credit note.
                If Documento_BL.Obtener_Flag(BE.Codigo_Documento, "flag_notacredito") = "S" Then
                    detalle_voucher.DH = "H"
                Else
                    detalle_voucher.DH = "D"
                End If
                detalle_voucher.Analitico = Persona_BL.Obtener_Variable(BE.IdPersona, "numero_identidad", "")
                detalle_voucher.Fecha = BE.Fecha_Documento
                detalle_voucher.Fecha_Vencimiento = BE.Fecha_Vencimiento
                detalle_voucher.IdProyecto = BE.IdProyecto
                detalle_voucher.Flag_Inafecto = "N"
                detalle_voucher.Flag_Afecto = "S"
                detalle_voucher.Tipo_Cambio = BE_Vou.Tipo_Cambio
                detalle_voucher.Codigo_Moneda = BE_Vou.Codigo_Moneda
                detalle_voucher.Moneda = BE_Vou.Moneda
                If BE.Codigo_Moneda = "01" Then
                    detalle_voucher.Importe_Soles = Format(BE.Importe_IGV, "n")
                    detalle_voucher.Importe_Dolares = Format(Format(BE.Importe_IGV, "n") / BE.Tipo_Cambio, "n")
                    If Documento_BL.Obtener_Flag(BE.Codigo_Documento, "flag_notacredito") = "S" Then
                        tot_convertido_mn_h += Format(BE.Importe_IGV, "n")
                        tot_convertido_me_h += Format(Format(BE.Importe_IGV, "n") / BE.Tipo_Cambio, "n")
                    Else
                        tot_convertido_mn_d += Format(BE.Importe_IGV, "n")
                        tot_convertido_me_d += Format(Format(BE.Importe_IGV, "n") / BE.Tipo_Cambio, "n")
                    End If
                Else
                    detalle_voucher.Importe_Soles = Format(Format(BE.Importe_IGV, "n") * BE.Tipo_Cambio, "n")
                    detalle_voucher.Importe_Dolares = Format(BE.Importe_IGV, "n")
                    If Documento_BL.Obtener_Flag(BE.Codigo_Documento, "flag_notacredito") = "S" Then
                        tot_convertido_mn_h += Format(Format(BE.Importe_IGV, "n") * BE.Tipo_Cambio, "n")
                        tot_convertido_me_h += Format(BE.Importe_IGV, "n")
                    Else
                        tot_convertido_mn_d += Format(Format(BE.Importe_IGV, "n") * BE.Tipo_Cambio, "n")
                        tot_convertido_me_d += Format(BE.Importe_IGV, "n")
                    End If
                End If

                lista_detalle.Add(detalle_voucher)

                ' Fila detalle
                secuencia = secuencia + 1
                ' The offsetting half of the deferred-tax pair, built with the same amounts as the
                ' line above.
                detalle_voucher = New Voucher_BE.DetalleBE
                detalle_voucher.Secuencia = secuencia
                If BE.Codigo_Moneda = "01" Then
                    detalle_voucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("MINUTA POR COBRAR MN", BE.Fecha_Documento.Year)
                Else
                    detalle_voucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("MINUTA POR COBRAR ME", BE.Fecha_Documento.Year)
                End If

                detalle_voucher.Partida = ""
                detalle_voucher.Codigo_Concepto = 0
                detalle_voucher.Tipo_Persona = BE.Tipo_Persona
                detalle_voucher.IdPersona = BE.IdPersona
                detalle_voucher.Glosa = BE.Glosa
                detalle_voucher.Codigo_Documento = BE.Codigo_Documento
                detalle_voucher.Documento = BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("0000000")
                detalle_voucher.Centro_Costo = ""
                ' Opposite side of the IGV DIFERIDO line, mirroring the tax line's rule.
                If Documento_BL.Obtener_Flag(BE.Codigo_Documento, "flag_notacredito") = "S" Then
                    detalle_voucher.DH = "D"
                Else
                    detalle_voucher.DH = "H"
                End If

                detalle_voucher.Analitico = Persona_BL.Obtener_Variable(BE.IdPersona, "numero_identidad", "")
                detalle_voucher.Fecha = BE.Fecha_Documento
                detalle_voucher.Fecha_Vencimiento = BE.Fecha_Vencimiento
                detalle_voucher.IdProyecto = BE.IdProyecto
                detalle_voucher.Flag_Inafecto = "N"
                detalle_voucher.Flag_Afecto = "S"
                detalle_voucher.Tipo_Cambio = BE_Vou.Tipo_Cambio
                detalle_voucher.Codigo_Moneda = BE_Vou.Codigo_Moneda
                detalle_voucher.Moneda = BE_Vou.Moneda
                If BE.Codigo_Moneda = "01" Then
                    detalle_voucher.Importe_Soles = Format(BE.Importe_IGV, "n")
                    detalle_voucher.Importe_Dolares = Format(Format(BE.Importe_IGV, "n") / BE.Tipo_Cambio, "n")
                    If Documento_BL.Obtener_Flag(BE.Codigo_Documento, "flag_notacredito") = "S" Then
                        tot_convertido_mn_d += Format(BE.Importe_IGV, "n")
                        tot_convertido_me_d += Format(Format(BE.Importe_IGV, "n") / BE.Tipo_Cambio, "n")
                    Else
                        tot_convertido_mn_h += Format(BE.Importe_IGV, "n")
                        tot_convertido_me_h += Format(Format(BE.Importe_IGV, "n") / BE.Tipo_Cambio, "n")
                    End If
                Else
                    detalle_voucher.Importe_Soles = Format(Format(BE.Importe_IGV, "n") * BE.Tipo_Cambio, "n")
                    detalle_voucher.Importe_Dolares = Format(BE.Importe_IGV, "n")
                    If Documento_BL.Obtener_Flag(BE.Codigo_Documento, "flag_notacredito") = "S" Then
                        tot_convertido_mn_d += Format(Format(BE.Importe_IGV, "n") * BE.Tipo_Cambio, "n")
                        tot_convertido_me_d += Format(BE.Importe_IGV, "n")
                    Else
                        tot_convertido_mn_h += Format(Format(BE.Importe_IGV, "n") * BE.Tipo_Cambio, "n")
                        tot_convertido_me_h += Format(BE.Importe_IGV, "n")
                    End If
                End If

                lista_detalle.Add(detalle_voucher)

            End If

            ' LAS FILAS DE PRODUCTOS
            For Each fila In TB.Rows
                ' One line per item row in TB, numbered after the fixed lines. An empty TB adds no
                ' lines here, which leaves the receivable unmatched and sends the gap to the
                ' rounding test below.
                secuencia = secuencia + 1
                detalle_voucher = New Voucher_BE.DetalleBE
                detalle_voucher.Secuencia = secuencia
                ' Account precedence: an explicit cuenta on the row wins, then the account of the
                ' row's partida for the document year, then the account of a non-zero
                ' codigo_concepto. A row with only a product code gets a blank account. A row with
                ' none of these keeps whatever Cuenta a new DetalleBE starts with.
                If Trim(fila("cuenta")) <> "" Then
                    detalle_voucher.Cuenta = Trim(fila("cuenta"))
                ElseIf Trim(fila("partida")) <> "" Then
                    detalle_voucher.Cuenta = Partida_BL.Obtener_Cuenta(Trim(fila("partida")), BE.Fecha_Documento.Year)
                ElseIf fila("codigo_concepto") <> 0 Then
                    detalle_voucher.Cuenta = Concepto_Contable_BL.Obtener_Cuenta(fila("codigo_concepto"), BE.Fecha_Documento.Year)
                ElseIf Trim(fila("codigo_producto")) <> "" Then
                    detalle_voucher.Cuenta = ""
                End If
                detalle_voucher.Partida = Trim(fila("partida"))
                ' Partida and concept are copied from the row as they are, even when the account
                ' came from a higher-precedence field.
                detalle_voucher.Codigo_Concepto = fila("codigo_concepto")
                detalle_voucher.Tipo_Persona = BE.Tipo_Persona
                detalle_voucher.IdPersona = BE.IdPersona
                ' The item lines take their description from the row's own glosa, not the
                ' document's.
                detalle_voucher.Glosa = fila("glosa")
                detalle_voucher.Codigo_Documento = BE.Codigo_Documento
                detalle_voucher.Documento = BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("0000000")
                detalle_voucher.Centro_Costo = ""
                ' Items sit opposite the receivable, on the same side as the tax: credit on an
                ' invoice, debit on a credit note.
                If busDocumento.Tabla.Rows(0).Item("flag_notacredito") = "S" Then
                    detalle_voucher.DH = "D"
                Else
                    detalle_voucher.DH = "H"
                End If

                detalle_voucher.Analitico = Persona_BL.Obtener_Variable(BE.IdPersona, "numero_identidad", "")
                detalle_voucher.Fecha = BE.Fecha_Documento
                detalle_voucher.Fecha_Vencimiento = BE.Fecha_Vencimiento
                detalle_voucher.IdProyecto = BE.IdProyecto
                detalle_voucher.Flag_Inafecto = "N"
                detalle_voucher.Flag_Afecto = "S"
                detalle_voucher.Tipo_Cambio = BE_Vou.Tipo_Cambio
                detalle_voucher.Codigo_Moneda = BE_Vou.Codigo_Moneda
                detalle_voucher.Moneda = BE_Vou.Moneda

                If BE.Codigo_Moneda = "01" Then
                    ' The line amount is the net base: the absolute total minus the absolute tax,
                    ' each rounded first. Math.Abs ignores the stored signs, so the side comes
                    ' only from DH. For example, a total of 118.00 with tax 18.00 gives 100.00
                    ' soles. The dollar figure divides each rounded part by Tipo_Cambio and rounds
                    ' only the difference: at 3.5, 33.714… minus 5.142… gives 28.57.
                    detalle_voucher.Importe_Soles = Format(CDec(Format(Math.Abs(fila("importe_total")), "n")) - CDec(Format(Math.Abs(fila("importe_impuesto")), "n")), "n")
                    detalle_voucher.Importe_Dolares = Format(Format(Math.Abs(fila("importe_total")), "n") / BE.Tipo_Cambio - Format(Math.Abs(fila("importe_impuesto")), "n") / BE.Tipo_Cambio, "n")
                    ' In this soles branch the totals side is chosen from busDocumento's row, and
                    ' in the dollar branch from Documento_BL.Obtener_Flag.
                    If busDocumento.Tabla.Rows(0).Item("flag_notacredito") = "S" Then
                        tot_convertido_mn_d += Format(CDec(Format(Math.Abs(fila("importe_total")), "n")) - CDec(Format(Math.Abs(fila("importe_impuesto")), "n")), "n")
                        tot_convertido_me_d += Format(Format(Math.Abs(fila("importe_total")), "n") / BE.Tipo_Cambio - Format(Math.Abs(fila("importe_impuesto")), "n") / BE.Tipo_Cambio, "n")
                    Else
                        tot_convertido_mn_h += Format(CDec(Format(Math.Abs(fila("importe_total")), "n")) - CDec(Format(Math.Abs(fila("importe_impuesto")), "n")), "n")
                        tot_convertido_me_h += Format(Format(Math.Abs(fila("importe_total")), "n") / BE.Tipo_Cambio - Format(Math.Abs(fila("importe_impuesto")), "n") / BE.Tipo_Cambio, "n")
                    End If
                Else
                    ' For a dollar document, the dollar figure is the rounded net and the soles
                    ' figure converts each part at Tipo_Cambio before one final rounding.
                    detalle_voucher.Importe_Soles = Format(Format(Math.Abs(fila("importe_total")), "n") * BE.Tipo_Cambio - Format(Math.Abs(fila("importe_impuesto")), "n") * BE.Tipo_Cambio, "n")
                    detalle_voucher.Importe_Dolares = Format(CDec(Format(Math.Abs(fila("importe_total")), "n")) - CDec(Format(Math.Abs(fila("importe_impuesto")), "n")), "n")
                    If Documento_BL.Obtener_Flag(BE.Codigo_Documento, "flag_notacredito") = "S" Then
                        tot_convertido_mn_d += Format(Format(Math.Abs(fila("importe_total")), "n") * BE.Tipo_Cambio - Format(Math.Abs(fila("importe_impuesto")), "n") * BE.Tipo_Cambio, "n")
                        tot_convertido_me_d += Format(CDec(Format(Math.Abs(fila("importe_total")), "n")) - CDec(Format(Math.Abs(fila("importe_impuesto")), "n")), "n")
                    Else
                        tot_convertido_mn_h += Format(Format(Math.Abs(fila("importe_total")), "n") * BE.Tipo_Cambio - Format(Math.Abs(fila("importe_impuesto")), "n") * BE.Tipo_Cambio, "n")
                        tot_convertido_me_h += Format(CDec(Format(Math.Abs(fila("importe_total")), "n")) - CDec(Format(Math.Abs(fila("importe_impuesto")), "n")), "n")
                    End If
                End If


                ' Each item line is appended in TB's row order, so secuencia follows the grid
                ' order.
                lista_detalle.Add(detalle_voucher)
            Next

            ' LA FILA DEL REDONDEO MONETARIO
            If tot_convertido_mn_d = tot_convertido_mn_h And tot_convertido_me_d <> tot_convertido_me_h Then
                ' Fila detalle
                secuencia = secuencia + 1
                ' A rounding line is added only when soles balance but dollars don't (this branch)
                ' or the reverse (next branch). When both balance, or both are off, no line is
                ' added. For example, take a soles invoice of 100.00 with IGV 15.25, one item row
                ' and a rate of 3.333. The dollar figures are 30.00 debit against 4.58 + 25.43 =
                ' 30.01 credit, while soles balance at 100.00, so a 0.01 dollar loss line is
                ' debited.
                detalle_voucher = New Voucher_BE.DetalleBE
                detalle_voucher.Secuencia = secuencia
                detalle_voucher.Partida = ""
                detalle_voucher.Codigo_Concepto = 0
                detalle_voucher.Tipo_Persona = BE.Tipo_Persona
                detalle_voucher.IdPersona = BE.IdPersona
                detalle_voucher.Glosa = BE.Glosa
                detalle_voucher.Codigo_Documento = BE.Codigo_Documento
                detalle_voucher.Documento = BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("0000000")
                detalle_voucher.Centro_Costo = ""
                detalle_voucher.Analitico = Persona_BL.Obtener_Variable(BE.IdPersona, "numero_identidad", "")
                detalle_voucher.Fecha = BE.Fecha_Documento
                detalle_voucher.Fecha_Vencimiento = BE.Fecha_Vencimiento
                detalle_voucher.IdProyecto = BE.IdProyecto
                detalle_voucher.Flag_Inafecto = "N"
                detalle_voucher.Flag_Afecto = "S"
                detalle_voucher.Tipo_Cambio = BE_Vou.Tipo_Cambio
                detalle_voucher.Codigo_Moneda = BE_Vou.Codigo_Moneda
                detalle_voucher.Moneda = BE_Vou.Moneda

                ' The gap goes on the short side. More debit than credit adds a credit line to the
                ' gain account; otherwise a debit line goes to the loss account. The soles amount
                ' is 0, so the side that already balanced stays balanced.
                If tot_convertido_me_d > tot_convertido_me_h Then
                    detalle_voucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR REDONDEO MONETARIO", BE.Fecha_Documento.Year)
                    detalle_voucher.DH = "H"
                    detalle_voucher.Importe_Soles = 0
                    detalle_voucher.Importe_Dolares = Format(tot_convertido_me_d - tot_convertido_me_h, "n")
                Else
                    detalle_voucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR REDONDEO MONETARIO", BE.Fecha_Documento.Year)
                    detalle_voucher.DH = "D"
                    detalle_voucher.Importe_Soles = 0
                    detalle_voucher.Importe_Dolares = Format(tot_convertido_me_h - tot_convertido_me_d, "n")
                End If

                lista_detalle.Add(detalle_voucher)
            ElseIf tot_convertido_me_d = tot_convertido_me_h And tot_convertido_mn_d <> tot_convertido_mn_h Then
                ' Fila detalle
                secuencia = secuencia + 1
                ' Mirror case: dollars balance but soles differ. Only the soles gap is posted,
                ' with a zero dollar amount.
                detalle_voucher = New Voucher_BE.DetalleBE
                detalle_voucher.Secuencia = secuencia
                detalle_voucher.Partida = ""
                detalle_voucher.Codigo_Concepto = 0
                detalle_voucher.Tipo_Persona = BE.Tipo_Persona
                detalle_voucher.IdPersona = BE.IdPersona
                detalle_voucher.Glosa = BE.Glosa
                detalle_voucher.Codigo_Documento = BE.Codigo_Documento
                detalle_voucher.Documento = BE.Numero_Serie.ToString("000") & "-" & BE.Numero_Documento.ToString("0000000")
                detalle_voucher.Centro_Costo = ""
                detalle_voucher.Analitico = Persona_BL.Obtener_Variable(BE.IdPersona, "numero_identidad", "")
                detalle_voucher.Fecha = BE.Fecha_Documento
                detalle_voucher.Fecha_Vencimiento = BE.Fecha_Vencimiento
                detalle_voucher.IdProyecto = BE.IdProyecto
                detalle_voucher.Flag_Inafecto = "N"
                detalle_voucher.Flag_Afecto = "S"
                detalle_voucher.Tipo_Cambio = BE_Vou.Tipo_Cambio
                detalle_voucher.Codigo_Moneda = BE_Vou.Codigo_Moneda
                detalle_voucher.Moneda = BE_Vou.Moneda

                ' The same gain/loss choice as above, driven by the soles totals.
                If tot_convertido_mn_d > tot_convertido_mn_h Then
                    detalle_voucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR REDONDEO MONETARIO", BE.Fecha_Documento.Year)
                    detalle_voucher.DH = "H"
                    detalle_voucher.Importe_Soles = Format(tot_convertido_mn_d - tot_convertido_mn_h, "n")
                    detalle_voucher.Importe_Dolares = 0
                Else
                    detalle_voucher.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR REDONDEO MONETARIO", BE.Fecha_Documento.Year)
                    detalle_voucher.DH = "D"
                    detalle_voucher.Importe_Soles = Format(tot_convertido_mn_h - tot_convertido_mn_d, "n")
                    detalle_voucher.Importe_Dolares = 0
                End If
                lista_detalle.Add(detalle_voucher)
            End If

            ' The detail list is attached only here, so an exception thrown earlier leaves BE_Vou
            ' with the new header fields but its previous Detalles.
            BE_Vou.Detalles = lista_detalle

        Catch ex As Exception
            ' Any exception, including a failed account lookup or a missing column in TB, is shown
            ' to the user through AlertControl1 with its message and is not rethrown. The caller
            ' is not told that the voucher was left incomplete.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

#End Region
#End Region


End Class
