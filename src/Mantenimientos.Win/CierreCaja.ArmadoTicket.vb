' Builds the text of a cash-closing report into Cadena, line by line. It reads class state set
' before the call: the period fechaIni–fechaFin, the payment summary table TBMov, the cash and
' non-cash totals per currency, tc_dia_cierre and the width Ancho. Store data and currency labels
' come from AppSettings, and the rest comes from queries through Consultas_Ventas_Caja_BL,
' Documento_Caja_BL and Auxiliar_BL. Sections follow in a fixed order: header, payment totals,
' units, money refunds, issued document ranges, an empty observations box, per-document details
' grouped by kind, then price and discount changes. Nothing is sent to a printer here; afterwards
' Msje_Error is empty, or it holds an exception message and Cadena stops at the failing step.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration

Partial Public Class CierreCaja
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every appended line ends in vbCrLf or in vbCr &amp; vbLf, which is the same two characters.
    ''' The fixed-width rows below add up to 40 characters, so they line up with the full-width
    ''' rules only when Ancho is 40.
    ''' </summary>
    Public Sub Imprimir_Ticket_Inicio()

        ' Both outputs are cleared first, so Msje_Error reflects only this run and Cadena never
        ' carries text from an earlier report.
        Msje_Error = ""
        Cadena = ""

        ' Any exception from a query, a late-bound cast or a null field stops the build at that
        ' point. The Catch keeps only the message, and Cadena keeps whatever was appended before.
        Try

            'CABECERA
            Cadena = TelviZo.BusinessEntities.Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("razon_social_pos"), CShort(Ancho)) & vbCrLf
            ' Each header line passes its text and Ancho, converted to Short, to
            ' Centrar_Impresion. A missing AppSettings key yields Nothing, which & turns into an
            ' empty string, so the "RUC : " label would print alone.
            Cadena = Cadena & TelviZo.BusinessEntities.Definiciones.Centrar_Impresion("RUC : " & ConfigurationManager.AppSettings("ruc_pos"), CShort(Ancho)) & vbCrLf
            Cadena = Cadena & TelviZo.BusinessEntities.Definiciones.Centrar_Impresion(ConfigurationManager.AppSettings("direccion_pos"), CShort(Ancho)) & vbCrLf
            Cadena = Cadena & TelviZo.BusinessEntities.Definiciones.Centrar_Impresion("TELF. : " & ConfigurationManager.AppSettings("telefono_pos"), CShort(Ancho)) & vbCrLf
            ' StrDup repeats "=" Ancho times to make a full-width rule that closes the store
            ' block.
            Cadena = Cadena & StrDup(Ancho, "=") & vbCrLf

            ' The text is left-aligned and padded with spaces to Ancho. PadRight never truncates,
            ' so a longer serial text keeps its full length and overflows the width.
            Cadena = Cadena & ("Maq.Regist.Nro : " & ConfigurationManager.AppSettings("serie_impresora_pos")).PadRight(Ancho) & vbCrLf
            ' The title and period lines use the same helper as the store lines. The period shows
            ' the same fechaIni and fechaFin bounds that every query below receives.
            Cadena = Cadena & TelviZo.BusinessEntities.Definiciones.Centrar_Impresion("CIERRE DE CAJA", CShort(Ancho)) & vbCrLf
            ' .Date drops the time part, so the string conversion of each bound shows only the
            ' date in the current culture's short date format.
            Cadena = Cadena & TelviZo.BusinessEntities.Definiciones.Centrar_Impresion("DEL " & fechaIni.Date & " AL " & fechaFin.Date, CShort(Ancho)) & vbCrLf
            ' The "HH" format is the 24-hour clock, so 14:05 prints as 14:05.
            ' The document lines below also use "HH", which is 24-hour.
            Cadena = Cadena & TelviZo.BusinessEntities.Definiciones.Centrar_Impresion("FECHA DE IMPRESION: " & Format(Now, "dd/MM/yyyy HH:mm:ss"), CShort(Ancho)) & vbCrLf
            Cadena = Cadena & StrDup(Ancho, "=") & vbCrLf

            ' This is the payment table header: a 20-wide label, two spaces, and two 8-wide amount
            ' headings, 40 characters in all. The literal is already 20 characters long, so
            ' PadLeft changes nothing.
            Cadena = Cadena & ("   FORMA DE PAGO    ").PadLeft(20)
            Cadena = Cadena & "  "
            ' With a three-character currency code, "Imp. " plus the code fills exactly 8 columns.
            ' A longer code widens the line, since PadLeft does not cut.
            Cadena = Cadena & ("Imp. " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(8)
            Cadena = Cadena & "  "
            ' The foreign heading puts its space after the code instead of before it, so with a
            ' three-character code it also fills 8 columns.
            Cadena = Cadena & ("Imp." & ConfigurationManager.AppSettings("moneda_me") & " ").PadLeft(8)
            Cadena = Cadena & vbCrLf

            ' Dash rules under each column follow the same 20/2/8/2/8 layout.
            Cadena = Cadena & StrDup(20, "-").PadLeft(20)
            Cadena = Cadena & "  "
            Cadena = Cadena & StrDup(8, "-").PadLeft(8)
            Cadena = Cadena & "  "
            Cadena = Cadena & StrDup(8, "-").PadLeft(8)
            Cadena = Cadena & vbCrLf

            ' TBMov gives one line per row and must hold forma_pagoventa, imp_s and imp_d. imp_s
            ' goes under the local-currency heading and imp_d under the foreign one.
            For Each row As DataRow In TBMov.Rows
                ' Names over 20 characters are cut so the amount columns stay aligned. A
                ' 25-character name prints only its first 20 characters; a 12-character name is
                ' padded with 8 spaces.
                If row("forma_pagoventa").ToString.Length > 20 Then
                    Cadena = Cadena & row("forma_pagoventa").Substring(0, 20).ToString.PadRight(20)
                    Cadena = Cadena & "  "
                    ' Format with "n" adds group separators and two decimals. In a culture using
                    ' comma and point, 1234.5 becomes 1,234.50, exactly 8 characters, while
                    ' 12345.67 becomes 9 characters and pushes the row one column wider.
                    Cadena = Cadena & Format(row("imp_s"), "n").PadLeft(8)
                    Cadena = Cadena & "  "
                    Cadena = Cadena & Format(row("imp_d"), "n").PadLeft(8)
                    Cadena = Cadena & vbCrLf
                Else
                    ' Shorter names are padded on the right to 20, so both branches produce the
                    ' same column positions.
                    Cadena = Cadena & row("forma_pagoventa").ToString.PadRight(20)
                    Cadena = Cadena & "  "
                    Cadena = Cadena & Format(row("imp_s"), "n").PadLeft(8)
                    Cadena = Cadena & "  "
                    Cadena = Cadena & Format(row("imp_d"), "n").PadLeft(8)
                    Cadena = Cadena & vbCrLf
                End If

            Next

            ' This rule closes the per-method rows. The totals below come from the T_ fields, not
            ' from a sum of the TBMov rows printed above.
            Cadena = Cadena & StrDup(20, "-").PadLeft(20)
            Cadena = Cadena & "  "
            Cadena = Cadena & StrDup(8, "-").PadLeft(8)
            Cadena = Cadena & "  "
            Cadena = Cadena & StrDup(8, "-").PadLeft(8)
            Cadena = Cadena & vbCrLf

            ' T_Efec_S and T_Efec_D hold the cash totals per currency. This method only reads
            ' them.
            Cadena = Cadena & "Total Efectivo   : ".PadRight(20)
            Cadena = Cadena & "  "
            Cadena = Cadena & Format(T_Efec_S, "n").PadLeft(8)
            Cadena = Cadena & "  "
            Cadena = Cadena & Format(T_Efec_D, "n").PadLeft(8)
            Cadena = Cadena & vbCrLf

            ' Non-cash totals use the same 20/2/8/2/8 layout as the cash line.
            Cadena = Cadena & "Total No Efectivo: ".PadRight(20)
            Cadena = Cadena & "  "
            Cadena = Cadena & Format(T_NoEfec_S, "n").PadLeft(8)
            Cadena = Cadena & "  "
            Cadena = Cadena & Format(T_NoEfec_D, "n").PadLeft(8)
            Cadena = Cadena & vbCrLf

            Cadena = Cadena & StrDup(20, "-").PadLeft(20)
            Cadena = Cadena & "  "
            Cadena = Cadena & StrDup(8, "-").PadLeft(8)
            Cadena = Cadena & "  "
            Cadena = Cadena & StrDup(8, "-").PadLeft(8)
            Cadena = Cadena & vbCrLf

            ' Each currency's total is its cash plus non-cash total. For example, T_Efec_S 100 and
            ' T_NoEfec_S 50 show 150.00 in the local column.
            Cadena = Cadena & "Total Cierre     : ".PadRight(20)
            Cadena = Cadena & "  "
            Cadena = Cadena & Format(T_Efec_S + T_NoEfec_S, "n").PadLeft(8)
            Cadena = Cadena & "  "
            Cadena = Cadena & Format(T_Efec_D + T_NoEfec_D, "n").PadLeft(8)
            Cadena = Cadena & vbCrLf

            ' The converted grand total appears only when the foreign-currency total is positive.
            ' A zero or negative sum skips both the rule and the line.
            If T_Efec_D + T_NoEfec_D > 0 Then

                Cadena = Cadena & StrDup(20, "-").PadLeft(20)
                Cadena = Cadena & "  "
                Cadena = Cadena & StrDup(8, "-").PadLeft(8)
                Cadena = Cadena & "  "
                Cadena = Cadena & StrDup(8, "-").PadLeft(8)
                Cadena = Cadena & vbCrLf

                ' This row has no two-space gap: the 20-wide label is followed directly by an
                ' 8-wide amount. The figure therefore sits in columns 21 to 28, not under either
                ' amount heading.
                Cadena = Cadena & ("Total en " & ConfigurationManager.AppSettings("moneda_mn") & "   : ").PadRight(20)
                ' Foreign amounts are converted with tc_dia_cierre and added to the local ones.
                ' For example, local 150, foreign 10 and tc_dia_cierre 3.5 give 150 + 35 = 185.00.
                Cadena = Cadena & Format(T_Efec_S + T_NoEfec_S + ((T_Efec_D + T_NoEfec_D) * tc_dia_cierre), "n").PadLeft(8)
                Cadena = Cadena & vbCrLf
            End If

            ' A line of Ancho spaces separates sections, and the same pattern opens each later
            ' block.
            Cadena = Cadena & StrDup(Ancho, " ") & vbCrLf
            Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf
            Cadena = Cadena & TelviZo.BusinessEntities.Definiciones.Centrar_Impresion("EXISTENCIAS", CShort(Ancho)) & vbCrLf
            Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf
            ' "  Movimiento         " is 21 characters, so the label column in the units block is
            ' 21 wide rather than 20.
            Cadena = Cadena & "  Movimiento         ".PadLeft(21)
            Cadena = Cadena & "  "
            Cadena = Cadena & "Unidades".PadRight(8)
            Cadena = Cadena & vbCrLf
            Cadena = Cadena & StrDup(Ancho, "-") & vbCrLf

            ' Both counters are reset here so only this query's figures are printed. An empty
            ' result leaves them at 0, which prints as 0.00.
            cantVend = 0
            cantDev = 0

            ' The units query uses the same fechaIni–fechaFin range shown in the header.
            TB_Existencia = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Existencias(fechaIni, fechaFin)

            For Each row As DataRow In TB_Existencia.Rows

                ' DBNull counts as 0.0. IIf evaluates both branches, but reading a DBNull value
                ' does not raise, so only the chosen value is added.
                cantVend += IIf(IsDBNull(row("cant_vend")), 0.0, row("cant_vend"))
                cantDev += IIf(IsDBNull(row("cant_dev")), 0.0, row("cant_dev"))
                ' Exit For stops after the first row, so only that row's quantities are used.
                ' Since both counters start at 0, += amounts to taking that row's values.
                Exit For

            Next

            ' The sold-units line is a 21-wide label, two spaces and an 8-wide value, 31
            ' characters.
            Cadena = Cadena & "UNID. VENDIDAS       ".PadRight(21) & "  " & Format(cantVend, "n").ToString.PadLeft(8) & vbCrLf
            ' Returned units get a leading "-" when nonzero and a space when zero. For example, 3
            ' prints as -3.00 and 0 as " 0.00", both right-aligned in 8 columns.
            Cadena = Cadena & "UNID. DEVUELTAS      ".PadRight(21) & "  " & (IIf(cantDev = 0, " ", "-") & Format(cantDev, "n")).ToString.PadLeft(8) & vbCrLf
            ' 21 spaces plus two put this short rule exactly over the 8-wide value column.
            Cadena = Cadena & StrDup(21, " ") & "  " & StrDup(8, "-") & vbCrLf
            ' The net figure is sold minus returned. For example, 10 sold and 3 returned print
            ' 7.00 under the rule.
            Cadena = Cadena & StrDup(21, " ") & "  " & Format(cantVend - cantDev, "n").ToString.PadLeft(8) & vbCrLf

            ' Each money-refund row becomes three lines: the document line, the creating user, and
            ' a dash rule.
            TB_DevDinero = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Devolucion_Dinero(fechaIni, fechaFin)

            ' An empty refund result prints nothing at all, not even a heading, between the units
            ' block and the next section.
            For Each row As DataRow In TB_DevDinero.Rows

                ' The field widths are 14, 2, 5, 1, 5, 2, 3, 1 and 7, giving 40. Date and time are
                ' built as dd/MM and HH:mm from fecha_creacion, and importe_total is printed with
                ' plain ToString, without "n" grouping.
                Cadena = Cadena & ("NC/" & row("documento")).ToString.PadLeft(14) & "  " & (Format(row("fecha_creacion"), "dd") & "/" & Format(row("fecha_creacion"), "MM")).ToString.PadLeft(5) & " " & (Format(row("fecha_creacion"), "HH") & ":" & Format(row("fecha_creacion"), "mm")).PadLeft(5) & "  " & row("mon").ToString.PadLeft(3) & " " & row("importe_total").ToString.PadLeft(7) & vbCr & vbLf & _
                                    ("Usuario: " & row("usuario_creacion")).PadRight(Ancho) & vbCr & vbLf & StrDup(Ancho, "-") & vbCr & vbLf
            Next

            Cadena = Cadena & StrDup(Ancho, " ") & vbCrLf
            Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf
            Cadena = Cadena & TelviZo.BusinessEntities.Definiciones.Centrar_Impresion("DOCUMENTOS EMITIDOS", CShort(Ancho)) & vbCrLf
            Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf
            ' The heading widths 4, 1, 5, 1, 7, 3, 7, 1 and 11 add to 40 and mirror the row layout
            ' below.
            Cadena = Cadena & "Doc.".PadLeft(4) & " " & "Serie".PadLeft(5) & " " & "  Del  ".PadLeft(7) & "   " & "  Al   ".PadLeft(7) & " " & ("Importe " & ConfigurationManager.AppSettings("moneda_mn")).PadLeft(11) & vbCrLf
            Cadena = Cadena & StrDup(Ancho, "-") & vbCrLf

            ' The rows read here must carry doc, serie, Min, Max and imp columns.
            TB_DocsEmit = Consultas_Ventas_Caja_BL.CierreCaja_DocEmitidos_Mejorado(fechaIni, fechaFin)

            ' sumDocs is reset so the total below covers only these rows.
            sumDocs = 0

            For Each row As DataRow In TB_DocsEmit.Rows

                ' Each row puts doc left-aligned in 4, serie right-aligned in 3, Min and Max in 7
                ' each, and imp in 11, for 40 columns. imp prints as stored, while the total below
                ' uses "n".
                Cadena = Cadena & row("doc").ToString.PadRight(4) _
                           & "  " & row("serie").ToString.PadLeft(3) _
                           & "  " & row("Min").ToString.PadLeft(7) _
                           & "   " & row("Max").ToString.PadLeft(7) _
                           & " " & row("imp").ToString.PadLeft(11) & vbCrLf

                ' imp is added through late binding, so each value must be numeric or a string
                ' that converts to a number; otherwise the Catch ends the build.
                sumDocs += row("imp")

            Next

            ' 27 spaces plus two make 29, so the 11-dash rule and the total start at column 30,
            ' under the imp column.
            Cadena = Cadena & StrDup(27, " ") & "  " & StrDup(11, "-") & vbCrLf
            Cadena = Cadena & StrDup(27, " ") & "  " & Format(sumDocs, "n").ToString.PadLeft(11) & vbCrLf
            Cadena = Cadena & StrDup(Ancho, " ") & vbCrLf
            Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf
            ' Under this heading come fourteen lines of Ancho spaces between two star rules,
            ' forming an empty box.
            Cadena = Cadena & TelviZo.BusinessEntities.Definiciones.Centrar_Impresion("OBSERVACIONES", CShort(Ancho)) & vbCrLf
            Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf
            Cadena = Cadena & StrDup(Ancho, " ") & vbCrLf
            Cadena = Cadena & StrDup(Ancho, " ") & vbCrLf
            Cadena = Cadena & StrDup(Ancho, " ") & vbCrLf
            Cadena = Cadena & StrDup(Ancho, " ") & vbCrLf
            Cadena = Cadena & StrDup(Ancho, " ") & vbCrLf
            Cadena = Cadena & StrDup(Ancho, " ") & vbCrLf
            Cadena = Cadena & StrDup(Ancho, " ") & vbCrLf
            Cadena = Cadena & StrDup(Ancho, " ") & vbCrLf
            Cadena = Cadena & StrDup(Ancho, " ") & vbCrLf
            Cadena = Cadena & StrDup(Ancho, " ") & vbCrLf
            Cadena = Cadena & StrDup(Ancho, " ") & vbCrLf
            Cadena = Cadena & StrDup(Ancho, " ") & vbCrLf
            Cadena = Cadena & StrDup(Ancho, " ") & vbCrLf
            Cadena = Cadena & StrDup(Ancho, " ") & vbCrLf
            ' This star rule closes the box. A following section with rows opens with its own star
            ' rule, so two star lines then appear in a row.
            Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf

            ' The headings printed with these calls pair "003" with credit notes, "002" with
            ' boletas and "001" with facturas, and "S" with pre-printed manual documents and "N"
            ' with tickets. The first six calls pass False, False.
            TB_Cab = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Documento("003", "S", False, False, fechaIni, fechaFin)
            ' The heading, column titles and rules print only when the query returns rows, so an
            ' empty document kind leaves no trace in the text.
            If TB_Cab.Rows.Count > 0 Then
                Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf
                Cadena = Cadena & TelviZo.BusinessEntities.Definiciones.Centrar_Impresion("NOTA DE CRED. PRE-IMPRESA (MANUAL)", CShort(Ancho)) & vbCrLf

                ' The column titles are 14, 2, 5, 1, 5, 2 and 11 wide, matching the document line
                ' used for each entry.
                Cadena = Cadena & "   Documento  ".PadLeft(14) & "  " & " Fec.".PadLeft(5) & " " & "Hora ".PadLeft(5) & "  " & " Importe   ".PadLeft(11) & vbCrLf
                Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf

                For Each row As DataRow In TB_Cab.Rows

                    ' Each document triggers two more calls, ObtenerCabecera for header fields and
                    ' Listar_Todos_Movimientos for its payment lines, both keyed by
                    ' codigo_movimiento_caja.
                    BEDocCaja = Documento_Caja_BL.ObtenerCabecera(row("codigo_movimiento_caja"))

                    ' The document line shows the prefix and number right-aligned in 14, the date
                    ' dd/MM from Fecha, the time HH:mm from Fecha_Creacion, the local currency
                    ' code, and Importe_Total in 7. Date and time come from two different fields.
                    Cadena = Cadena & ("NC/" & BEDocCaja.Documento).PadLeft(14) & "  " & (Format(BEDocCaja.Fecha, "dd") & "/" & Format(BEDocCaja.Fecha, "MM")).ToString.PadLeft(5) & " " & (Format(BEDocCaja.Fecha_Creacion, "HH") & ":" & Format(BEDocCaja.Fecha_Creacion, "mm")).PadLeft(5) & "  " & ConfigurationManager.AppSettings("moneda_mn").PadLeft(3) & " " & BEDocCaja.Importe_Total.ToString.PadLeft(7) & vbCrLf

                    ' Nothing, Nothing go in the two date positions here. The later detail-only
                    ' loops pass fechaIni and fechaFin instead.
                    Tabla_FPV = Documento_Caja_BL.Listar_Todos_Movimientos(row("codigo_movimiento_caja"), Nothing, Nothing)

                    For Each rowFPV As DataRow In Tabla_FPV.Rows

                        ' Payment lines are 32 + 1 + 7 = 40 wide. For code "001" in currency "02",
                        ' importe is added in parentheses after abreviado, so abreviado X with
                        ' importe 10 shows "X(10.00)" right-aligned, then importe_total.
                        If rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "02" Then
                            Cadena = Cadena & (rowFPV("abreviado") & "(" & Format(rowFPV("importe"), "n") & ")").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        ElseIf rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "01" Then
                            Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        ElseIf rowFPV("codigo_forma_pagoventa") = "000" Then
                            ' Code "000" always prints a negative amount: Math.Abs then * -1 makes
                            ' both 25.5 and -25.5 print as -25.50.
                            Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(Math.Abs(rowFPV("importe_total")) * -1, "n").PadLeft(7) & vbCrLf
                        Else
                            ' Other codes print abreviado, unless it equals a space followed by
                            ' the local currency code, in which case forma_pagoventa is printed.
                            ' The comparison includes that leading space.
                            If rowFPV("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                                Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                            Else
                                Cadena = Cadena & rowFPV("forma_pagoventa").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                            End If
                        End If

                    Next

                    ' Each document entry ends with its creating user, padded to Ancho, and a
                    ' full-width dash rule.
                    Cadena = Cadena & ("Usuario: " & BEDocCaja.Usuario_Creacion).PadRight(Ancho) & vbCrLf
                    Cadena = Cadena & StrDup(Ancho, "-") & vbCrLf


                Next

            End If

            ' This is the same section layout for "003" with "N", under the ticket credit note
            ' heading.
            TB_Cab = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Documento("003", "N", False, False, fechaIni, fechaFin)
            If TB_Cab.Rows.Count > 0 Then
                Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf
                Cadena = Cadena & TelviZo.BusinessEntities.Definiciones.Centrar_Impresion("TICKET NOTA DE CREDITO", CShort(Ancho)) & vbCrLf

                Cadena = Cadena & "   Documento  ".PadLeft(14) & "  " & " Fec.".PadLeft(5) & " " & "Hora ".PadLeft(5) & "  " & " Importe   ".PadLeft(11) & vbCrLf
                Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf

                For Each row As DataRow In TB_Cab.Rows

                    BEDocCaja = Documento_Caja_BL.ObtenerCabecera(row("codigo_movimiento_caja"))

                    ' Only the prefix differs from the block above: "TN/" instead of "NC/".
                    Cadena = Cadena & ("TN/" & BEDocCaja.Documento).PadLeft(14) & "  " & (Format(BEDocCaja.Fecha, "dd") & "/" & Format(BEDocCaja.Fecha, "MM")).ToString.PadLeft(5) & " " & (Format(BEDocCaja.Fecha_Creacion, "HH") & ":" & Format(BEDocCaja.Fecha_Creacion, "mm")).PadLeft(5) & "  " & ConfigurationManager.AppSettings("moneda_mn").PadLeft(3) & " " & BEDocCaja.Importe_Total.ToString.PadLeft(7) & vbCrLf

                    Tabla_FPV = Documento_Caja_BL.Listar_Todos_Movimientos(row("codigo_movimiento_caja"), Nothing, Nothing)

                    For Each rowFPV As DataRow In Tabla_FPV.Rows

                        If rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "02" Then
                            Cadena = Cadena & (rowFPV("abreviado") & "(" & Format(rowFPV("importe"), "n") & ")").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        ElseIf rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "01" Then
                            Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        ElseIf rowFPV("codigo_forma_pagoventa") = "000" Then
                            Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(Math.Abs(rowFPV("importe_total")) * -1, "n").PadLeft(7) & vbCrLf
                        Else
                            If rowFPV("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                                Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                            Else
                                Cadena = Cadena & rowFPV("forma_pagoventa").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                            End If
                        End If

                    Next

                    Cadena = Cadena & ("Usuario: " & BEDocCaja.Usuario_Creacion).PadRight(Ancho) & vbCrLf
                    Cadena = Cadena & StrDup(Ancho, "-") & vbCrLf

                Next

            End If

            ' Boleta section for "002" with "S", with entries prefixed "BV/".
            TB_Cab = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Documento("002", "S", False, False, fechaIni, fechaFin)
            If TB_Cab.Rows.Count > 0 Then

                Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf
                Cadena = Cadena & TelviZo.BusinessEntities.Definiciones.Centrar_Impresion("BOLETA PRE-IMPRESA (MANUAL)", CShort(Ancho)) & vbCrLf

                Cadena = Cadena & "   Documento  ".PadLeft(14) & "  " & " Fec.".PadLeft(5) & " " & "Hora ".PadLeft(5) & "  " & " Importe   ".PadLeft(11) & vbCrLf
                Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf

                For Each row As DataRow In TB_Cab.Rows

                    BEDocCaja = Documento_Caja_BL.ObtenerCabecera(row("codigo_movimiento_caja"))

                    Cadena = Cadena & ("BV/" & BEDocCaja.Documento).PadLeft(14) & "  " & (Format(BEDocCaja.Fecha, "dd") & "/" & Format(BEDocCaja.Fecha, "MM")).ToString.PadLeft(5) & " " & (Format(BEDocCaja.Fecha_Creacion, "HH") & ":" & Format(BEDocCaja.Fecha_Creacion, "mm")).PadLeft(5) & "  " & ConfigurationManager.AppSettings("moneda_mn").PadLeft(3) & " " & BEDocCaja.Importe_Total.ToString.PadLeft(7) & vbCrLf

                    Tabla_FPV = Documento_Caja_BL.Listar_Todos_Movimientos(row("codigo_movimiento_caja"), Nothing, Nothing)

                    For Each rowFPV As DataRow In Tabla_FPV.Rows

                        If rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "02" Then
                            Cadena = Cadena & (rowFPV("abreviado") & "(" & Format(rowFPV("importe"), "n") & ")").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        ElseIf rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "01" Then
                            Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        ElseIf rowFPV("codigo_forma_pagoventa") = "000" Then
                            Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(Math.Abs(rowFPV("importe_total")) * -1, "n").PadLeft(7) & vbCrLf
                        Else
                            If rowFPV("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                                Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                            Else
                                Cadena = Cadena & rowFPV("forma_pagoventa").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                            End If
                        End If

                    Next

                    Cadena = Cadena & ("Usuario: " & BEDocCaja.Usuario_Creacion).PadRight(Ancho) & vbCrLf
                    Cadena = Cadena & StrDup(Ancho, "-") & vbCrLf

                Next

            End If

            ' Section for "002" with "N", with entries prefixed "TB/".
            TB_Cab = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Documento("002", "N", False, False, fechaIni, fechaFin)
            If TB_Cab.Rows.Count > 0 Then

                Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf
                Cadena = Cadena & TelviZo.BusinessEntities.Definiciones.Centrar_Impresion("TICKET BOLETA", CShort(Ancho)) & vbCrLf

                Cadena = Cadena & "   Documento  ".PadLeft(14) & "  " & " Fec.".PadLeft(5) & " " & "Hora ".PadLeft(5) & "  " & " Importe   ".PadLeft(11) & vbCrLf
                Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf

                For Each row As DataRow In TB_Cab.Rows

                    BEDocCaja = Documento_Caja_BL.ObtenerCabecera(row("codigo_movimiento_caja"))

                    Cadena = Cadena & ("TB/" & BEDocCaja.Documento).PadLeft(14) & "  " & (Format(BEDocCaja.Fecha, "dd") & "/" & Format(BEDocCaja.Fecha, "MM")).ToString.PadLeft(5) & " " & (Format(BEDocCaja.Fecha_Creacion, "HH") & ":" & Format(BEDocCaja.Fecha_Creacion, "mm")).PadLeft(5) & "  " & ConfigurationManager.AppSettings("moneda_mn").PadLeft(3) & " " & BEDocCaja.Importe_Total.ToString.PadLeft(7) & vbCrLf

                    Tabla_FPV = Documento_Caja_BL.Listar_Todos_Movimientos(row("codigo_movimiento_caja"), Nothing, Nothing)

                    For Each rowFPV As DataRow In Tabla_FPV.Rows

                        If rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "02" Then
                            Cadena = Cadena & (rowFPV("abreviado") & "(" & Format(rowFPV("importe"), "n") & ")").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        ElseIf rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "01" Then
                            Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        ElseIf rowFPV("codigo_forma_pagoventa") = "000" Then
                            Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(Math.Abs(rowFPV("importe_total")) * -1, "n").PadLeft(7) & vbCrLf
                        Else
                            If rowFPV("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                                Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                            Else
                                Cadena = Cadena & rowFPV("forma_pagoventa").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                            End If
                        End If

                    Next

                    Cadena = Cadena & ("Usuario: " & BEDocCaja.Usuario_Creacion).PadRight(Ancho) & vbCrLf
                    Cadena = Cadena & StrDup(Ancho, "-") & vbCrLf

                Next

            End If

            ' Factura section for "001" with "S", prefixed "FT/". Unlike the credit note and
            ' boleta sections, each entry may add client lines.
            TB_Cab = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Documento("001", "S", False, False, fechaIni, fechaFin)
            If TB_Cab.Rows.Count > 0 Then

                Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf
                Cadena = Cadena & TelviZo.BusinessEntities.Definiciones.Centrar_Impresion("FACTURA PRE-IMPRESA (MANUAL)", CShort(Ancho)) & vbCrLf
                Cadena = Cadena & "   Documento  ".PadLeft(14) & "  " & " Fec.".PadLeft(5) & " " & "Hora ".PadLeft(5) & "  " & " Importe   ".PadLeft(11) & vbCrLf
                Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf

                For Each row As DataRow In TB_Cab.Rows

                    BEDocCaja = Documento_Caja_BL.ObtenerCabecera(row("codigo_movimiento_caja"))

                    Cadena = Cadena & ("FT/" & BEDocCaja.Documento).PadLeft(14) & "  " & (Format(BEDocCaja.Fecha, "dd") & "/" & Format(BEDocCaja.Fecha, "MM")).ToString.PadLeft(5) & " " & (Format(BEDocCaja.Fecha_Creacion, "HH") & ":" & Format(BEDocCaja.Fecha_Creacion, "mm")).PadLeft(5) & "  " & ConfigurationManager.AppSettings("moneda_mn").PadLeft(3) & " " & BEDocCaja.Importe_Total.ToString.PadLeft(7) & vbCrLf

                    ' The client name and identity number print only when Codigo_Auxiliar is
                    ' positive. A zero or negative code skips the Auxiliar_BL lookup and both
                    ' lines.
                    If BEDocCaja.Codigo_Auxiliar > 0 Then
                        BEAux = Auxiliar_BL.Obtener(BEDocCaja.Codigo_Auxiliar, "01", False)
                        ' Labels take 8 columns plus a space and values are padded to 31, giving
                        ' 40. PadRight does not shorten a longer name.
                        Cadena = Cadena & "Cliente:".PadRight(8) & " " & BEAux.Auxiliar.PadRight(31) & vbCrLf
                        Cadena = Cadena & "R.U.C. :".PadRight(8) & " " & BEAux.Numero_Identidad.PadRight(31) & vbCrLf
                    End If

                    Tabla_FPV = Documento_Caja_BL.Listar_Todos_Movimientos(row("codigo_movimiento_caja"), Nothing, Nothing)

                    For Each rowFPV As DataRow In Tabla_FPV.Rows

                        If rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "02" Then
                            Cadena = Cadena & (rowFPV("abreviado") & "(" & Format(rowFPV("importe"), "n") & ")").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        ElseIf rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "01" Then
                            Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        ElseIf rowFPV("codigo_forma_pagoventa") = "000" Then
                            Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(Math.Abs(rowFPV("importe_total")) * -1, "n").PadLeft(7) & vbCrLf
                        Else
                            If rowFPV("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                                Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                            Else
                                Cadena = Cadena & rowFPV("forma_pagoventa").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                            End If
                        End If

                    Next

                    Cadena = Cadena & ("Usuario: " & BEDocCaja.Usuario_Creacion).PadRight(Ancho) & vbCrLf
                    Cadena = Cadena & StrDup(Ancho, "-") & vbCrLf

                Next

            End If

            ' Ticket factura section for "001" with "N", prefixed "TF/", with the same client and
            ' payment lines.
            TB_Cab = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Documento("001", "N", False, False, fechaIni, fechaFin)
            If TB_Cab.Rows.Count > 0 Then
                Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf
                Cadena = Cadena & TelviZo.BusinessEntities.Definiciones.Centrar_Impresion("TICKET FACTURA", CShort(Ancho)) & vbCrLf

                Cadena = Cadena & "   Documento  ".PadLeft(14) & "  " & " Fec.".PadLeft(5) & " " & "Hora ".PadLeft(5) & "  " & " Importe   ".PadLeft(11) & vbCrLf
                Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf

                For Each row As DataRow In TB_Cab.Rows

                    BEDocCaja = Documento_Caja_BL.ObtenerCabecera(row("codigo_movimiento_caja"))

                    Cadena = Cadena & ("TF/" & BEDocCaja.Documento).PadLeft(14) & "  " & (Format(BEDocCaja.Fecha, "dd") & "/" & Format(BEDocCaja.Fecha, "MM")).ToString.PadLeft(5) & " " & (Format(BEDocCaja.Fecha_Creacion, "HH") & ":" & Format(BEDocCaja.Fecha_Creacion, "mm")).PadLeft(5) & "  " & ConfigurationManager.AppSettings("moneda_mn").PadLeft(3) & " " & BEDocCaja.Importe_Total.ToString.PadLeft(7) & vbCrLf

                    If BEDocCaja.Codigo_Auxiliar > 0 Then
                        BEAux = Auxiliar_BL.Obtener(BEDocCaja.Codigo_Auxiliar, "01", False)
                        Cadena = Cadena & "Cliente:".PadRight(8) & " " & BEAux.Auxiliar.PadRight(31) & vbCrLf
                        Cadena = Cadena & "R.U.C. :".PadRight(8) & " " & BEAux.Numero_Identidad.PadRight(31) & vbCrLf
                    End If

                    Tabla_FPV = Documento_Caja_BL.Listar_Todos_Movimientos(row("codigo_movimiento_caja"), Nothing, Nothing)

                    For Each rowFPV As DataRow In Tabla_FPV.Rows

                        If rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "02" Then
                            Cadena = Cadena & (rowFPV("abreviado") & "(" & Format(rowFPV("importe"), "n") & ")").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        ElseIf rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "01" Then
                            Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        ElseIf rowFPV("codigo_forma_pagoventa") = "000" Then
                            Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(Math.Abs(rowFPV("importe_total")) * -1, "n").PadLeft(7) & vbCrLf
                        Else
                            If rowFPV("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                                Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                            Else
                                Cadena = Cadena & rowFPV("forma_pagoventa").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                            End If
                        End If

                    Next

                    Cadena = Cadena & ("Usuario: " & BEDocCaja.Usuario_Creacion).PadRight(Ancho) & vbCrLf
                    Cadena = Cadena & StrDup(Ancho, "-") & vbCrLf

                Next

            End If

            ' Calls with False, True add full entries but print no heading, column titles or empty
            ' check. Their entries are appended straight after the preceding output.
            TB_Cab = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Documento("002", "S", False, True, fechaIni, fechaFin)
            For Each row As DataRow In TB_Cab.Rows

                BEDocCaja = Documento_Caja_BL.ObtenerCabecera(row("codigo_movimiento_caja"))

                Cadena = Cadena & ("BV/" & BEDocCaja.Documento).PadLeft(14) & "  " & (Format(BEDocCaja.Fecha, "dd") & "/" & Format(BEDocCaja.Fecha, "MM")).ToString.PadLeft(5) & " " & (Format(BEDocCaja.Fecha_Creacion, "HH") & ":" & Format(BEDocCaja.Fecha_Creacion, "mm")).PadLeft(5) & "  " & ConfigurationManager.AppSettings("moneda_mn").PadLeft(3) & " " & BEDocCaja.Importe_Total.ToString.PadLeft(7) & vbCrLf

                If BEDocCaja.Codigo_Auxiliar > 0 Then
                    BEAux = Auxiliar_BL.Obtener(BEDocCaja.Codigo_Auxiliar, "01", False)
                    Cadena = Cadena & "Cliente:".PadRight(8) & " " & BEAux.Auxiliar.PadRight(31) & vbCrLf
                    ' Boleta entries label the identity number "D.N.I :", while factura entries
                    ' use R.U.C. labels.
                    Cadena = Cadena & "D.N.I :".PadRight(8) & " " & BEAux.Numero_Identidad.PadRight(31) & vbCrLf
                End If

                ' These loops pass fechaIni and fechaFin to Listar_Todos_Movimientos, where the
                ' sections above pass Nothing.
                Tabla_FPV = Documento_Caja_BL.Listar_Todos_Movimientos(row("codigo_movimiento_caja"), fechaIni, fechaFin)

                For Each rowFPV As DataRow In Tabla_FPV.Rows

                    If rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "02" Then
                        Cadena = Cadena & (rowFPV("abreviado") & "(" & Format(rowFPV("importe"), "n") & ")").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                    ElseIf rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "01" Then
                        Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                    ElseIf rowFPV("codigo_forma_pagoventa") = "000" Then
                        Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(Math.Abs(rowFPV("importe_total")) * -1, "n").PadLeft(7) & vbCrLf
                    Else
                        If rowFPV("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                            Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        Else
                            Cadena = Cadena & rowFPV("forma_pagoventa").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        End If
                    End If

                Next

                Cadena = Cadena & ("Usuario: " & BEDocCaja.Usuario_Creacion).PadRight(Ancho) & vbCrLf
                Cadena = Cadena & StrDup(Ancho, "-") & vbCrLf

            Next

            ' Same as the block above for "002" with "N", prefixed "TB/".
            TB_Cab = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Documento("002", "N", False, True, fechaIni, fechaFin)
            For Each row As DataRow In TB_Cab.Rows

                BEDocCaja = Documento_Caja_BL.ObtenerCabecera(row("codigo_movimiento_caja"))

                Cadena = Cadena & ("TB/" & BEDocCaja.Documento).PadLeft(14) & "  " & (Format(BEDocCaja.Fecha, "dd") & "/" & Format(BEDocCaja.Fecha, "MM")).ToString.PadLeft(5) & " " & (Format(BEDocCaja.Fecha_Creacion, "HH") & ":" & Format(BEDocCaja.Fecha_Creacion, "mm")).PadLeft(5) & "  " & ConfigurationManager.AppSettings("moneda_mn").PadLeft(3) & " " & BEDocCaja.Importe_Total.ToString.PadLeft(7) & vbCrLf

                If BEDocCaja.Codigo_Auxiliar > 0 Then
                    BEAux = Auxiliar_BL.Obtener(BEDocCaja.Codigo_Auxiliar, "01", False)
                    Cadena = Cadena & "Cliente:".PadRight(8) & " " & BEAux.Auxiliar.PadRight(31) & vbCrLf
                    Cadena = Cadena & "D.N.I :".PadRight(8) & " " & BEAux.Numero_Identidad.PadRight(31) & vbCrLf
                End If

                Tabla_FPV = Documento_Caja_BL.Listar_Todos_Movimientos(row("codigo_movimiento_caja"), fechaIni, fechaFin)

                For Each rowFPV As DataRow In Tabla_FPV.Rows

                    If rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "02" Then
                        Cadena = Cadena & (rowFPV("abreviado") & "(" & Format(rowFPV("importe"), "n") & ")").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                    ElseIf rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "01" Then
                        Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                    ElseIf rowFPV("codigo_forma_pagoventa") = "000" Then
                        Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(Math.Abs(rowFPV("importe_total")) * -1, "n").PadLeft(7) & vbCrLf
                    Else
                        If rowFPV("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                            Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        Else
                            Cadena = Cadena & rowFPV("forma_pagoventa").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        End If
                    End If

                Next

                Cadena = Cadena & ("Usuario: " & BEDocCaja.Usuario_Creacion).PadRight(Ancho) & vbCrLf
                Cadena = Cadena & StrDup(Ancho, "-") & vbCrLf

            Next

            ' Same pattern for "001" with "S", prefixed "FT/", labelled "R.U.C :" without the dot
            ' after C.
            TB_Cab = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Documento("001", "S", False, True, fechaIni, fechaFin)
            For Each row As DataRow In TB_Cab.Rows

                BEDocCaja = Documento_Caja_BL.ObtenerCabecera(row("codigo_movimiento_caja"))

                Cadena = Cadena & ("FT/" & BEDocCaja.Documento).PadLeft(14) & "  " & (Format(BEDocCaja.Fecha, "dd") & "/" & Format(BEDocCaja.Fecha, "MM")).ToString.PadLeft(5) & " " & (Format(BEDocCaja.Fecha_Creacion, "HH") & ":" & Format(BEDocCaja.Fecha_Creacion, "mm")).PadLeft(5) & "  " & ConfigurationManager.AppSettings("moneda_mn").PadLeft(3) & " " & BEDocCaja.Importe_Total.ToString.PadLeft(7) & vbCrLf

                If BEDocCaja.Codigo_Auxiliar > 0 Then
                    BEAux = Auxiliar_BL.Obtener(BEDocCaja.Codigo_Auxiliar, "01", False)
                    Cadena = Cadena & "Cliente:".PadRight(8) & " " & BEAux.Auxiliar.PadRight(31) & vbCrLf
                    Cadena = Cadena & "R.U.C :".PadRight(8) & " " & BEAux.Numero_Identidad.PadRight(31) & vbCrLf
                End If

                Tabla_FPV = Documento_Caja_BL.Listar_Todos_Movimientos(row("codigo_movimiento_caja"), fechaIni, fechaFin)

                For Each rowFPV As DataRow In Tabla_FPV.Rows

                    If rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "02" Then
                        Cadena = Cadena & (rowFPV("abreviado") & "(" & Format(rowFPV("importe"), "n") & ")").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                    ElseIf rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "01" Then
                        Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                    ElseIf rowFPV("codigo_forma_pagoventa") = "000" Then
                        Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(Math.Abs(rowFPV("importe_total")) * -1, "n").PadLeft(7) & vbCrLf
                    Else
                        If rowFPV("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                            Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        Else
                            Cadena = Cadena & rowFPV("forma_pagoventa").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        End If
                    End If

                Next

                Cadena = Cadena & ("Usuario: " & BEDocCaja.Usuario_Creacion).PadRight(Ancho) & vbCrLf
                Cadena = Cadena & StrDup(Ancho, "-") & vbCrLf

            Next

            ' Same pattern for "001" with "N", prefixed "TF/".
            TB_Cab = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Documento("001", "N", False, True, fechaIni, fechaFin)
            For Each row As DataRow In TB_Cab.Rows

                BEDocCaja = Documento_Caja_BL.ObtenerCabecera(row("codigo_movimiento_caja"))

                Cadena = Cadena & ("TF/" & BEDocCaja.Documento).PadLeft(14) & "  " & (Format(BEDocCaja.Fecha, "dd") & "/" & Format(BEDocCaja.Fecha, "MM")).ToString.PadLeft(5) & " " & (Format(BEDocCaja.Fecha_Creacion, "HH") & ":" & Format(BEDocCaja.Fecha_Creacion, "mm")).PadLeft(5) & "  " & ConfigurationManager.AppSettings("moneda_mn").PadLeft(3) & " " & BEDocCaja.Importe_Total.ToString.PadLeft(7) & vbCrLf

                If BEDocCaja.Codigo_Auxiliar > 0 Then
                    BEAux = Auxiliar_BL.Obtener(BEDocCaja.Codigo_Auxiliar, "01", False)
                    Cadena = Cadena & "Cliente:".PadRight(8) & " " & BEAux.Auxiliar.PadRight(31) & vbCrLf
                    Cadena = Cadena & "R.U.C :".PadRight(8) & " " & BEAux.Numero_Identidad.PadRight(31) & vbCrLf
                End If

                Tabla_FPV = Documento_Caja_BL.Listar_Todos_Movimientos(row("codigo_movimiento_caja"), fechaIni, fechaFin)

                For Each rowFPV As DataRow In Tabla_FPV.Rows

                    If rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "02" Then
                        Cadena = Cadena & (rowFPV("abreviado") & "(" & Format(rowFPV("importe"), "n") & ")").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                    ElseIf rowFPV("codigo_forma_pagoventa") = "001" And rowFPV("codigo_moneda") = "01" Then
                        Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                    ElseIf rowFPV("codigo_forma_pagoventa") = "000" Then
                        Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(Math.Abs(rowFPV("importe_total")) * -1, "n").PadLeft(7) & vbCrLf
                    Else
                        If rowFPV("abreviado") <> " " & ConfigurationManager.AppSettings("moneda_mn") Then
                            Cadena = Cadena & rowFPV("abreviado").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        Else
                            Cadena = Cadena & rowFPV("forma_pagoventa").ToString.PadLeft(32) & " " & Format(rowFPV("importe_total"), "n").PadLeft(7) & vbCrLf
                        End If
                    End If

                Next

                Cadena = Cadena & ("Usuario: " & BEDocCaja.Usuario_Creacion).PadRight(Ancho) & vbCrLf
                Cadena = Cadena & StrDup(Ancho, "-") & vbCrLf

            Next

            ' Calls with True, False print only the document line for each row, with no heading,
            ' payment lines, user or rule. This first one covers "003" with "S" as "NC/".
            TB_Cab = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Documento("003", "S", True, False, fechaIni, fechaFin)
            For Each row As DataRow In TB_Cab.Rows

                BEDocCaja = Documento_Caja_BL.ObtenerCabecera(row("codigo_movimiento_caja"))

                Cadena = Cadena & ("NC/" & BEDocCaja.Documento).PadLeft(14) & "  " & (Format(BEDocCaja.Fecha, "dd") & "/" & Format(BEDocCaja.Fecha, "MM")).ToString.PadLeft(5) & " " & (Format(BEDocCaja.Fecha_Creacion, "HH") & ":" & Format(BEDocCaja.Fecha_Creacion, "mm")).PadLeft(5) & "  " & ConfigurationManager.AppSettings("moneda_mn").PadLeft(3) & " " & BEDocCaja.Importe_Total.ToString.PadLeft(7) & vbCrLf

            Next

            ' Same one-line entries for "003" with "N", prefixed "TN/".
            TB_Cab = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Documento("003", "N", True, False, fechaIni, fechaFin)
            For Each row As DataRow In TB_Cab.Rows

                BEDocCaja = Documento_Caja_BL.ObtenerCabecera(row("codigo_movimiento_caja"))

                Cadena = Cadena & ("TN/" & BEDocCaja.Documento).PadLeft(14) & "  " & (Format(BEDocCaja.Fecha, "dd") & "/" & Format(BEDocCaja.Fecha, "MM")).ToString.PadLeft(5) & " " & (Format(BEDocCaja.Fecha_Creacion, "HH") & ":" & Format(BEDocCaja.Fecha_Creacion, "mm")).PadLeft(5) & "  " & ConfigurationManager.AppSettings("moneda_mn").PadLeft(3) & " " & BEDocCaja.Importe_Total.ToString.PadLeft(7) & vbCrLf

            Next

            ' Same one-line entries for "002" with "S", prefixed "BV/".
            TB_Cab = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Documento("002", "S", True, False, fechaIni, fechaFin)
            For Each row As DataRow In TB_Cab.Rows

                BEDocCaja = Documento_Caja_BL.ObtenerCabecera(row("codigo_movimiento_caja"))

                Cadena = Cadena & ("BV/" & BEDocCaja.Documento).PadLeft(14) & "  " & (Format(BEDocCaja.Fecha, "dd") & "/" & Format(BEDocCaja.Fecha, "MM")).ToString.PadLeft(5) & " " & (Format(BEDocCaja.Fecha_Creacion, "HH") & ":" & Format(BEDocCaja.Fecha_Creacion, "mm")).PadLeft(5) & "  " & ConfigurationManager.AppSettings("moneda_mn").PadLeft(3) & " " & BEDocCaja.Importe_Total.ToString.PadLeft(7) & vbCrLf

            Next

            ' Same one-line entries for "002" with "N", prefixed "TB/".
            TB_Cab = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Documento("002", "N", True, False, fechaIni, fechaFin)
            For Each row As DataRow In TB_Cab.Rows

                BEDocCaja = Documento_Caja_BL.ObtenerCabecera(row("codigo_movimiento_caja"))

                Cadena = Cadena & ("TB/" & BEDocCaja.Documento).PadLeft(14) & "  " & (Format(BEDocCaja.Fecha, "dd") & "/" & Format(BEDocCaja.Fecha, "MM")).ToString.PadLeft(5) & " " & (Format(BEDocCaja.Fecha_Creacion, "HH") & ":" & Format(BEDocCaja.Fecha_Creacion, "mm")).PadLeft(5) & "  " & ConfigurationManager.AppSettings("moneda_mn").PadLeft(3) & " " & BEDocCaja.Importe_Total.ToString.PadLeft(7) & vbCrLf

            Next

            ' "001" with "S", prefixed "FT/", followed by client lines.
            TB_Cab = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Documento("001", "S", True, False, fechaIni, fechaFin)
            For Each row As DataRow In TB_Cab.Rows

                BEDocCaja = Documento_Caja_BL.ObtenerCabecera(row("codigo_movimiento_caja"))

                Cadena = Cadena & ("FT/" & BEDocCaja.Documento).PadLeft(14) & "  " & (Format(BEDocCaja.Fecha, "dd") & "/" & Format(BEDocCaja.Fecha, "MM")).ToString.PadLeft(5) & " " & (Format(BEDocCaja.Fecha_Creacion, "HH") & ":" & Format(BEDocCaja.Fecha_Creacion, "mm")).PadLeft(5) & "  " & ConfigurationManager.AppSettings("moneda_mn").PadLeft(3) & " " & BEDocCaja.Importe_Total.ToString.PadLeft(7) & vbCrLf

                ' Here Auxiliar_BL.Obtener runs for every row with no Codigo_Auxiliar check,
                ' unlike the detailed factura sections above.
                BEAux = Auxiliar_BL.Obtener(BEDocCaja.Codigo_Auxiliar, "01", False)
                ' The name and identity number are joined in a single append that produces two
                ' lines.
                Cadena = Cadena & "Cliente:".PadRight(8) & " " & BEAux.Auxiliar.PadRight(31) & vbCrLf & "R.U.C. :".PadRight(8) & " " & BEAux.Numero_Identidad.PadRight(31) & vbCrLf

            Next

            ' "001" with "N", prefixed "TF/", with the same unconditional client lookup.
            TB_Cab = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Documento("001", "N", True, False, fechaIni, fechaFin)
            For Each row As DataRow In TB_Cab.Rows

                BEDocCaja = Documento_Caja_BL.ObtenerCabecera(row("codigo_movimiento_caja"))

                Cadena = Cadena & ("TF/" & BEDocCaja.Documento).PadLeft(14) & "  " & (Format(BEDocCaja.Fecha, "dd") & "/" & Format(BEDocCaja.Fecha, "MM")).ToString.PadLeft(5) & " " & (Format(BEDocCaja.Fecha_Creacion, "HH") & ":" & Format(BEDocCaja.Fecha_Creacion, "mm")).PadLeft(5) & "  " & ConfigurationManager.AppSettings("moneda_mn").PadLeft(3) & " " & BEDocCaja.Importe_Total.ToString.PadLeft(7) & vbCrLf

                BEAux = Auxiliar_BL.Obtener(BEDocCaja.Codigo_Auxiliar, "01", False)
                Cadena = Cadena & "Cliente:".PadRight(8) & " " & BEAux.Auxiliar.PadRight(31) & vbCrLf & "R.U.C. :".PadRight(8) & " " & BEAux.Numero_Identidad.PadRight(31) & vbCrLf

            Next

            ' The price change section prints only when Listar_Cierre_Caja_Cambio_Precio returns
            ' rows. Its two heading lines put precio_unitario_real under list price and
            ' precio_unitario under sold price.
            TB_Precio = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Cambio_Precio(fechaIni, fechaFin)
            If TB_Precio.Rows.Count > 0 Then
                Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf
                Cadena = Cadena & "       CODIGO   ".PadLeft(16) & "  " & "    PRECIO ".PadLeft(11) & " " & "  PRECIO  ".PadLeft(10) & vbCrLf
                Cadena = Cadena & "      PRODUCTO  ".PadLeft(16) & "  " & "    LISTA  ".PadLeft(11) & " " & " VENDIDO  ".PadLeft(10) & vbCrLf
                Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf

                For Each row As DataRow In TB_Precio.Rows

                    ' Each row makes two lines. The first is documento padded to 16, two spaces
                    ' and mon; the second is codigo_producto padded to 20 and the two prices in 8
                    ' columns each, 38 characters in all.
                    Cadena = Cadena & row("documento").ToString.PadRight(16) & "  " & row("mon") & vbCr & vbLf & row("codigo_producto").ToString.PadRight(20) & " " & Format(row("precio_unitario_real"), "n").ToString.PadLeft(8) & " " & Format(row("precio_unitario"), "n").ToString.PadLeft(8) & vbCr & vbLf

                Next
            End If

            ' The discount section uses the same layout, with porc_descuento_real under "DSCTO
            ' LISTA" and porcentaje_descuento under "DSCTO APLICADO".
            TB_Dscto = Consultas_Ventas_Caja_BL.Listar_Cierre_Caja_Cambio_Descuento(fechaIni, fechaFin)
            If TB_Dscto.Rows.Count > 0 Then
                Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf
                Cadena = Cadena & "       CODIGO   ".PadLeft(16) & "  " & "    DSCTO  ".PadLeft(11) & " " & "  DSCTO   ".PadLeft(10) & vbCrLf
                Cadena = Cadena & "      PRODUCTO  ".PadLeft(16) & "  " & "    LISTA  ".PadLeft(11) & " " & " APLICADO ".PadLeft(10) & vbCrLf
                Cadena = Cadena & StrDup(Ancho, "*") & vbCrLf

                For Each row As DataRow In TB_Dscto.Rows

                    Cadena = Cadena & row("documento").ToString.PadRight(16) & "  " & row("mon") & vbCr & vbLf & row("codigo_producto").ToString.PadRight(20) & " " & Format(row("porc_descuento_real"), "n").ToString.PadLeft(8) & " " & Format(row("porcentaje_descuento"), "n").ToString.PadLeft(8) & vbCr & vbLf

                Next
            End If


        Catch ex As Exception
            ' Only the message is kept, so the caller sees no exception. The caller must check
            ' Msje_Error, and in that case finds Cadena cut off at the failing step.
            Msje_Error = ex.Message
        End Try


    End Sub

End Class
