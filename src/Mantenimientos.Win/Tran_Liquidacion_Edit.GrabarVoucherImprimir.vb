' Builds the accounting voucher for this settlement form, prints that voucher, and opens it in the
' voucher editor. Grabar_Voucher fills the shared BE_Vou from BE and from the rows of TB. Each row
' gives one detail line, plus an exchange-difference line when its "dtc" is nonzero. A final
' balancing line is added when exactly one currency's debit and credit totals differ. It only
' builds BE_Vou in memory and saves nothing. Imprimir and Ver_Asiento do nothing unless both
' _Id_Registro and IdVoucher are positive, so the voucher must already exist.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Math
Imports System.Configuration
Imports DevExpress.XtraReports.UI

Partial Public Class Tran_Liquidacion_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables Globales"
#End Region

#Region "Contabilizacion de Voucher"

    ''' <summary>
    ''' Takes its header values from BE and its detail lines from the rows of TB, in row order, and
    ''' puts the result in BE_Vou.
    ''' </summary>
    Public Sub Grabar_Voucher()
        Try

            ' Running totals per side (debe/haber) and per currency. They are compared after the
            ' loop to decide whether a balancing line is needed. Every amount is added as its
            ' absolute value, rounded through Format "n" (the culture's default number precision,
            ' usually two decimals) and converted back to Decimal.
            Dim d_total_debe_soles As Decimal = 0
            Dim d_total_haber_soles As Decimal = 0
            Dim d_total_debe_dolares As Decimal = 0
            Dim d_total_haber_dolares As Decimal = 0

            ' Keeps the audit id of the existing voucher, so the rebuilt header refers to the same
            ' record as IdVoucher.
            BE_Vou.IdAuditoria = Voucher_BL.Obtener_IdAuditoria(IdVoucher)
            BE_Vou.IdVoucher = IdVoucher

            BE_Vou.Anio = BE.Fecha.Year
            BE_Vou.Mes = BE.Fecha.Month

            ' The book code comes from the application settings key "codigo_libro_liquidacion".
            ' Ver_Asiento reads the same key, so both use the same book.
            BE_Vou.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_liquidacion")
            BE_Vou.Fecha = BE.Fecha
            BE_Vou.Glosa = BE.Glosa
            BE_Vou.Tipo_Cambio = BE.Tipo_Cambio
            BE_Vou.Flag_Automatico = "S"
            BE_Vou.Codigo_Moneda = BE.Codigo_Moneda

            ' Currency code "01" maps to the symbol "S". Every other code maps to "$", and the
            ' same rule is repeated for each row.
            If BE.Codigo_Moneda = "01" Then
                BE_Vou.Moneda = "S"
            Else
                BE_Vou.Moneda = "$"
            End If

            ' j is a single sequence counter shared by the row lines, the exchange-difference
            ' lines and the balancing line, so the numbers stay consecutive. For example, two rows
            ' where only the first has a nonzero dtc get 1, 2 and 3.
            Dim j As Integer = 0
            Dim BE_VouDet As Voucher_BE.DetalleBE
            Dim List_VouDet As New List(Of Voucher_BE.DetalleBE)

            For Each row As DataRow In TB.Rows
                j += 1

                BE_VouDet = New Voucher_BE.DetalleBE()

                BE_VouDet.Secuencia = j

                ' Rows with no_registrado "N" and a positive idprovision get an automatic payable
                ' account for the year. Purchase documents use the foreign-supplier account when
                ' the person has flag_extranjero "S", otherwise the MN or ME account chosen by the
                ' row's currency. Documents flagged rph use the fee account for that currency. If
                ' neither flag is "S", Cuenta is left unset.
                If row.Item("no_registrado") = "N" And row.Item("idprovision") > 0 Then
                    If row.Item("codigo_moneda") = "01" Then
                        If Documento_BL.Obtener_Flag(row.Item("codigo_documento"), "flag_compra") = "S" Then
                            If Persona_BL.Obtener_Variable(row.Item("idpersona"), "flag_extranjero", "") = "S" Then
                                BE_VouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR PAGAR AL EXTERIOR", BE.Fecha.Year)
                            Else
                                BE_VouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR PAGAR MN", BE.Fecha.Year)
                            End If
                        ElseIf Documento_BL.Obtener_Flag(row.Item("codigo_documento"), "flag_rph") = "S" Then
                            BE_VouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("HONORARIOS POR PAGAR MN", BE.Fecha.Year)
                        End If
                    Else

                        If Documento_BL.Obtener_Flag(row.Item("codigo_documento"), "flag_compra") = "S" Then
                            If Persona_BL.Obtener_Variable(row.Item("idpersona"), "flag_extranjero", "") = "S" Then
                                BE_VouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR PAGAR AL EXTERIOR", BE.Fecha.Year)
                            Else
                                BE_VouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("FACTURAS POR PAGAR ME", BE.Fecha.Year)
                            End If
                        ElseIf Documento_BL.Obtener_Flag(row.Item("codigo_documento"), "flag_rph") = "S" Then
                            BE_VouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("HONORARIOS POR PAGAR ME", BE.Fecha.Year)
                        End If
                    End If
                Else
                    ' All other rows take the first non-blank of these: the explicit cuenta, the
                    ' account of the partida for the year, or the account of a nonzero concept. If
                    ' all are blank or zero, Cuenta stays unset.
                    If Trim(row.Item("cuenta")) <> "" Then
                        BE_VouDet.Cuenta = Trim(row.Item("cuenta"))
                    Else
                        If Trim(row.Item("partida")) <> "" Then
                            BE_VouDet.Cuenta = Partida_BL.Obtener_Cuenta(Trim(row.Item("partida")), BE.Fecha.Year)
                        Else
                            If row.Item("codigo_concepto") <> 0 Then
                                BE_VouDet.Cuenta = Concepto_Contable_BL.Obtener_Cuenta(row.Item("codigo_concepto"), BE.Fecha.Year)
                            End If
                        End If
                    End If
                End If

                BE_VouDet.Partida = Trim(row.Item("partida"))
                BE_VouDet.Codigo_Concepto = row.Item("codigo_concepto")
                BE_VouDet.Tipo_Persona = row.Item("tipo_persona")
                BE_VouDet.IdPersona = row.Item("idpersona")
                BE_VouDet.Glosa = row.Item("glosa")
                BE_VouDet.Codigo_Documento = Trim(row.Item("codigo_documento"))
                BE_VouDet.Documento = Trim(row.Item("documento"))
                BE_VouDet.Centro_Costo = Trim(row.Item("centro_costo"))
                ' The row's "dh" is copied as it is. The totals below treat only "D" as debit and
                ' any other value as credit.
                BE_VouDet.DH = row.Item("dh")
                BE_VouDet.Analitico = row.Item("analitico_contable")
                BE_VouDet.Fecha = BE.Fecha
                BE_VouDet.Fecha_Vencimiento = Nothing
                BE_VouDet.IdProyecto = BE.IdProyecto
                BE_VouDet.Flag_Inafecto = "S"
                BE_VouDet.Flag_Afecto = "N"
                ' Row lines keep the row's own exchange rate and currency. The exchange-difference
                ' and balancing lines use the voucher header's instead.
                BE_VouDet.Tipo_Cambio = row.Item("tipo_cambio")
                BE_VouDet.Codigo_Moneda = row.Item("codigo_moneda")

                If row.Item("codigo_moneda") = "01" Then
                    BE_VouDet.Moneda = "S"
                Else
                    BE_VouDet.Moneda = "$"
                End If
                ' Stored amounts keep the row's sign, while the totals below use absolute values.
                BE_VouDet.Importe_Soles = Format(row.Item("importe_soles"), "n")
                BE_VouDet.Importe_Dolares = Format(row.Item("importe_dolares"), "n")

                If row.Item("dh") = "D" Then
                    d_total_debe_soles += Format(Abs(row.Item("importe_soles")), "n")
                    d_total_debe_dolares += Format(Abs(row.Item("importe_dolares")), "n")
                Else
                    d_total_haber_soles += Format(Abs(row.Item("importe_soles")), "n")
                    d_total_haber_dolares += Format(Abs(row.Item("importe_dolares")), "n")
                End If

                List_VouDet.Add(BE_VouDet)

                ' A nonzero dtc adds a second line for the same row. A positive value is a debit
                ' to the loss account, and a negative value is a credit to the gain account. The
                ' amount goes only into the column of the voucher's currency, keeping its sign.
                ' For example, dtc = -12.50 on a "01" voucher gives an H gain line with
                ' Importe_Soles -12.50 and adds 12.50 to d_total_haber_soles.
                If row.Item("dtc") <> 0.0 Then

                    j += 1

                    BE_VouDet = New Voucher_BE.DetalleBE()

                    BE_VouDet.Secuencia = j
                    BE_VouDet.Partida = Trim(row.Item("partida"))
                    BE_VouDet.Codigo_Concepto = row.Item("codigo_concepto")
                    BE_VouDet.Tipo_Persona = row.Item("tipo_persona")
                    BE_VouDet.IdPersona = row.Item("idpersona")
                    BE_VouDet.Glosa = row.Item("glosa")
                    BE_VouDet.Codigo_Documento = Trim(row.Item("codigo_documento"))
                    BE_VouDet.Documento = Trim(row.Item("documento"))
                    BE_VouDet.Centro_Costo = Trim(row.Item("centro_costo"))
                    BE_VouDet.Analitico = row.Item("analitico_contable")
                    BE_VouDet.Fecha = BE.Fecha
                    BE_VouDet.Fecha_Vencimiento = Nothing
                    BE_VouDet.IdProyecto = BE.IdProyecto
                    BE_VouDet.Flag_Inafecto = "S"
                    BE_VouDet.Flag_Afecto = "N"
                    BE_VouDet.Tipo_Cambio = BE_Vou.Tipo_Cambio
                    BE_VouDet.Codigo_Moneda = BE_Vou.Codigo_Moneda
                    BE_VouDet.Moneda = BE_Vou.Moneda

                    If (row.Item("dtc") > 0) Then
                        BE_VouDet.DH = "D"
                        BE_VouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                    Else
                        BE_VouDet.DH = "H"
                        BE_VouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                    End If

                    ' The column and the running total depend on the header currency, not on the
                    ' row's currency.
                    If BE_Vou.Codigo_Moneda = "01" Then

                        BE_VouDet.Importe_Soles = Format(row.Item("dtc"), "n")
                        BE_VouDet.Importe_Dolares = 0.0

                        If row.Item("dtc") > 0 Then
                            d_total_debe_soles += Format(Abs(row.Item("dtc")), "n")
                        Else
                            d_total_haber_soles += Format(Abs(row.Item("dtc")), "n")
                        End If
                    Else

                        BE_VouDet.Importe_Soles = 0.0
                        BE_VouDet.Importe_Dolares = Format(row.Item("dtc"), "n")

                        If row.Item("dtc") > 0 Then
                            d_total_debe_dolares += Format(Abs(row.Item("dtc")), "n")
                        Else
                            d_total_haber_dolares += Format(Abs(row.Item("dtc")), "n")
                        End If

                    End If

                    List_VouDet.Add(BE_VouDet)

                End If

            Next

            ' A balancing line is added only when one currency is balanced and the other is not.
            ' When both are balanced, or both are unbalanced, nothing is added. For example, soles
            ' 500 = 500 with dollars debe 100.00 and haber 98.75 adds an H line of 1.25 dollars to
            ' the gain account.
            If d_total_debe_soles = d_total_haber_soles And d_total_debe_dolares <> d_total_haber_dolares Then

                j += 1

                BE_VouDet = New Voucher_BE.DetalleBE()

                BE_VouDet.Secuencia = j
                BE_VouDet.Partida = ""
                BE_VouDet.Codigo_Concepto = 0
                BE_VouDet.Tipo_Persona = BE.Tipo_Persona
                BE_VouDet.IdPersona = BE.IdPersona
                BE_VouDet.Glosa = BE.Glosa
                BE_VouDet.Codigo_Documento = ""
                BE_VouDet.Documento = ""
                BE_VouDet.Centro_Costo = ""
                ' The balancing line carries the settlement person's numero_identidad as its
                ' analytic value and has no document, partida, concept or cost centre.
                BE_VouDet.Analitico = Persona_BL.Obtener_Variable(BE.IdPersona, "numero_identidad", "")
                BE_VouDet.Fecha = BE.Fecha
                BE_VouDet.Fecha_Vencimiento = Nothing
                BE_VouDet.IdProyecto = BE.IdProyecto
                BE_VouDet.Flag_Inafecto = "S"
                BE_VouDet.Flag_Afecto = "N"
                BE_VouDet.Tipo_Cambio = BE_Vou.Tipo_Cambio
                BE_VouDet.Codigo_Moneda = BE_Vou.Codigo_Moneda
                BE_VouDet.Moneda = BE_Vou.Moneda

                ' When debits exceed credits the line goes on the credit side (gain), and
                ' otherwise on the debit side (loss). Either way the amount is the positive
                ' difference, so adding the line makes the totals equal.
                If d_total_debe_dolares > d_total_haber_dolares Then
                    BE_VouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                    BE_VouDet.DH = "H"
                    BE_VouDet.Importe_Soles = 0.0
                    BE_VouDet.Importe_Dolares = Format((d_total_debe_dolares - d_total_haber_dolares), "n")
                Else
                    BE_VouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                    BE_VouDet.DH = "D"
                    BE_VouDet.Importe_Soles = 0.0
                    BE_VouDet.Importe_Dolares = Format((d_total_haber_dolares - d_total_debe_dolares), "n")
                End If

                List_VouDet.Add(BE_VouDet)

            ElseIf d_total_debe_dolares = d_total_haber_dolares And d_total_debe_soles <> d_total_haber_soles Then

                ' The same balancing step for soles, used when dollars already match. The
                ' difference goes only into Importe_Soles.
                j += 1

                BE_VouDet = New Voucher_BE.DetalleBE()

                BE_VouDet.Secuencia = j
                BE_VouDet.Partida = ""
                BE_VouDet.Codigo_Concepto = 0
                BE_VouDet.Tipo_Persona = BE.Tipo_Persona
                BE_VouDet.IdPersona = BE.IdPersona
                BE_VouDet.Glosa = BE.Glosa
                BE_VouDet.Codigo_Documento = ""
                BE_VouDet.Documento = ""
                BE_VouDet.Centro_Costo = ""
                BE_VouDet.Analitico = Persona_BL.Obtener_Variable(BE.IdPersona, "numero_identidad", "")
                BE_VouDet.Fecha = BE.Fecha
                BE_VouDet.Fecha_Vencimiento = Nothing
                BE_VouDet.IdProyecto = BE.IdProyecto
                BE_VouDet.Flag_Inafecto = "S"
                BE_VouDet.Flag_Afecto = "N"
                BE_VouDet.Tipo_Cambio = BE_Vou.Tipo_Cambio
                BE_VouDet.Codigo_Moneda = BE_Vou.Codigo_Moneda
                BE_VouDet.Moneda = BE_Vou.Moneda

                If d_total_debe_soles > d_total_haber_soles Then
                    BE_VouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("GANANCIA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                    BE_VouDet.DH = "H"
                    BE_VouDet.Importe_Soles = Format((d_total_debe_soles - d_total_haber_soles), "n")
                    BE_VouDet.Importe_Dolares = 0.0
                Else
                    BE_VouDet.Cuenta = General_BL.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica("PERDIDA POR DIFERENCIA DE CAMBIO", BE.Fecha.Year)
                    BE_VouDet.DH = "D"
                    BE_VouDet.Importe_Soles = Format((d_total_haber_soles - d_total_debe_soles), "n")
                    BE_VouDet.Importe_Dolares = 0.0
                End If

                List_VouDet.Add(BE_VouDet)

            End If

            ' Detalles is replaced only here at the end. If an exception occurs earlier, BE_Vou
            ' keeps the new header fields but its previous detail list.
            BE_Vou.Detalles = List_VouDet

        Catch ex As Exception
            ' Exceptions are shown in an alert and not rethrown, so the caller gets no signal that
            ' the voucher was left incomplete.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

#Region "Imprimir"

    ''' <summary>
    ''' Loads the stored voucher by IdVoucher and shows a preview of it. It does not use the
    ''' in-memory BE_Vou, so it only shows what has already been saved.
    ''' </summary>
    Public Sub Imprimir()
        Try
            If _Id_Registro > 0 And IdVoucher > 0 Then
                Dim _Ds As New DataSet
                _Ds = Rpt_Contabilidad_BL.Listar_Voucher(Me.IdVoucher)

                Dim _Rpt As New Reportes.Win.Rpt_Voucher
                ' The report's own connection string is set to General.Conexion before the data is
                ' bound.
                _Rpt.SqlConnection1.ConnectionString = General.Conexion
                _Rpt.DataSource = _Ds
                _Rpt.ShowPreview()

            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

#Region "Ver Asiento"

    ''' <summary>
    ''' Opens or focuses the voucher editor for IdVoucher among the MDI children. This needs the
    ''' form to have an MdiParent, and there is no error handling here.
    ''' </summary>
    Public Sub Ver_Asiento()
        If _Id_Registro > 0 And IdVoucher > 0 Then
            For Each frm As Form In Me.MdiParent.MdiChildren
                If frm.Tag = "ASIENTO-" & IdVoucher Then
                    frm.Focus()
                    Exit Sub
                End If
            Next

            Dim _Voucher As New Tran_Voucher_Edit
            _Voucher.Id_Registro = IdVoucher
            ' The accounting year and month come from the emission date editor, not from BE.Fecha.
            ' CDate requires a date value in that editor.
            _Voucher.Anio_Contable = CDate(deFechaEmision.EditValue).Year
            _Voucher.Mes_Contable = CDate(deFechaEmision.EditValue).Month
            _Voucher.Codigo_Libro = ConfigurationManager.AppSettings("codigo_libro_liquidacion")
            _Voucher.Tag = "ASIENTO-" & IdVoucher
            _Voucher.MdiParent = Me.MdiParent
            _Voucher.Show()
        End If
    End Sub

#End Region

End Class
