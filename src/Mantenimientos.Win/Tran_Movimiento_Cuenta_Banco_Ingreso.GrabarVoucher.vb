' Builds the automatic accounting voucher for a bank movement on this form. It reads the movement
' header and its detail rows through the business layer, applies the date and description passed
' in, and fills the form's BE_Vou with header data and a numbered list of detail lines. The first
' line posts the bank account itself, and each detail row becomes one more line. A final
' exchange-difference line is added when one currency balances and the other does not. Nothing is
' written to storage here: the result is left in BE_Vou, and any exception is shown through
' AlertControl1 instead of propagating.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class Tran_Movimiento_Cuenta_Banco_Ingreso
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The three key parameters identify the movement to read, while Fecha and Glosa replace the
    ''' stored date and description before anything is derived from them.
    ''' </summary>
    Public Sub Grabar_Voucher(Codigo_Banco As String, Cuenta_Banco As String, Movimiento As Integer, Fecha As Date, Glosa As String)
        Try
            Dim BE_Mov_Cta_Banco As New Movimiento_Cuenta_Banco_BE
            Dim DT As New DataTable
            'Obtener Datos del Comprobante de Cabecera y Detalle
            BE_Mov_Cta_Banco = Movimiento_Cuenta_Banco_BL.Obtener_Cabecera(Codigo_Banco, Cuenta_Banco, Movimiento)
            ' Header and detail rows come from separate calls, so a header whose details return no
            ' rows still yields a voucher with just the bank line.
            DT = Movimiento_Cuenta_Banco_BL.Listar_Todos_Detalles(Codigo_Banco, Cuenta_Banco, Movimiento)

            ' This override must come before every Fecha.Year lookup below, so accounts, Anio and
            ' Mes all follow the date passed in rather than the stored one.
            BE_Mov_Cta_Banco.Fecha = Fecha
            BE_Mov_Cta_Banco.Descripcion = Glosa

            ' Whatever their names, the two Ingreso totals collect haber (H) amounts and the two
            ' Egreso totals collect debe (D) amounts, in both currencies; comparing them at the
            ' end decides whether an exchange-difference line is needed.
            Dim Total_Ingreso_Soles As Decimal = 0
            Dim Total_Ingreso_Dolares As Decimal = 0
            Dim Total_Egreso_Soles As Decimal = 0
            Dim Total_Egreso_Dolares As Decimal = 0


            'Cargar Datos del Voucher Automático
            BE_Vou.IdAuditoria = Voucher_BL.Obtener_IdAuditoria(BE_Mov_Cta_Banco.IdVoucher)
            ' The voucher reuses the id already linked to the movement, and its audit id is looked
            ' up from that same id.
            BE_Vou.IdVoucher = BE_Mov_Cta_Banco.IdVoucher

            BE_Vou.Anio = BE_Mov_Cta_Banco.Fecha.Year
            BE_Vou.Mes = BE_Mov_Cta_Banco.Fecha.Month
            ' A missing config key leaves Codigo_Libro as Nothing, with no error raised here.
            BE_Vou.Codigo_Libro = System.Configuration.ConfigurationManager.AppSettings("codigo_libro_ingreso")
            BE_Vou.Fecha = BE_Mov_Cta_Banco.Fecha
            BE_Vou.Glosa = BE_Mov_Cta_Banco.Descripcion
            BE_Vou.Tipo_Cambio = BE_Mov_Cta_Banco.Tipo_Cambio
            BE_Vou.Flag_Automatico = "S"
            BE_Vou.Codigo_Moneda = BE_Mov_Cta_Banco.Codigo_Moneda
            ' Only code "01" maps to soles ("S"); every other currency code is treated as dollars.
            If BE_Mov_Cta_Banco.Codigo_Moneda = "01" Then
                BE_Vou.Moneda = "S"
            Else
                BE_Vou.Moneda = "$"
            End If


            ' Secuencia numbers the lines: 1 for the bank line, 2 to n+1 for the n detail rows,
            ' and n+2 for an exchange-difference line.
            Dim Contador_Detalle As Integer = 0
            Dim BE_Vou_Det As Voucher_BE.DetalleBE
            Dim Lista_Detalles_Voucher As New List(Of Voucher_BE.DetalleBE)

            'Cargar Datos de Voucher Detalle
            Contador_Detalle += 1
            BE_Vou_Det = New Voucher_BE.DetalleBE
            BE_Vou_Det.Secuencia = Contador_Detalle
            ' The bank account's ledger account is resolved for the movement's year, so the same
            ' bank account can map to different accounts in different years.
            BE_Vou_Det.Cuenta = General_BL.Obtener_Cuenta_CuentaBanco_Cuenta(BE_Mov_Cta_Banco.Codigo_Banco, BE_Mov_Cta_Banco.Cuenta_Banco, BE_Mov_Cta_Banco.Fecha.Year)
            BE_Vou_Det.Partida = ""
            BE_Vou_Det.Codigo_Concepto = 0
            BE_Vou_Det.Tipo_Persona = BE_Mov_Cta_Banco.Tipo_Persona
            BE_Vou_Det.IdPersona = BE_Mov_Cta_Banco.IdPersona
            BE_Vou_Det.Glosa = BE_Mov_Cta_Banco.Descripcion
            BE_Vou_Det.Codigo_Documento = BE_Mov_Cta_Banco.Codigo_Documento
            BE_Vou_Det.Documento = BE_Mov_Cta_Banco.Documento
            BE_Vou_Det.Centro_Costo = ""
            ' The bank line takes the side opposite to the cash flow: an "E" movement is credited
            ' (H), and any other value is debited (D).
            If BE_Mov_Cta_Banco.Ingreso_Egreso = "E" Then
                BE_Vou_Det.DH = "H"
            Else
                BE_Vou_Det.DH = "D"
            End If
            ' The analytic code is the person's identity number, with "" passed as the fallback
            ' argument.
            BE_Vou_Det.Analitico = Persona_BL.Obtener_Variable(BE_Mov_Cta_Banco.IdPersona, "numero_identidad", "")

            BE_Vou_Det.Fecha = BE_Mov_Cta_Banco.Fecha
            BE_Vou_Det.Fecha_Vencimiento = Nothing
            BE_Vou_Det.IdProyecto = BE_Mov_Cta_Banco.IdProyecto
            BE_Vou_Det.Flag_Inafecto = "S"
            BE_Vou_Det.Flag_Afecto = "N"
            BE_Vou_Det.Tipo_Cambio = BE_Vou.Tipo_Cambio
            BE_Vou_Det.Codigo_Moneda = BE_Vou.Codigo_Moneda
            BE_Vou_Det.Moneda = BE_Vou.Moneda
            ' Each amount is rounded through Format "n" and converted back to Decimal. For
            ' example, 1234.567 soles becomes 1234.57, and at an exchange rate of 3.5 the dollar
            ' side is 1234.57 / 3.5 = 352.734..., stored as 352.73.
            If BE_Vou.Codigo_Moneda = "01" Then
                BE_Vou_Det.Importe_Soles = Format(BE_Mov_Cta_Banco.Importe, "n")
                BE_Vou_Det.Importe_Dolares = Format((CDec(Format(BE_Mov_Cta_Banco.Importe, "n")) / BE_Vou.Tipo_Cambio), "n")

                ' This follows DH above: an "E" movement was posted to H, so its amounts join the
                ' Ingreso (haber) totals.
                If BE_Mov_Cta_Banco.Ingreso_Egreso = "E" Then
                    Total_Ingreso_Soles = Total_Ingreso_Soles + Format((BE_Mov_Cta_Banco.Importe), "n")
                    Total_Ingreso_Dolares = Total_Ingreso_Dolares + Format((CDec(Format(BE_Mov_Cta_Banco.Importe, "n")) / BE_Vou.Tipo_Cambio), "n")
                Else
                    Total_Egreso_Soles = Total_Egreso_Soles + Format(BE_Mov_Cta_Banco.Importe, "n")
                    Total_Egreso_Dolares = Total_Egreso_Dolares + Format((CDec(Format(BE_Mov_Cta_Banco.Importe, "n")) / BE_Vou.Tipo_Cambio), "n")
                End If
            Else
                ' For a dollar movement the roles swap: the dollar amount is kept, and soles are
                ' derived by multiplying. For example, 100 at 3.5 gives 350.00.
                BE_Vou_Det.Importe_Soles = Format((CDec(Format(BE_Mov_Cta_Banco.Importe, "n")) * BE_Vou.Tipo_Cambio), "n")
                BE_Vou_Det.Importe_Dolares = Format(BE_Mov_Cta_Banco.Importe, "n")
                If BE_Mov_Cta_Banco.Ingreso_Egreso = "E" Then
                    Total_Ingreso_Soles = Total_Ingreso_Soles + Format((CDec(Format(BE_Mov_Cta_Banco.Importe, "n")) * BE_Vou.Tipo_Cambio), "n")
                    Total_Ingreso_Dolares = Total_Ingreso_Dolares + Format(BE_Mov_Cta_Banco.Importe, "n")
                Else
                    Total_Egreso_Soles = Total_Egreso_Soles + Format((CDec(Format(BE_Mov_Cta_Banco.Importe, "n")) * BE_Vou.Tipo_Cambio), "n")
                    Total_Egreso_Dolares = Total_Egreso_Dolares + Format(BE_Mov_Cta_Banco.Importe, "n")
                End If

            End If
            Lista_Detalles_Voucher.Add(BE_Vou_Det)
            'Fin Datos de voucher

            For Each DTR As DataRow In DT.Rows
                'Cargar Datos de Voucher Detalle
                Contador_Detalle += 1
                BE_Vou_Det = New Voucher_BE.DetalleBE
                BE_Vou_Det.Secuencia = Contador_Detalle
                ' The account comes from the first non-empty source: the row's own cuenta, then
                ' the partida's account, then the concept's account. If all three are empty,
                ' Cuenta is left unset. A DBNull in these columns fails the implicit string or
                ' number conversion and ends in the Catch.
                If Trim(DTR.Item("cuenta")) <> "" Then
                    BE_Vou_Det.Cuenta = Trim(DTR.Item("cuenta"))
                ElseIf Trim(DTR.Item("partida")) <> "" Then
                    BE_Vou_Det.Cuenta = Partida_BL.Obtener_Cuenta(Trim(DTR.Item("partida")), BE_Mov_Cta_Banco.Fecha.Year)
                ElseIf DTR.Item("codigo_concepto") <> 0 Then
                    BE_Vou_Det.Cuenta = Concepto_Contable_BL.Obtener_Cuenta(DTR.Item("codigo_concepto"), BE_Mov_Cta_Banco.Fecha.Year)
                End If
                BE_Vou_Det.Partida = Trim(DTR.Item("partida"))
                BE_Vou_Det.Codigo_Concepto = DTR.Item("codigo_concepto")
                BE_Vou_Det.IdAnexo = DTR.Item("idanexo")
                BE_Vou_Det.Tipo_Persona = DTR.Item("tipo_persona")
                BE_Vou_Det.IdPersona = DTR.Item("idpersona")
                BE_Vou_Det.Glosa = DTR.Item("glosa")
                BE_Vou_Det.Codigo_Documento = Trim(DTR.Item("codigo_documento"))
                BE_Vou_Det.Documento = Trim(DTR.Item("documento"))
                BE_Vou_Det.Centro_Costo = Trim(DTR.Item("centro_costo"))
                BE_Vou_Det.DH = DTR.Item("dh")
                BE_Vou_Det.Analitico = DTR.Item("analitico_contable")

                BE_Vou_Det.Fecha = BE_Mov_Cta_Banco.Fecha
                BE_Vou_Det.Fecha_Vencimiento = Nothing
                BE_Vou_Det.IdProyecto = BE_Mov_Cta_Banco.IdProyecto
                BE_Vou_Det.Flag_Inafecto = "S"
                BE_Vou_Det.Flag_Afecto = "N"
                ' These values are read from the movement rather than from BE_Vou, but BE_Vou
                ' copied the same values above, so the lines agree.
                BE_Vou_Det.Tipo_Cambio = BE_Mov_Cta_Banco.Tipo_Cambio
                BE_Vou_Det.Codigo_Moneda = BE_Mov_Cta_Banco.Codigo_Moneda
                If BE_Mov_Cta_Banco.Codigo_Moneda = "01" Then
                    BE_Vou_Det.Moneda = "S"
                Else
                    BE_Vou_Det.Moneda = "$"
                End If


                If BE_Mov_Cta_Banco.Codigo_Moneda = "01" Then
                    ' Math.Abs drops the stored sign, so a row's side is decided only by its dh
                    ' column, never by a negative importe.
                    BE_Vou_Det.Importe_Soles = Format(Math.Abs(DTR.Item("importe")), "n")
                    BE_Vou_Det.Importe_Dolares = Format((CDec(Format(Math.Abs(DTR.Item("importe")), "n")) / BE_Vou.Tipo_Cambio), "n")
                    ' Rows marked H add to the Ingreso (haber) totals, and anything else adds to
                    ' Egreso (debe), matching the bank line's rule.
                    If DTR.Item("dh") = "H" Then
                        Total_Ingreso_Soles = Total_Ingreso_Soles + Format(Math.Abs(DTR.Item("importe")), "n")
                        Total_Ingreso_Dolares = Total_Ingreso_Dolares + Format((CDec(Format(Math.Abs(DTR.Item("importe")), "n")) / BE_Vou.Tipo_Cambio), "n")
                    Else
                        Total_Egreso_Soles = Total_Egreso_Soles + Format(Math.Abs(DTR.Item("importe")), "n")
                        Total_Egreso_Dolares = Total_Egreso_Dolares + Format((CDec(Format(Math.Abs(DTR.Item("importe")), "n")) / BE_Vou.Tipo_Cambio), "n")
                    End If
                Else
                    BE_Vou_Det.Importe_Soles = Format((CDec(Format(Math.Abs(DTR.Item("importe")), "n")) * BE_Vou.Tipo_Cambio), "n")
                    BE_Vou_Det.Importe_Dolares = Format(Math.Abs(DTR.Item("importe")), "n")
                    If DTR.Item("dh") = "H" Then
                        Total_Ingreso_Soles = Total_Ingreso_Soles + Format((CDec(Format(Math.Abs(DTR.Item("importe")), "n")) * BE_Vou.Tipo_Cambio), "n")
                        Total_Ingreso_Dolares = Total_Ingreso_Dolares + Format(Math.Abs(DTR.Item("importe")), "n")
                    Else
                        Total_Egreso_Soles = Total_Egreso_Soles + Format((CDec(Format(Math.Abs(DTR.Item("importe")), "n")) * BE_Vou.Tipo_Cambio), "n")
                        Total_Egreso_Dolares = Total_Egreso_Dolares + Format(Math.Abs(DTR.Item("importe")), "n")
                    End If
                End If
                Lista_Detalles_Voucher.Add(BE_Vou_Det)
            Next

            ' Rounding each line separately can leave one currency unbalanced. For example, a
            ' 1000-soles debit at 3.5 gives 285.71 dollars, while two 500-soles credits give
            ' 142.86 each, totalling 285.72. The soles sides match, so a 0.01-dollar line is
            ' added. If both currencies match, or both differ, no line is added.
            If Total_Egreso_Soles = Total_Ingreso_Soles And Total_Egreso_Dolares <> Total_Ingreso_Dolares Then
                'Diferencia de Cambio
                Contador_Detalle += 1
                BE_Vou_Det = New Voucher_BE.DetalleBE
                BE_Vou_Det.Secuencia = Contador_Detalle
                BE_Vou_Det.Partida = ""
                BE_Vou_Det.Codigo_Concepto = 0
                BE_Vou_Det.Tipo_Persona = BE_Mov_Cta_Banco.Tipo_Persona
                BE_Vou_Det.IdPersona = BE_Mov_Cta_Banco.IdPersona
                BE_Vou_Det.Glosa = BE_Mov_Cta_Banco.Descripcion
                BE_Vou_Det.Codigo_Documento = BE_Mov_Cta_Banco.Codigo_Documento
                BE_Vou_Det.Documento = BE_Mov_Cta_Banco.Documento
                BE_Vou_Det.Centro_Costo = ""
                BE_Vou_Det.Analitico = Persona_BL.Obtener_Variable(BE_Mov_Cta_Banco.IdPersona, "numero_identidad", "")
                BE_Vou_Det.Fecha = BE_Mov_Cta_Banco.Fecha
                BE_Vou_Det.Fecha_Vencimiento = Nothing
                BE_Vou_Det.IdProyecto = BE_Mov_Cta_Banco.IdProyecto
                BE_Vou_Det.Flag_Inafecto = "S"
                BE_Vou_Det.Flag_Afecto = "N"
                BE_Vou_Det.Tipo_Cambio = BE_Vou.Tipo_Cambio
                BE_Vou_Det.Codigo_Moneda = BE_Vou.Codigo_Moneda
                BE_Vou_Det.Moneda = BE_Vou.Moneda
                ' The line goes on the smaller side so that both sides end equal. A larger debit
                ' total gets a credit to the gain account, and otherwise a debit to the loss
                ' account. In the example, 285.71 < 285.72, so 0.01 is debited to the loss
                ' account.
                If Total_Egreso_Dolares > Total_Ingreso_Dolares Then
                    BE_Vou_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR DIFERENCIA DE CAMBIO", BE_Mov_Cta_Banco.Fecha.Year)
                    BE_Vou_Det.DH = "H"
                    ' Only the unbalanced currency carries an amount; the soles side is already
                    ' equal, so it gets zero.
                    BE_Vou_Det.Importe_Soles = 0
                    BE_Vou_Det.Importe_Dolares = Format(Total_Egreso_Dolares - Total_Ingreso_Dolares, "n")
                Else
                    BE_Vou_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR DIFERENCIA DE CAMBIO", BE_Mov_Cta_Banco.Fecha.Year)
                    BE_Vou_Det.DH = "D"
                    BE_Vou_Det.Importe_Soles = 0
                    BE_Vou_Det.Importe_Dolares = Format(Total_Ingreso_Dolares - Total_Egreso_Dolares, "n")
                End If
                Lista_Detalles_Voucher.Add(BE_Vou_Det)
            ElseIf Total_Egreso_Dolares = Total_Ingreso_Dolares And Total_Egreso_Soles <> Total_Ingreso_Soles Then
                'Diferencia de Cambio
                Contador_Detalle += 1
                BE_Vou_Det = New Voucher_BE.DetalleBE
                BE_Vou_Det.Secuencia = Contador_Detalle
                BE_Vou_Det.Partida = ""
                BE_Vou_Det.Codigo_Concepto = 0
                BE_Vou_Det.Tipo_Persona = BE_Mov_Cta_Banco.Tipo_Persona
                BE_Vou_Det.IdPersona = BE_Mov_Cta_Banco.IdPersona
                BE_Vou_Det.Glosa = BE_Mov_Cta_Banco.Descripcion
                BE_Vou_Det.Codigo_Documento = BE_Mov_Cta_Banco.Codigo_Documento
                BE_Vou_Det.Documento = BE_Mov_Cta_Banco.Documento
                BE_Vou_Det.Centro_Costo = ""
                BE_Vou_Det.Analitico = Persona_BL.Obtener_Variable(BE_Mov_Cta_Banco.IdPersona, "numero_identidad", "")
                BE_Vou_Det.Fecha = BE_Mov_Cta_Banco.Fecha
                BE_Vou_Det.Fecha_Vencimiento = Nothing
                BE_Vou_Det.IdProyecto = BE_Mov_Cta_Banco.IdProyecto
                BE_Vou_Det.Flag_Inafecto = "S"
                BE_Vou_Det.Flag_Afecto = "N"
                BE_Vou_Det.Tipo_Cambio = BE_Vou.Tipo_Cambio
                BE_Vou_Det.Codigo_Moneda = BE_Vou.Codigo_Moneda
                BE_Vou_Det.Moneda = BE_Vou.Moneda
                ' This is the mirror case: dollars balance but soles do not, which can happen when
                ' the soles amounts were derived by multiplication. Larger debit soles give a
                ' credit to the gain account, and otherwise a debit to the loss account, with
                ' dollars left at zero.
                If Total_Egreso_Soles > Total_Ingreso_Soles Then
                    BE_Vou_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR DIFERENCIA DE CAMBIO", BE_Mov_Cta_Banco.Fecha.Year)
                    BE_Vou_Det.DH = "H"
                    BE_Vou_Det.Importe_Soles = Format(Total_Egreso_Soles - Total_Ingreso_Soles, "n")
                    BE_Vou_Det.Importe_Dolares = 0
                Else
                    BE_Vou_Det.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR DIFERENCIA DE CAMBIO", BE_Mov_Cta_Banco.Fecha.Year)
                    BE_Vou_Det.DH = "D"
                    BE_Vou_Det.Importe_Soles = Format(Total_Ingreso_Soles - Total_Egreso_Soles, "n")
                    BE_Vou_Det.Importe_Dolares = 0
                End If
                Lista_Detalles_Voucher.Add(BE_Vou_Det)
            End If


            ' The list is attached only after every line is built, so an exception anywhere above
            ' leaves BE_Vou.Detalles as it was. However, header fields already set on BE_Vou stay
            ' changed.
            BE_Vou.Detalles = Lista_Detalles_Voucher
        Catch ex As Exception
            ' Every exception is caught here and shown only as an alert with its message, so the
            ' caller receives no signal that the voucher is incomplete.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

End Class
