' Builds and saves an accounting voucher for each sales document marked ok in TB, followed by that
' document's collection voucher. voucherInicio loads the book codes and the linked-persons and
' payment-form tables into fields shared with the rest of the class. For each document it then
' reads the transaction details through Documento_Transaccion_BL and assembles lines in a fixed
' order: receivable, sales tax, one line per sales account, optional discount and points lines, a
' rounding adjustment, and one credit line per product that has an account. The voucher is
' inserted through Voucher_BL.Nuevo and its id is written back to the transaction, or it is
' updated when the row already carries an idvoucher. Annulled documents are saved without these
' lines, and a save error for one document is appended to msg_error_contabilizar while the loop
' goes on.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports Utilitarios
Imports System.Data.SqlClient

Partial Public Class ContabilizarVentas
    Inherits XtraForm

    ''' <summary>
    ''' Each voucher is saved as soon as it is built, so an exception partway through leaves the
    ''' earlier documents already posted. The outcome is reported only through
    ''' msg_error_contabilizar.
    ''' </summary>
    Public Sub voucherInicio()
        ' Holds the document being processed so that the outer Catch can name it. It is cleared
        ' once the loop finishes.
        Dim strDoc As String = ""
        ' These lookups run before the Try, so a failure here ends the worker and reaches
        ' msg_error_contabilizar through hiloContabilizar_RunWorkerCompleted.
        libro_cobranza = Libro_Contable_BL.Obtener_Detalles("COBRANZA EN TIENDAS").Codigo_Libro
        ' Both codes go to class fields. Only libro_ventas is used directly in this method.
        libro_ventas = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE VENTAS").Codigo_Libro


        Try
            ' Read once per run and searched by idpersona for every document below.
            TBPersonasVinculadas = Persona_BL.traerPersonasVinculadas()
            Dim lListVouEsp As New List(Of Voucher_BE)
            Dim lDetalleGenerico As New DataTable
            Dim glosa As String = ""
            Dim iNumCant As Integer = 0
            Dim fpc As New FormaPagoComercial_BL
            Dim direccionCta As String
            Dim direccionCtaME As String

            TBFormaPago = fpc.Listar_Todos()
            ' Concatenating True yields the filter ok='True', so only the rows ticked in the grid
            ' are posted.
            For Each row As DataRow In TB.Select("ok='" & True & "'")
                strDoc = CType(row("documento"), String)
                iNumCant += 1
                BEVou = New Voucher_BE

                ' Estado 05 marks the document as annulled. Besides the glosa suffix, it sends the
                ' row to the branch near the end that saves the voucher without the computed
                ' lines.
                If row("codigo_estado") = "05" Then
                    glosa = row("doc") & " DEL " & row("fecha_documento") & " " & row("persona") & " - ANULADO"
                Else
                    glosa = row("doc") & " DEL " & row("fecha_documento") & " " & row("persona")
                End If

                BEVou = New Voucher_BE
                ' Year and month come from the document date, not from the date of posting.
                BEVou.Anio = CType(row("fecha_documento"), Date).Year
                BEVou.Mes = CType(row("fecha_documento"), Date).Month
                BEVou.Codigo_Libro = libro_ventas
                BEVou.Fecha = row("fecha_documento")
                BEVou.Glosa = glosa
                BEVou.Tipo_Cambio = CType(row("tipo_cambio"), Decimal)
                BEVou.Flag_Automatico = "S"
                BEVou.Codigo_Moneda = CType(row("codigo_moneda"), String)
                ' Currency 01 gives S, and every other code gives D.
                BEVou.Moneda = IIf(row("codigo_moneda") = "01", "S", "D")
                BEVou.IdAuditoria = CType(row("idauditoria_vou"), Integer)
                ' An idvoucher of 0 means no sales voucher exists yet. This value picks Nuevo or
                ' Actualiza when the voucher is saved.
                BEVou.IdVoucher = CType(row("idvoucher"), Integer)


                Dim ind As Integer = 0
                Dim lstDetalles As New List(Of Voucher_BE.DetalleBE)

                ' ind numbers the lines within one voucher. The receivable line is 1, the tax line
                ' is 2, and each later line takes the next number.
                ind = ind + 1
                Dim det As New Voucher_BE.DetalleBE
                det.Secuencia = ind
                Dim fecha_doc As Date = row("fecha_documento")

                'Modificacion Global


                If General.CredencialSistema = 149 Then
                    ' direccionCta and direccionCtaME are declared outside the row loop. A Case
                    ' Else row whose flag_pos is not S keeps the names from the previous row, or
                    ' Nothing for the first row.
                    Select Case row("codigo_documento")
                        Case "001" 'Factura
                            direccionCta = "FACTURAS POR COBRAR MN"
                            direccionCtaME = "FACTURAS POR COBRAR ME"
                        Case "002" ' Boleta de venta
                            direccionCta = "BOLETAS DE VENTA POR COBRAR MN"
                            direccionCtaME = "BOLETAS DE VENTA POR COBRAR ME"
                        Case "003" ' Nota de Credito
                            direccionCta = "FACTURAS POR COBRAR MN"
                            direccionCtaME = "FACTURAS POR COBRAR ME"

                        ' This branch covers document codes other than 001, 002 and 003.
                        Case Else
                            If row("flag_pos") = "S" Then
                                direccionCta = "TICKETS EN SOLES"
                                direccionCtaME = "TICKETS EN DOLARES"
                            End If
                    End Select
                Else
                    direccionCta = "FACTURAS POR COBRAR MN"
                    direccionCtaME = "FACTURAS POR COBRAR ME"
                End If

                ' Any match in the linked-persons table overrides the names chosen above, whatever
                ' the document type.
                For Each drPersonaV As DataRow In TBPersonasVinculadas.Select("idpersona='" & row("idpersona") & "'")
                    direccionCta = "FACTURAS POR COBRAR DE EMPRESAS VINCULADAS MN"
                    direccionCtaME = "FACTURAS POR COBRAR DE EMPRESAS VINCULADAS ME"
                Next


                ' The account is looked up by name for the document's year, using the MN name for
                ' currency 01 and the ME name otherwise.
                If row("codigo_moneda") = "01" Then
                    det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica(direccionCta, fecha_doc.Year)
                Else
                    det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica(direccionCtaME, fecha_doc.Year)
                End If

                det.Partida = ""
                det.Codigo_Concepto = 0
                det.Tipo_Persona = 1
                det.IdPersona = row("idpersona")
                det.Glosa = glosa
                det.Codigo_Documento = row("codigo_documento")
                det.Documento = strDoc
                det.Centro_Costo = ""
                ' The receivable is a debit on an invoice and a credit on a credit note. The tax
                ' and sales-account lines take the opposite side.
                det.DH = IIf(row("flag_notacredito") = "S", "H", "D")

                det.Analitico = IIf(IsDBNull(row("numero_identidad")), "", row("numero_identidad"))

                det.Fecha = row("fecha_documento")
                det.Fecha_Vencimiento = Nothing
                det.Flag_Inafecto = "S"
                det.Flag_Afecto = "N"
                det.Tipo_Cambio = BEVou.Tipo_Cambio
                det.Codigo_Moneda = BEVou.Codigo_Moneda
                det.Moneda = BEVou.Moneda
                ' Rounding is half away from zero, so 10.005 becomes 10.01.
                det.Importe_Soles = Math.Round(row("importe_total_soles"), 2, MidpointRounding.AwayFromZero)
                det.Importe_Dolares = Math.Round(row("importe_total_dolares"), 2, MidpointRounding.AwayFromZero)
                lstDetalles.Add(det)

                ' The transaction's detail rows drive the sales accounts, the coefficients, the
                ' discount and the product lines below.
                lDetalleGenerico = Documento_Transaccion_BL.Listar_Todos_Detalles(row("idtransaccion"))

                ' Declared inside the row loop, so it starts at 0 for every document.
                Dim ImporteTotalDescuentoGlobal As Decimal = 0
                'Aqui vamos a colocar la cuenta del IGV SIEMPRE
                'completamente dependietne de la moneda en la que se hizo esta transaccion 
                det = New Voucher_BE.DetalleBE
                ind = ind + 1
                det.Secuencia = ind
                ' The account name for the sales tax line is fixed and does not depend on currency
                ' or document type.
                det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("IMPUESTO A LAS VENTAS", fecha_doc.Year)
                det.Partida = ""
                det.Codigo_Concepto = 0
                det.Tipo_Persona = 1
                det.IdPersona = row("idpersona")
                det.Glosa = glosa
                det.Codigo_Documento = row("codigo_documento")
                det.Documento = strDoc
                det.Centro_Costo = ""
                ' Credit for an invoice and debit for a credit note.
                det.DH = IIf(row("flag_notacredito") = "S", "D", "H")
                det.Analitico = IIf(IsDBNull(row("numero_identidad")), "", row("numero_identidad"))
                det.Fecha = row("fecha_documento")
                det.Fecha_Vencimiento = Nothing
                det.Flag_Inafecto = "S"
                det.Flag_Afecto = "N"
                det.Tipo_Cambio = BEVou.Tipo_Cambio
                det.Codigo_Moneda = BEVou.Codigo_Moneda
                det.Moneda = BEVou.Moneda
                ' With no rounding mode, Math.Round rounds half to even, so 0.125 becomes 0.12.
                ' The dollar amount on the next line rounds half away from zero.
                det.Importe_Soles = Math.Round(row("importe_igv_soles"), 2)
                det.Importe_Dolares = Math.Round(row("importe_igv_dolares"), 2, MidpointRounding.AwayFromZero)
                lstDetalles.Add(det)


                Dim cta As String = ""
                Dim ccc As String = ""

                'Recupera Las cuentas 
                Dim listCof As New Collection
                ' Any exception here is only written to the console, so listCof may hold just the
                ' accounts read before the failure.
                Try
                    For Each x As DataRow In lDetalleGenerico.Rows
                        ' cuenta_vta wins when present, and a null cuenta becomes an empty string.
                        ' ccc keeps the cuenta of the last row read, and the coefficient step
                        ' below relies on it.
                        ccc = IIf(IsDBNull(x("cuenta")), "", x("cuenta"))
                        cta = IIf(IsDBNull(x("cuenta_vta")), ccc, x("cuenta_vta"))
                        ' The account text is also the Collection key, so each account appears
                        ' once, in first-seen order.
                        If Not (listCof.Contains(cta)) Then
                            listCof.Add(cta, cta)
                        End If
                    Next
                Catch ex As Exception
                    ' The exception message is written to the console and processing of this
                    ' document continues.
                    Console.Write(ex.Message)
                End Try


                'Evaluando cuando es una nota de credito, de debe cargar los precios de los productores como negativos
                '      y que no importa tanto lo que se saca del total
                '       eso de los productos se cargan en positivo y el total en negativo

                If row("codigo_estado") <> "05" Then
                    ' IMporteCoef is declared outside the account loop. Each account starts its
                    ' sum from 0, so it holds only that account's amount.
                    Dim IMporteCoef As Decimal = 0
                    ' One line is produced per distinct sales account gathered above.
                    For Each CtaCoe As Object In listCof
                        ' Entries that compare equal to Nothing get no line.
                        If Not (CtaCoe = Nothing) Then
                            det = New Voucher_BE.DetalleBE
                            ind = ind + 1
                            det.Secuencia = ind
                            det.Cuenta = CtaCoe
                            det.Partida = ""
                            det.Codigo_Concepto = 0
                            det.Tipo_Persona = 1
                            det.IdPersona = row("idpersona")
                            det.Glosa = glosa
                            det.Codigo_Documento = row("codigo_documento")
                            det.Documento = strDoc
                            det.Centro_Costo = IIf(IsDBNull(row("centro_costo")), "", row("centro_costo"))
                            ' The side matches the tax line: credit for an invoice, debit for a
                            ' credit note.
                            det.DH = IIf(row("flag_notacredito") = "S", "D", "H")

                            det.Analitico = IIf(IsDBNull(row("numero_identidad")), "", row("numero_identidad"))

                            det.Fecha = row("fecha_documento")
                            det.Fecha_Vencimiento = Nothing
                            det.Flag_Inafecto = "S"
                            det.Flag_Afecto = "N"
                            det.Tipo_Cambio = BEVou.Tipo_Cambio

                            det.Codigo_Moneda = BEVou.Codigo_Moneda
                            det.Moneda = BEVou.Moneda

                            'SE CALCULA DEACUERDO LA CUENTA
                            If ccc = Nothing Then
                                ' This step is reached only when ccc, the cuenta of the last
                                ' detail row, is empty. Otherwise IMporteCoef keeps the amount
                                ' already in it from the previous account, or 0.
                                If General.CredencialSistema = 149 Then
                                    IMporteCoef = 0
                                    ' For system 149, gross price times quantity is summed over
                                    ' the detail rows of this account, tax included.
                                    For Each det_producto As DataRow In lDetalleGenerico.Select("cuenta_vta='" & CtaCoe & "'")
                                        IMporteCoef = IMporteCoef + (det_producto("precio_unitario") * det_producto("cantidad"))
                                    Next
                                    ' The tax is taken out by dividing by 1 plus the rate.
                                    ' Example: 2 units at 59.00 with porc_impuesto 18 give 118.00
                                    ' / 1.18 = 100.00.
                                    IMporteCoef = Math.Abs(Math.Round((IMporteCoef / ((row("porc_impuesto") / 100) + 1)), 2, MidpointRounding.AwayFromZero))
                                Else
                                    ' Other systems sum the detail rows' importe_subtotal for this
                                    ' account, rounded with the default mode, and keep it
                                    ' positive.
                                    IMporteCoef = Math.Abs(Math.Round(lDetalleGenerico.Compute("sum(importe_subtotal)", "cuenta_vta='" & CtaCoe & "'"), 2))
                                    If Not IsDBNull(row("idauditoria")) AndAlso row("idauditoria") > 0 Then

                                    End If
                                End If
                            End If

                            'Se modifico con el variable del tipo de moneda , porque ahora si importa el tipo de moneda
                            'Si la transaccion se compro a 3.75, entonces debemos considerar eso, si no sale diferencia

                            Dim _Moneda_Transaccion As String = BEVou.Codigo_Moneda
                            'row("codigo_moneda") fallava porque existen documentos que se jalan de la otra moneda para los coeficientes
                            Select Case _Moneda_Transaccion
                                ' The coefficient is in the voucher's currency. Soles are kept and
                                ' dollars are derived: 100.00 at a rate of 3.75 gives 26.67.
                                Case "01" 'Soles
                                    det.Importe_Soles = IMporteCoef
                                    det.Importe_Dolares = Math.Round((IMporteCoef / BEVou.Tipo_Cambio), 2)
                                Case "02" 'Dolares
                                    ' Dollars are kept and soles are derived: 26.67 at 3.75 gives
                                    ' 100.01.
                                    det.Importe_Soles = Math.Abs(Math.Round((IMporteCoef * BEVou.Tipo_Cambio), 2))
                                    det.Importe_Dolares = IMporteCoef
                            End Select
                            lstDetalles.Add(det)
                        End If
                    Next
                    Try


                        'Calculando el importe total del descuento

                        If General.CredencialSistema = 149 Then
                            'Este calculo solo se esta usando par la empresa 149
                            For Each det_producto As DataRow In lDetalleGenerico.Select("porc_descuento>0")
                                ' The system 149 discount covers only detail rows whose
                                ' porc_descuento is above zero.
                                If row("flag_pos") = "S" Then
                                    ' For a POS document the price includes tax, so the discount
                                    ' is taken net: 59.00 at 10% for 2 units with 18% tax gives
                                    ' 11.80 / 1.18 = 10.00.
                                    ImporteTotalDescuentoGlobal += ((det_producto("precio_unitario") * (det_producto("porc_descuento") / 100) * det_producto("cantidad")) / ((row("porc_impuesto") / 100) + 1))
                                Else
                                    ' For non-POS documents the discount is price times quantity
                                    ' times the rate, with no tax removed.
                                    ImporteTotalDescuentoGlobal += (det_producto("precio_unitario") * det_producto("cantidad")) * (det_producto("porc_descuento") / 100)

                                End If
                            Next
                        End If

                        'Calculando el importe total de la factura
                        For Each det_producto As DataRow In lDetalleGenerico.Rows
                            ' imp_total_soles is a class field that this method never resets, so
                            ' it keeps growing across documents and runs.
                            imp_total_soles += det_producto("importe_total")
                        Next

                        ' The header discount is taken net of tax. Example: importe_descuento
                        ' 11.80 at 18% adds 10.00.
                        ImporteTotalDescuentoGlobal = ImporteTotalDescuentoGlobal + (row("importe_descuento") / (1 + (row("porc_impuesto") / 100))) 'El importe_descuento ya viene en la moneda del documento, no es necesario dividir entre el tipo de cambio

                        ' IMporteCoef here is the amount of the last sales account processed. When
                        ' that amount is 0, no discount line is written.
                        If ImporteTotalDescuentoGlobal > 0 And Not IMporteCoef = 0 Then
                            det = New Voucher_BE.DetalleBE
                            ind = ind + 1
                            det.Secuencia = ind

                            det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("DSCTO REBAJAS Y BONIFICACIONES CONCEDIDAS", fecha_doc.Year)
                            det.Partida = ""
                            det.Codigo_Concepto = 0
                            det.Tipo_Persona = 1
                            det.IdPersona = row("idpersona")
                            det.Glosa = glosa
                            det.Codigo_Documento = row("codigo_documento")
                            det.Documento = strDoc
                            det.Centro_Costo = ""
                            det.DH = "D"
                            det.Analitico = IIf(IsDBNull(row("numero_identidad")), "", row("numero_identidad"))
                            det.Fecha = row("fecha_documento")
                            det.Fecha_Vencimiento = Nothing
                            det.Flag_Inafecto = "S"
                            det.Flag_Afecto = "N"
                            det.Tipo_Cambio = BEVou.Tipo_Cambio
                            det.Codigo_Moneda = BEVou.Codigo_Moneda
                            det.Moneda = BEVou.Moneda
                            det.Importe_Soles = Math.Round(ImporteTotalDescuentoGlobal, 2)
                            ' Dollars are derived with the row's tipo_cambio whatever the voucher
                            ' currency. Soles use the default rounding mode, while dollars round
                            ' half away from zero.
                            det.Importe_Dolares = Math.Round((ImporteTotalDescuentoGlobal / row("tipo_cambio")), 2, MidpointRounding.AwayFromZero)
                            lstDetalles.Add(det)
                        End If

                        'Si hay puntos realizamos el respectivo descuento, del mismo monto
                        If (row("puntos_aplicados") > 0) Then
                            ' A points debit line is added when puntos_aplicados is above zero.
                            ' Its glosa gets a PUNTOS suffix, and it uses the document's cost
                            ' centre.
                            det = New Voucher_BE.DetalleBE
                            ind = ind + 1
                            det.Secuencia = ind

                            det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("DSCTO REBAJAS Y BONIFICACIONES CONCEDIDAS POR PUNTOS", fecha_doc.Year)
                            det.Partida = ""
                            det.Codigo_Concepto = 0
                            det.Tipo_Persona = 1
                            det.IdPersona = row("idpersona")
                            det.Glosa = glosa & " | PUNTOS"
                            det.Codigo_Documento = row("codigo_documento")
                            det.Documento = strDoc
                            det.Centro_Costo = IIf(IsDBNull(row("centro_costo")), "", row("centro_costo"))
                            det.DH = "D"
                            det.Analitico = IIf(IsDBNull(row("numero_identidad")), "", row("numero_identidad"))
                            det.Fecha = row("fecha_documento")
                            det.Fecha_Vencimiento = Nothing
                            det.Flag_Inafecto = "S"
                            det.Flag_Afecto = "N"
                            det.Tipo_Cambio = BEVou.Tipo_Cambio
                            det.Codigo_Moneda = BEVou.Codigo_Moneda
                            det.Moneda = BEVou.Moneda
                            ' The points value is taken as the soles amount, and dollars are
                            ' derived from it with the row's exchange rate.
                            det.Importe_Soles = Math.Round(row("puntos_aplicados"), 2)
                            det.Importe_Dolares = Math.Round((row("puntos_aplicados") / row("tipo_cambio")), 2, MidpointRounding.AwayFromZero)
                            lstDetalles.Add(det)
                        End If

                        'Calculando el imp dscto glob
                        Dim imp_desc_global_soles As Decimal = 0
                        Dim imp_desc_global_dolares As Decimal = 0
                        Dim imp_igv_global_soles As Decimal = 0
                        Dim imp_igv_global_dolares As Decimal = 0

                        Dim imp_ventas_soles As Decimal = 0
                        Dim imp_ventas_dolares As Decimal = 0
                        Dim imp_igv_soles As Decimal
                        Dim imp_igv_dolares As Decimal

                        ' Despite their names, imp_desc_global_* add up the absolute debit amounts
                        ' and imp_igv_global_* the absolute credit amounts. The product lines
                        ' added later are not yet in lstDetalles, so they are not part of this
                        ' balance.
                        For Each x In lstDetalles
                            If x.DH = "D" Then
                                imp_desc_global_soles += Math.Abs(Math.Round(x.Importe_Soles, 2, MidpointRounding.AwayFromZero))
                                imp_desc_global_dolares += Math.Abs(Math.Round(x.Importe_Dolares, 2, MidpointRounding.AwayFromZero))
                            ElseIf x.DH = "H" Then
                                imp_igv_global_soles += Math.Abs(Math.Round(x.Importe_Soles, 2, MidpointRounding.AwayFromZero))
                                imp_igv_global_dolares += Math.Abs(Math.Round(x.Importe_Dolares, 2, MidpointRounding.AwayFromZero))
                            End If
                        Next
                        ' A positive difference means debits exceed credits. A balanced voucher
                        ' gives 0, and then no adjustment runs.
                        imp_ventas_soles = imp_desc_global_soles - Math.Abs(imp_igv_global_soles)
                        imp_ventas_dolares = imp_desc_global_dolares - Math.Abs(imp_igv_global_dolares)

                        imp_igv_soles = 0
                        imp_igv_dolares = 0
                        Dim imp_igv_total_soles As Decimal = 0
                        Dim imp_igv_total_dolares As Decimal = 0
                        Dim fac_factor As Decimal = 0
                        Dim imp_ventas_soles_global As Decimal = 0
                        Dim imp_ventas_dolares_global As Decimal = 0
                        Dim imp_igv_soles_global As Decimal = 0
                        Dim imp_igv_dolares_global As Decimal = 0
                        Dim imp_haber_dolares_global As Decimal = 0

                        'Ajuste para que cuando se ajuste con un decimal extra en moneda extranjera hasta -5 centimos (en dolares) y -10 centimos (en soles) no salga descuadrado el voucher
                        If (imp_ventas_dolares <> 0) Then
                            ' Only the first line whose account starts with 70 or 75 absorbs the
                            ' dollar difference. The loop stops there, so later lines are never
                            ' visited.
                            For Each x In lstDetalles
                                If x.Cuenta <> "" Then
                                    ' An account shorter than two characters makes Substring
                                    ' throw. The Catch below then writes the message, and the
                                    ' remaining adjustments for this document are skipped.
                                    If x.Cuenta.Substring(0, 2) = "70" Or x.Cuenta.Substring(0, 2) = "75" Then
                                        imp_ventas_dolares_global = Math.Abs(imp_desc_global_dolares) - imp_haber_dolares_global
                                        If row("flag_notacredito") = "S" Then
                                            ' For a credit note (its revenue on the debit) the
                                            ' signed dollar difference is subtracted, as in soles.
                                            ' Otherwise it is added. Example: debits 118.00,
                                            ' credits 18.00 + 99.99 gives a difference of 0.01,
                                            ' so the revenue line becomes 100.00.
                                            x.Importe_Dolares = Math.Round(x.Importe_Dolares, 2, MidpointRounding.AwayFromZero) - IIf(imp_ventas_dolares > 0, Math.Abs(imp_ventas_dolares), imp_ventas_dolares)
                                        Else
                                            x.Importe_Dolares = Math.Round(x.Importe_Dolares, 2, MidpointRounding.AwayFromZero) + IIf(imp_ventas_dolares < 0, imp_ventas_dolares, Math.Abs(imp_ventas_dolares))
                                        End If
                                        Exit For
                                    Else
                                        ' Lines before the revenue line feed these running totals.
                                        ' Their values do not change the adjustment applied.
                                        If x.DH = "D" Then imp_igv_dolares_global += x.Importe_Dolares
                                        If x.DH = "H" Then imp_haber_dolares_global += x.Importe_Dolares

                                        If x.Cuenta.Substring(0, 2) = "12" Then
                                            imp_igv_total_dolares += x.Importe_Dolares
                                        End If
                                    End If
                                Else
                                    ' Lines with an empty account that come before the revenue
                                    ' line lose their dollar amount.
                                    x.Importe_Dolares = 0
                                End If
                            Next
                        End If

                        If (Math.Abs(imp_ventas_soles) > 0) Then
                            For Each x In lstDetalles
                                ' In soles, only an account starting with 70 qualifies, and there
                                ' is no empty-account check before Substring.
                                If x.Cuenta.Substring(0, 2) = "70" Then
                                    imp_ventas_soles_global = Math.Abs(imp_desc_global_soles) - imp_igv_soles_global
                                    If row("flag_notacredito") = "S" Then
                                        ' For a credit note the difference is subtracted. Example:
                                        ' revenue 99.99 plus tax 18.00 as debits against a
                                        ' receivable of 118.00 gives −0.01, so revenue becomes
                                        ' 100.00. For an invoice the difference is added.
                                        x.Importe_Soles = Math.Round(x.Importe_Soles, 2, MidpointRounding.AwayFromZero) - IIf(imp_ventas_soles > 0, Math.Abs(imp_ventas_soles), imp_ventas_soles)
                                    Else
                                        x.Importe_Soles = Math.Round(x.Importe_Soles, 2, MidpointRounding.AwayFromZero) + IIf(imp_ventas_soles > 0, imp_ventas_soles, imp_ventas_soles)
                                    End If
                                    Exit For
                                Else
                                    If x.DH = "H" Then imp_igv_soles_global += x.Importe_Soles
                                    If x.Cuenta.Substring(0, 2) = "12" Then
                                        imp_igv_total_soles += x.Importe_Soles
                                    End If
                                End If
                            Next
                        End If
                    Catch ex As Exception
                        ' On any failure in the discount, points or rounding steps, the lines
                        ' built so far are kept and the voucher is still saved.
                        Console.Write(ex.Message)
                    End Try

                    'Recorridos para el detalle del documento, reconociendo las cuentas por cuenta.
                    For Each x As DataRow In lDetalleGenerico.Select("codigo_producto<>'' and cuenta<>''")
                        det = New Voucher_BE.DetalleBE
                        ind = ind + 1

                        det = New Voucher_BE.DetalleBE
                        det.Secuencia = ind
                        det.Cuenta = x("cuenta")
                        det.Partida = ""
                        det.Codigo_Concepto = 0
                        det.Tipo_Persona = 1
                        det.IdPersona = row("idpersona")
                        det.Glosa = glosa
                        det.Codigo_Documento = row("codigo_documento")
                        det.Documento = strDoc
                        det.Centro_Costo = ""
                        det.DH = "H"
                        ' Unlike the earlier lines, numero_identidad is assigned here without a
                        ' DBNull check. An exception here is outside the inner Try, so it reaches
                        ' the outer Catch and ends the whole loop.
                        det.Analitico = row("numero_identidad")
                        det.Fecha = row("fecha_documento")
                        det.Fecha_Vencimiento = Nothing
                        det.Flag_Inafecto = "S"
                        det.Flag_Afecto = "N"
                        det.Tipo_Cambio = BEVou.Tipo_Cambio
                        det.Codigo_Moneda = BEVou.Codigo_Moneda
                        det.Moneda = BEVou.Moneda
                        Dim x_total As Decimal = x("importe_subtotal")

                        'Agregamos el detalle del importe en si.
                        Select Case BEVou.Codigo_Moneda
                            Case "01"
                                det.Importe_Soles = x_total
                                det.Importe_Dolares = Math.Round(x_total / BEVou.Tipo_Cambio, 2)
                            Case "02"
                                ' The soles amount for a dollar document is not rounded.
                                det.Importe_Soles = x_total * BEVou.Tipo_Cambio
                                det.Importe_Dolares = x_total
                        End Select

                        lstDetalles.Add(det)

                    Next
                    ' The list is complete at this point: computed lines first, then product
                    ' lines, numbered in the order they were added.
                    BEVou.Detalles = lstDetalles

                    Try
                        ' An id of 0 means insert, and any other id updates the existing voucher.
                        If BEVou.IdVoucher = 0 Then
                            Dim resultId As Integer = 0
                            resultId = Voucher_BL.Nuevo(BEVou)
                            If resultId > 0 Then
                                ' The transaction is linked to the new voucher only when Nuevo
                                ' returns a positive id.
                                Documento_Transaccion_BL.actualizaVoucher(row("idtransaccion"), resultId)
                            End If
                        Else
                            Voucher_BL.Actualiza(BEVou)
                        End If

                    Catch ex As Exception
                        ' A save failure only appends the document to the message. The collection
                        ' voucher below is still processed.
                        msg_error_contabilizar &= " " & row("doc")
                    End Try


                    'Voucher Cobranza
                    Dim voucherCob As New Voucher_BE
                    ' voucherCobranza is another method of this class; it receives the transaction
                    ' id. Saving the result is not wrapped in a Try, so an error here goes to the
                    ' outer Catch.
                    voucherCob = voucherCobranza(CType(row("idtransaccion"), Integer))

                    ' A zero idvoucher_cobranza means no collection voucher exists yet. After a
                    ' successful insert its sequence, id and date are stored on the transaction.
                    ' A voucher that is not its register's payments' is of a collection posted alone
                    ' (Contabilizar Ventas Credito) and stays as it is.
                    If row("idvoucher_cobranza") = 0 Then
                        Dim resultId As Integer = 0
                        ' On insert, the voucher's Secuencia, the new id and the voucher date are
                        ' all written back to the transaction.
                        resultId = Voucher_BL.Nuevo(voucherCob)
                        If resultId > 0 Then
                            Documento_Transaccion_BL.actualizaVoucherCobranza(row("idtransaccion"), voucherCob.Secuencia, resultId, voucherCob.Fecha)
                        End If
                    ElseIf row("idvoucher_cobranza") = row("idvoucher_cobranza_caja") Then
                        Voucher_BL.Actualiza(voucherCob)
                    End If
                Else
                    ' For an annulled document, the receivable and tax lines built above are not
                    ' used.
                    Try
                        If BEVou.IdVoucher = 0 Then
                            Dim resultId As Integer = 0
                            resultId = Voucher_BL.Nuevo(BEVou)
                            If resultId > 0 Then
                                Documento_Transaccion_BL.actualizaVoucher(row("idtransaccion"), resultId)
                            End If
                        Else
                            ' Replacing Detalles with an empty list leaves the existing voucher
                            ' with only its header and the ANULADO glosa. A new voucher is saved
                            ' without Detalles being assigned here.
                            BEVou.Detalles = New List(Of Voucher_BE.DetalleBE)
                            Voucher_BL.Actualiza(BEVou)
                        End If

                    Catch ex As Exception
                        msg_error_contabilizar &= " " & row("doc")
                    End Try
                End If


            Next
            ' Clearing strDoc means an exception after the loop has finished is reported without a
            ' document name.
            strDoc = ""
        Catch ex As Exception
            ' This assignment replaces, rather than appends to, any document names collected from
            ' earlier save failures.
            msg_error_contabilizar = strDoc & " " & ex.Message
        End Try

    End Sub
End Class
