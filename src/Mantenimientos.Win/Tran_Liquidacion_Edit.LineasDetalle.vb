' Keeps the detail lines of a settlement in TB, keyed by liquidacion_item, together with the
' running total shown in txtTotal. Lines arrive in two ways. Registrado_Arendir copies chosen
' cheque items from a picker as registered lines (no_registrado 'N'), reversing their side and
' sign. No_Registrado adds or rewrites manual lines (no_registrado 'S') through the settlement's
' own dialog. Every path ends with Actualizar_Labels, which adds up importe and dtc over all rows.
' Grabar_Ingreso later reads the manual lines flagged as deposits and rebuilds BE_CtaBcoMov from
' them, so it has to run after the lines are final.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraReports.UI
Imports Reportes.Win
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' Methods this screen calls (the detail lines, numbered by liquidacion_item), the change-line button and the income of what is returned.
Partial Public Class Tran_Liquidacion_Edit

    ''' <summary>
    ''' Total is importe plus the exchange difference dtc, summed over every row in TB. Example: one
    ''' line with importe -100 and dtc 2.78 plus another with importe 40 and dtc 0 give -57.22.
    ''' </summary>
    Public Sub Actualizar_Labels()

        Total = 0.0

        For Each row As DataRow In Me.TB.Rows
            Total += row("importe") + row("dtc")
        Next

        Me.txtTotal.EditValue = Total


    End Sub

    Public Sub Registrado_Arendir()

        ' The picker lists cheque items not yet tied to any settlement or compensation, with a
        ' null id counting as 0. When the project selector is visible, it lists only items of that
        ' project, and quotes in the project code are doubled so the filter stays valid SQL.
        Dim pop_reg As New Tran_Chequera_Item_Registrado
        pop_reg.Programa = General.ePrograma.MR_Chequera_Item
        Dim qSql = ""
        If busProyecto.Visible Then qSql += "AND e.idproyecto='" & Replace(busProyecto.Codigo, "'", "''") & "' "
        pop_reg.Filtro = "ISNULL(a.idliquidacion,'0')=0 AND ISNULL(a.idcompensacion,'0')=0 " & qSql
        ' Only items of the settlement's person are offered.
        pop_reg.IdPersona = busAuxiliar.Codigo
        pop_reg.ShowDialog()
        If pop_reg.Tag = "1" Then
            For Each dr As DataRow In pop_reg.Filas
                ' A cheque item already present as a registered line, identified by bank, account,
                ' sequence, cheque and item, is skipped, so picking it a second time adds nothing.
                Dim dr_reg() As DataRow = TB.Select("no_registrado='N' AND codigo_banco='" & dr("codigo_banco") & "' AND cuenta_banco='" & dr("cuenta_banco") & "' AND secuencia='" & dr("secuencia") & "' AND cheque='" & dr("cheque") & "' AND cheque_item='" & dr("item") & "'")
                If dr_reg.Length = 0 Then
                    Dim nr As DataRow = TB.NewRow
                    ' The new line takes the next number after the current row count.
                    nr.Item("liquidacion_item") = TB.Rows.Count + 1
                    nr.Item("partida") = dr.Item("partida")
                    nr.Item("codigo_concepto") = dr.Item("codigo_concepto")
                    nr.Item("cuenta") = dr.Item("cuenta")
                    nr.Item("tipo_persona") = dr.Item("tipo_persona")
                    nr.Item("idpersona") = dr.Item("idpersona")
                    nr.Item("persona") = dr.Item("persona")
                    nr.Item("glosa") = dr.Item("glosa")
                    nr.Item("analitico_contable") = dr.Item("analitico_contable")
                    nr.Item("tipo_cambio") = dr.Item("tipo_cambio")
                    nr.Item("codigo_documento") = dr.Item("codigo_documento")
                    nr.Item("documento") = dr.Item("documento")
                    nr.Item("doc") = dr.Item("doc")
                    nr.Item("idprovision") = 0
                    nr.Item("idtransaccion") = 0
                    nr.Item("codigo_moneda") = dr.Item("codigo_moneda")
                    nr.Item("centro_costo") = dr.Item("centro_costo")
                    ' The line goes on the opposite side from the cheque item, so D becomes H and
                    ' H becomes D; any other value leaves dh unset.
                    If dr.Item("dh") = "D" Then
                        nr.Item("dh") = "H"
                    ElseIf dr.Item("dh") = "H" Then
                        nr.Item("dh") = "D"
                    End If

                    ' Amounts are negated and converted into the settlement's currency. When the
                    ' item is in the same currency, importe is its own amount and dtc is 0. When
                    ' the currencies differ, importe uses the item's original rate, and dtc is the
                    ' negated difference between converting at the header rate and at the original
                    ' rate, each rounded by the "n" format before subtracting.
                    If cbMoneda.EditValue = "02" Then
                        If dr.Item("codigo_moneda") = "02" Then
                            nr.Item("importe") = dr.Item("importe") * -1
                            nr.Item("dtc") = 0.0
                            nr.Item("importe_soles") = (dr.Item("importe") * dr.Item("tipo_cambio")) * -1
                            nr.Item("importe_dolares") = dr.Item("importe") * -1
                        Else
                            ' Example: settlement in "02", item of 350 in "01" at original rate
                            ' 3.5, header rate 3.6. Then importe is -100, importe_soles -350,
                            ' importe_dolares -100, and dtc is -(97.22 - 100.00) = 2.78.
                            nr.Item("importe") = (dr.Item("importe") / dr.Item("tipo_cambio")) * -1
                            nr.Item("dtc") = (CDbl(Format(dr.Item("importe") / txtTipoCambio.EditValue, "n")) - CDbl(Format(dr.Item("importe") / dr.Item("tipo_cambio"), "n"))) * -1
                            nr.Item("importe_soles") = dr.Item("importe") * -1
                            nr.Item("importe_dolares") = (dr.Item("importe") / dr.Item("tipo_cambio")) * -1
                        End If
                    ElseIf cbMoneda.EditValue = "01" Then
                        If dr.Item("codigo_moneda") = "01" Then
                            nr.Item("importe") = dr.Item("importe") * -1
                            nr.Item("dtc") = 0.0
                            nr.Item("importe_soles") = dr.Item("importe") * -1
                            nr.Item("importe_dolares") = (dr.Item("importe") / dr.Item("tipo_cambio")) * -1
                        Else
                            ' Example: settlement in "01", item of 100 in "02" at original rate
                            ' 3.5, header rate 3.6. Then importe is -350, importe_soles -350,
                            ' importe_dolares -100, and dtc is -(360.00 - 350.00) = -10.
                            nr.Item("importe") = (dr.Item("importe") * dr.Item("tipo_cambio")) * -1
                            nr.Item("dtc") = (CDbl(Format(dr.Item("importe") * txtTipoCambio.EditValue, "n")) - CDbl(Format(dr.Item("importe") * dr.Item("tipo_cambio"), "n"))) * -1
                            nr.Item("importe_soles") = (dr.Item("importe") * dr.Item("tipo_cambio")) * -1
                            nr.Item("importe_dolares") = dr.Item("importe") * -1
                        End If
                    End If

                    nr.Item("no_registrado") = "N"
                    ' The item's own rate is kept as the original rate, the one dtc above is
                    ' measured against; the cheque keys below are the ones the duplicate check
                    ' compares.
                    nr.Item("tipo_cambio_original") = dr.Item("tipo_cambio")
                    nr.Item("adelanto") = dr.Item("adelanto")
                    nr.Item("codigo_banco") = dr.Item("codigo_banco")
                    nr.Item("cuenta_banco") = dr.Item("cuenta_banco")
                    nr.Item("secuencia") = dr.Item("secuencia")
                    nr.Item("cheque") = dr.Item("cheque")
                    nr.Item("cheque_item") = dr.Item("item")
                    nr.Item("idauditoria_cheque_recibo") = dr.Item("idauditoria")
                    nr.Item("codigo") = dr.Item("codigo")
                    nr.Item("descripcion") = dr.Item("descripcion")
                    nr.Item("tipo") = dr.Item("tipo")
                    nr.Item("idanexo") = dr.Item("idanexo")
                    nr.Item("anexo") = dr.Item("anexo")
                    TB.Rows.Add(nr)
                End If
            Next
        End If
        ' Rows added here are not accepted, so they stay in the Added state until a later
        ' AcceptChanges, such as the one at the end of No_Registrado.
        GridView2.RefreshData()
        GridView2.BestFitColumns()
        Actualizar_Labels()
    End Sub

    Public Sub No_Registrado(ByVal Editar As Boolean)
        ' The settlement's own line dialog: a line may be a deposit (Con Deposito) into a bank account.
        Dim frm As New Tran_Liquidacion_No_Registrado
        ' Unlike the bill screen's dialog, this one is also given the settlement currency.
        frm.Anio = CDate(deFechaEmision.EditValue).Year
        frm.Codigo_Moneda = cbMoneda.EditValue

        If Editar = True Then
            frm.BE.Cuenta = Trim(GridView2.GetFocusedRowCellValue("cuenta"))
            frm.BE.Partida = Trim(GridView2.GetFocusedRowCellValue("partida"))
            frm.BE.Codigo_Concepto = CInt(GridView2.GetFocusedRowCellValue("codigo_concepto"))

            frm.BE.Glosa = CStr(GridView2.GetFocusedRowCellValue("glosa"))
            frm.BE.Tipo_Persona = CInt(GridView2.GetFocusedRowCellValue("tipo_persona"))
            frm.BE.IdPersona = CInt(GridView2.GetFocusedRowCellValue("idpersona"))
            frm.BE.Analitico_Contable = CStr(GridView2.GetFocusedRowCellValue("analitico_contable"))
            frm.BE.Centro_Costo = Trim(CStr(GridView2.GetFocusedRowCellValue("centro_costo")))
            frm.BE.Codigo_Documento = Trim(GridView2.GetFocusedRowCellValue("codigo_documento"))
            frm.BE.Documento = CStr(GridView2.GetFocusedRowCellValue("documento"))
            ' The dialog always receives a positive amount, while the side travels separately in
            ' dh.
            frm.BE.Importe = Math.Abs(CDec(GridView2.GetFocusedRowCellValue("importe")))
            frm.BE.DH = CStr(GridView2.GetFocusedRowCellValue("dh"))
            frm.BE.Codigo_Banco = CStr(GridView2.GetFocusedRowCellValue("codigo_banco"))
            frm.BE.Cuenta_Banco = CStr(GridView2.GetFocusedRowCellValue("cuenta_banco"))
            ' Bank, account and the ingreso flag let the dialog reopen a line that was entered as
            ' a deposit, together with its account.
            frm.BE.Ingreso = CStr(GridView2.GetFocusedRowCellValue("ingreso"))

            frm.ShowDialog()
            If frm.Tag = "1" Then

                ' Only unregistered lines with the focused liquidacion_item are rewritten; cheque
                ' lines copied by Registrado_Arendir are never changed here.
                Dim dato() As DataRow = TB.Select("no_registrado='S' AND liquidacion_item='" & GridView2.GetFocusedRowCellValue("liquidacion_item") & "'")
                For Each row As DataRow In dato
                    row("cuenta") = frm.BE.Cuenta
                    row("partida") = frm.BE.Partida
                    row("codigo_concepto") = frm.BE.Codigo_Concepto
                    row("glosa") = frm.BE.Glosa
                    row("tipo_persona") = frm.BE.Tipo_Persona
                    row("idpersona") = frm.BE.IdPersona
                    row("persona") = frm.BE.Persona
                    row("analitico_contable") = frm.BE.Analitico_Contable
                    row("tipo_cambio") = txtTipoCambio.EditValue
                    row("codigo_documento") = frm.BE.Codigo_Documento
                    row("documento") = frm.BE.Documento
                    row("doc") = frm.BE.Doc
                    row("codigo_moneda") = cbMoneda.EditValue
                    row("centro_costo") = frm.BE.Centro_Costo
                    row("dh") = frm.BE.DH
                    ' The amount is signed by side: H lines are stored negative and D lines
                    ' positive. Example: Importe 50 with DH "H" in currency "02" at rate 3.5 gives
                    ' importe -50, importe_dolares -50 and importe_soles -175.
                    row("importe") = frm.BE.Importe * If(frm.BE.DH = "H", -1, 1)
                    row("no_registrado") = "S"
                    row("tipo_cambio_original") = txtTipoCambio.EditValue
                    row("codigo_banco") = frm.BE.Codigo_Banco : row("cuenta_banco") = frm.BE.Cuenta_Banco : row("ingreso") = frm.BE.Ingreso

                    If row("codigo_moneda") = "01" Then
                        row("importe_soles") = row("importe")
                    Else
                        row("importe_soles") = row("importe") * row("tipo_cambio")
                    End If

                    If row("codigo_moneda") = "02" Then
                        row("importe_dolares") = row("importe")
                    Else
                        row("importe_dolares") = row("importe") / row("tipo_cambio")
                    End If

                    row("codigo") = IIf(frm.BE.Cuenta <> "", frm.BE.Cuenta, IIf(frm.BE.Partida <> "", frm.BE.Partida, frm.BE.Codigo_Concepto))
                    row("descripcion") = IIf(frm.BE.Cuenta <> "", frm.BE.Cuenta_Nombre, IIf(frm.BE.Partida <> "", frm.BE.Partida_Nombre, frm.BE.Concepto_Nombre))
                    row("tipo") = IIf(frm.BE.Cuenta <> "", "CUENTA", IIf(frm.BE.Partida <> "", "PARTIDA", "CONCEPTO"))

                    ' There is no exchange difference, because both rates are the header rate.
                    row("dtc") = 0.0
                Next
            End If
        Else
            frm.BE.Cuenta = ""
            frm.BE.Partida = ""
            frm.BE.Codigo_Concepto = 0
            ' A new line is given the header's person type and person as defaults in the dialog.
            frm.Tipo_Persona = cbTipoAuxiliar.EditValue
            frm.IdPersona = busAuxiliar.Codigo
            frm.ShowDialog()

            If frm.Tag = "1" Then

                Dim row As DataRow = TB.NewRow
                ' Numbered after the current row count: with five rows, the new line is item 6.
                row("liquidacion_item") = TB.Rows.Count + 1
                row("cuenta") = frm.BE.Cuenta
                row("partida") = frm.BE.Partida
                row("codigo_concepto") = frm.BE.Codigo_Concepto
                row("glosa") = frm.BE.Glosa
                row("tipo_persona") = frm.BE.Tipo_Persona
                row("idpersona") = frm.BE.IdPersona
                row("persona") = frm.BE.Persona
                row("analitico_contable") = frm.BE.Analitico_Contable
                row("tipo_cambio") = txtTipoCambio.EditValue
                row("codigo_documento") = frm.BE.Codigo_Documento
                row("documento") = frm.BE.Documento
                row("doc") = frm.BE.Doc
                row("idprovision") = 0
                row("codigo_moneda") = cbMoneda.EditValue
                row("centro_costo") = frm.BE.Centro_Costo
                row("dh") = frm.BE.DH
                row("importe") = frm.BE.Importe * If(frm.BE.DH = "H", -1, 1)
                row("no_registrado") = "S"
                row("tipo_cambio_original") = txtTipoCambio.EditValue
                row("ingreso") = frm.BE.Ingreso


                If row("codigo_moneda") = "01" Then
                    row("importe_soles") = row("importe")
                Else
                    row("importe_soles") = row("importe") * row("tipo_cambio")
                End If

                If row("codigo_moneda") = "02" Then
                    row("importe_dolares") = row("importe")
                Else
                    row("importe_dolares") = row("importe") / row("tipo_cambio")
                End If

                row("codigo") = IIf(frm.BE.Cuenta <> "", frm.BE.Cuenta, IIf(frm.BE.Partida <> "", frm.BE.Partida, frm.BE.Codigo_Concepto))
                row("descripcion") = IIf(frm.BE.Cuenta <> "", frm.BE.Cuenta_Nombre, IIf(frm.BE.Partida <> "", frm.BE.Partida_Nombre, frm.BE.Concepto_Nombre))
                row("tipo") = IIf(frm.BE.Cuenta <> "", "CUENTA", IIf(frm.BE.Partida <> "", "PARTIDA", "CONCEPTO"))

                row("dtc") = 0.0

                row("idtransaccion") = 0

                'PARA CHEQUES EN CARTERAS
                row("codigo_banco") = frm.BE.Codigo_Banco
                row("cuenta_banco") = frm.BE.Cuenta_Banco
                ' Sequence, cheque and item are zero because a manual line is not a cheque item;
                ' the duplicate check in Registrado_Arendir also matches only 'N' lines.
                row("secuencia") = 0
                row("cheque") = 0
                row("cheque_item") = 0
                row("idauditoria_cheque_recibo") = 0

                TB.Rows.Add(row)

            End If
        End If

        ' Accepting here also commits any rows that Registrado_Arendir added earlier and left
        ' pending.
        TB.AcceptChanges()
        GridView2.RefreshData()
        GridView2.BestFitColumns()

        Call Actualizar_Labels()
    End Sub

    Public Sub Cambiar_Cuenta_Partida_Concepto()
        ' Only unregistered lines can be changed; registered cheque lines raise the alert instead.
        If GridView2.GetFocusedRowCellValue("no_registrado") = "S" Then
            No_Registrado(True)
        Else
            AlertControl1.Show(Me, "Error", "Solo se puede cambiar la cuenta, partida o concepto de una linea no registrada", "error", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Each line entered as a deposit (Con Deposito) into a bank account is an income movement of
    ''' that account, of the line's amount.
    ''' </summary>
    Public Sub Grabar_Ingreso()
        ' The list is rebuilt on each call, so calling it twice yields the same movements rather
        ' than duplicates.
        BE_CtaBcoMov = New List(Of Movimiento_Cuenta_Banco_BE)
        ' Deposit lines are unregistered lines with ingreso 'S' and a bank code; a null code
        ' counts as empty and is excluded.
        For Each deposito As DataRow In TB.Select("no_registrado='S' AND ingreso='S' AND ISNULL(codigo_banco,'')<>''")
            Dim mov As New Movimiento_Cuenta_Banco_BE
            mov.Codigo_Banco = deposito("codigo_banco")
            mov.Cuenta_Banco = deposito("cuenta_banco")
            ' Date, currency, rate, description and person come from the header for every
            ' movement, not from the individual line.
            mov.Movimiento = 0
            mov.Fecha = deFechaEmision.EditValue
            mov.Codigo_Moneda = cbMoneda.EditValue
            mov.Ingreso_Egreso = "I"
            mov.Descripcion = txtGlosa.EditValue
            mov.Tipo_Cambio = txtTipoCambio.EditValue
            ' The absolute value is needed because H lines are stored negative: a line of -50
            ' becomes an income of 50.
            mov.Importe = Math.Abs(deposito("importe"))
            mov.Tipo_Persona = Val(cbTipoAuxiliar.EditValue)
            mov.IdPersona = Val(busAuxiliar.Codigo)
            ' In Visual Basic, comparing a string to Nothing with = is also true for an empty
            ' string, so a blank project gives 0; otherwise Val reads the leading number of the
            ' code.
            mov.IdProyecto = IIf(busProyecto.Codigo = Nothing, 0, Val(busProyecto.Codigo))
            mov.Automatico = "S"
            BE_CtaBcoMov.Add(mov)
        Next
    End Sub

End Class
