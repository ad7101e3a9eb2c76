' Adds or edits the pending rows (no_registrado = 'N') of the compensation table TB, using
' provisions and transactions picked in dialogs. In add mode it opens Tran_Registrado with filters
' that leave out items already in TB. Each selected provision or transaction then becomes a new TB
' row, with amounts that depend on the collect/pay option, the payment currency in cbMoneda and
' the item's own currency. In edit mode it opens Tran_Registrado_Edit for the focused grid row and
' recomputes that row's amounts from the figure the dialog returns. Both paths put importe in the
' payment currency, convert soles and dollars at the item's own rate, keep the exchange difference
' in dtc, and end by refreshing GridView2 and the labels.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraVerticalGrid.Rows
Imports Utilitarios
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraRichEdit
Imports SPM


Partial Public Class Tran_Compensacion_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Editar selects the mode: True edits the amount of the focused GridView2 row, False appends
    ''' new rows chosen from the selection dialog.
    ''' </summary>
    Sub Registrado(Editar As Boolean)

        ' Edit mode works on the focused row only, so a grid row must be focused before this is
        ' called.
        If Editar Then
            Dim Frm As Tran_Registrado_Edit = New Tran_Registrado_Edit
            With Frm
                .IdProvision = CInt(GridView2.GetFocusedRowCellValue("idprovision"))
                ' The amount is offered in the row's own currency: importe_soles when the row is
                ' "01", importe_dolares otherwise. The branches below rely on Frm.Importe coming
                ' back in that same currency.
                If GridView2.GetFocusedRowCellValue("codigo_moneda") = "01" Then
                    .Importe = GridView2.GetFocusedRowCellValue("importe_soles")
                Else
                    .Importe = GridView2.GetFocusedRowCellValue("importe_dolares")
                End If

                ' The dialog is modal, so everything after this line runs only once it closes; a
                ' Tag of "1" is how it reports a confirmed change.
                .ShowDialog()

                If Frm.Tag = "1" Then
                    Dim Fila As DataRow()
                    ' TB is searched again by idprovision instead of taking the grid row directly,
                    ' so only a pending provision row is changed. A transaction row, which has
                    ' idprovision 0, or a row the filter does not match finds nothing and is left
                    ' as it was.
                    Fila = TB.Select("no_registrado='N' AND idprovision='" & GridView2.GetFocusedRowCellValue("idprovision") & "'")

                    If Fila.Length > 0 Then

                        ' cbMoneda is the payment currency ("01" soles, "02" dollars). If it holds
                        ' any other value, neither branch runs and the amounts stay unchanged,
                        ' though AcceptChanges and the labels still run.
                        If cbMoneda.EditValue = "02" Then

                            ' No sign is applied in edit mode. The stored amounts take whatever
                            ' sign Frm.Importe has, unlike add mode, which sets the sign from
                            ' rgCobrarPagar.
                            If Fila(0)!codigo_moneda = "02" Then ' Provision en Dólares Atendida en Dólares
                                Fila(0)!importe = Frm.Importe
                                Fila(0)!dtc = 0
                                Fila(0)!importe_soles = Frm.Importe * Fila(0)!tipo_cambio
                                Fila(0)!importe_dolares = Frm.Importe
                            Else ' Provision en Soles Atendida en Dólares
                                ' Frm.Importe is in soles here because the row is a soles
                                ' provision, so dividing by the row's own tipo_cambio gives the
                                ' dollar amount to pay.
                                Fila(0)!importe = Frm.Importe / Fila(0)!tipo_cambio
                                ' dtc is the gap between converting at the current rate in
                                ' txtTipoCambio and at the provision's rate, each first formatted
                                ' with "n" so the difference is taken between rounded figures.
                                ' Example: 350 soles, row rate 3.50, current rate 3.40 gives
                                ' 102.94 - 100.00 = 2.94.
                                Fila(0)!dtc = Format(Frm.Importe / txtTipoCambio.EditValue, "n") - Format(Frm.Importe / Fila(0)!tipo_cambio, "n")
                                Fila(0)!importe_soles = Frm.Importe
                                Fila(0)!importe_dolares = Frm.Importe / Fila(0)!tipo_cambio
                            End If

                        ElseIf cbMoneda.EditValue = "01" Then

                            ' For same-currency payments there is no exchange difference, so dtc
                            ' is 0 and only the dollar equivalent needs converting.
                            If Fila(0)!codigo_moneda = "01" Then 'Provision en Soles Atendida en Soles
                                Fila(0)!importe = Frm.Importe
                                Fila(0)!dtc = 0
                                Fila(0)!importe_soles = Frm.Importe
                                Fila(0)!importe_dolares = Frm.Importe / Fila(0)!tipo_cambio
                            Else ' Provision en Dólares Atendida en Soles
                                ' Frm.Importe is in dollars here, so multiplying by the row's rate
                                ' gives the soles amount. dtc compares the current rate against
                                ' the row's rate as in the dollar branch, e.g. 100 dollars at 3.40
                                ' vs 3.50 gives 340.00 - 350.00 = -10.00.
                                Fila(0)!importe = Frm.Importe * Fila(0)!tipo_cambio
                                Fila(0)!dtc = Format(Frm.Importe * txtTipoCambio.EditValue, "n") - Format(Frm.Importe * Fila(0)!tipo_cambio, "n")
                                Fila(0)!importe_soles = Frm.Importe * Fila(0)!tipo_cambio
                                Fila(0)!importe_dolares = Frm.Importe
                            End If

                        End If
                        ' AcceptChanges marks every row of TB as unchanged, including rows added
                        ' earlier in add mode, so later code that checks RowState no longer sees
                        ' them as added or modified.
                        TB.AcceptChanges()
                        Actualizar_Labels()
                    End If

                End If

            End With
            Frm.Dispose()
        Else
            ' Add mode: the selection dialog lists open provisions and transactions for the chosen
            ' person and returns the picked rows in Filas_P and Filas_C.
            Dim Frm As Tran_Registrado = New Tran_Registrado
            Frm.Programa = General.ePrograma.Aplicaciones_Contables

            ' The pending rows already in TB are collected so that their provisions and
            ' transactions can be left out of the dialog's list.
            Dim Fila As DataRow() = TB.Select("no_registrado='N'")

            Dim Filtro_P As String = ""
            Dim Filtro_C As String = ""

            ' Each pending row adds an exclusion to both filters. A provision row adds its
            ' idprovision and a 0 idtransaccion, and a transaction row does the reverse, so every
            ' pending row also adds a "<> '0'" condition to the other list.
            For Each File As DataRow In Fila
                Filtro_P += "AND a.idprovision<>'" & File("idprovision") & "' "
                Filtro_C += "AND a.idtransaccion<>'" & File("idtransaccion") & "' "
            Next

            ' The project restriction is added only while the project picker is visible, so
            ' projects do not narrow the list when that control is hidden.
            If busProyecto.Visible = True Then
                Filtro_P += "AND a.idproyecto='" & busProyecto.Codigo & "' "
                Filtro_C += "AND a.idproyecto='" & busProyecto.Codigo & "' "
            End If

            ' The fixed conditions leave out provisions flagged anulado or cancelado (NULL counts
            ' as 'N') and transactions in states '05' and '12'. The accumulated "AND ..."
            ' fragments follow after a space, and the a. prefix qualifies every column.
            Frm.Filtro_P = "ISNULL(a.anulado,'N')<>'S' AND ISNULL(a.cancelado,'N')<>'S' " & Filtro_P
            Frm.Filtro_C = "a.codigo_estado<>'05' AND a.codigo_estado<>'12' " & Filtro_C

            ' The dialog is limited to the person chosen in busAuxiliar.
            Frm.IdPersona = busAuxiliar.Codigo

            Frm.ShowDialog()

            ' New rows are added only when the dialog is confirmed. On cancel the method still
            ' falls through to the grid refresh.
            If (Frm.Tag = "1") Then

                'Provisiones
                For Each row_P As DataRow In Frm.Filas_P

                    ' A selected provision that is already pending in TB is skipped, so choosing
                    ' the same provision twice never makes a duplicate line.
                    Dim rowP As DataRow() = TB.Select("no_registrado='N' AND idprovision='" & row_P!idprovision & "'")

                    If rowP.Length = 0 Then

                        Dim Fila_Nueva As DataRow = TB.NewRow
                        ' The item number is the next row count taken before this row is added.
                        ' For example, 4 existing rows give item 5.
                        Fila_Nueva!item = TB.Rows.Count + 1
                        Fila_Nueva!partida = ""
                        Fila_Nueva!codigo_concepto = 0
                        Fila_Nueva!cuenta = ""
                        Fila_Nueva!tipo_persona = row_P!tipo_persona
                        Fila_Nueva!idpersona = row_P!idpersona
                        Fila_Nueva!persona = row_P!persona
                        Fila_Nueva!glosa = row_P!glosa
                        Fila_Nueva!tipo_cambio = row_P!tipo_cambio
                        Fila_Nueva!codigo_documento = row_P!codigo_documento
                        Fila_Nueva!documento = row_P!documento
                        Fila_Nueva!doc = row_P!doc
                        Fila_Nueva!idprovision = row_P!idprovision
                        Fila_Nueva!codigo_moneda = row_P!codigo_moneda

                        Fila_Nueva!centro_costo = ""

                        ' A credit note provision goes on the credit side (H) and any other
                        ' provision on the debit side (D). Transactions below use the opposite
                        ' mapping.
                        If row_P!flag_notacredito = "S" Then
                            Fila_Nueva!dh = "H"
                        Else
                            Fila_Nueva!dh = "D"
                        End If

                        ' The sign comes from the collect/pay option. For "C" (collect) provision
                        ' amounts are negated, and for "P" (pay) they stay positive. If the value
                        ' is neither, the amount fields are not set here.
                        If rgCobrarPagar.EditValue = "C" Then

                            If cbMoneda.EditValue = "02" Then

                                If row_P!codigo_moneda = "02" Then ' Provision en Dólares Atendida en Dólares
                                    Fila_Nueva!importe = row_P!saldo_total_dolares * -1
                                    Fila_Nueva!dtc = 0
                                    Fila_Nueva!importe_soles = (row_P!saldo_total_dolares * row_P!tipo_cambio) * -1
                                    Fila_Nueva!importe_dolares = row_P!saldo_total_dolares * -1
                                Else ' Provision en Soles Atendida en Dólares
                                    ' A soles provision paid in dollars: the remaining soles
                                    ' balance is converted at the provision's own rate, then
                                    ' negated for the collect side. For example, 350 soles at 3.50
                                    ' gives importe -100.
                                    Fila_Nueva!importe = (row_P!saldo_total_soles / row_P!tipo_cambio) * -1
                                    ' The exchange difference is negated together with the
                                    ' amounts, so 350 soles at a provision rate of 3.50 and a
                                    ' current rate of 3.40 stores dtc = -(102.94 - 100.00) =
                                    ' -2.94.
                                    Fila_Nueva!dtc = (Format(row_P!saldo_total_soles / txtTipoCambio.EditValue, "n") - Format(row_P!saldo_total_soles / row_P!tipo_cambio, "n")) * -1
                                    Fila_Nueva!importe_soles = row_P!saldo_total_soles * -1
                                    Fila_Nueva!importe_dolares = (row_P!saldo_total_soles / row_P!tipo_cambio) * -1
                                End If

                            ElseIf cbMoneda.EditValue = "01" Then

                                If row_P!codigo_moneda = "01" Then 'Provision en Soles Atendida en Soles
                                    Fila_Nueva!importe = row_P!saldo_total_soles * -1
                                    Fila_Nueva!dtc = 0
                                    Fila_Nueva!importe_soles = row_P!saldo_total_soles * -1
                                    Fila_Nueva!importe_dolares = (row_P!saldo_total_soles / row_P!tipo_cambio) * -1
                                Else ' Provision en Dólares Atendida en Soles
                                    Fila_Nueva!importe = (row_P!saldo_total_dolares * row_P!tipo_cambio) * -1
                                    ' A dollar provision paid in soles: dtc is the soles gap
                                    ' between the current and the provision rate. For example, 100
                                    ' dollars at 3.40 vs 3.50 gives -(340.00 - 350.00) = 10.00.
                                    Fila_Nueva!dtc = (Format(row_P!saldo_total_dolares * txtTipoCambio.EditValue, "n") - Format(row_P!saldo_total_dolares * row_P!tipo_cambio, "n")) * -1
                                    Fila_Nueva!importe_soles = (row_P!saldo_total_dolares * row_P!tipo_cambio) * -1
                                    Fila_Nueva!importe_dolares = row_P!saldo_total_dolares * -1
                                End If

                            End If

                        ElseIf rgCobrarPagar.EditValue = "P" Then

                            If cbMoneda.EditValue = "02" Then

                                If row_P!codigo_moneda = "02" Then ' Provision en Dólares Atendida en Dólares
                                    Fila_Nueva!importe = row_P!saldo_total_dolares
                                    Fila_Nueva!dtc = 0
                                    Fila_Nueva!importe_soles = row_P!saldo_total_dolares * row_P!tipo_cambio
                                    Fila_Nueva!importe_dolares = row_P!saldo_total_dolares
                                Else ' Provision en Soles Atendida en Dólares
                                    Fila_Nueva!importe = row_P!saldo_total_soles / row_P!tipo_cambio
                                    ' On the pay side the same conversions are used without
                                    ' negation, so the 350-soles example at rates 3.50 and 3.40
                                    ' stores importe 100 and dtc 2.94.
                                    Fila_Nueva!dtc = Format(row_P!saldo_total_soles / txtTipoCambio.EditValue, "n") - Format(row_P!saldo_total_soles / row_P!tipo_cambio, "n")
                                    Fila_Nueva!importe_soles = row_P!saldo_total_soles
                                    Fila_Nueva!importe_dolares = row_P!saldo_total_soles / row_P!tipo_cambio
                                End If

                            ElseIf cbMoneda.EditValue = "01" Then

                                If row_P!codigo_moneda = "01" Then 'Provision en Soles Atendida en Soles
                                    Fila_Nueva!importe = row_P!saldo_total_soles
                                    Fila_Nueva!dtc = 0
                                    Fila_Nueva!importe_soles = row_P!saldo_total_soles
                                    Fila_Nueva!importe_dolares = row_P!saldo_total_soles / row_P!tipo_cambio
                                Else ' Provision en Dólares Atendida en Soles
                                    Fila_Nueva!importe = row_P!saldo_total_dolares * row_P!tipo_cambio
                                    Fila_Nueva!dtc = Format(row_P!saldo_total_dolares * txtTipoCambio.EditValue, "n") - Format(row_P!saldo_total_dolares * row_P!tipo_cambio, "n")
                                    Fila_Nueva!importe_soles = row_P!saldo_total_dolares * row_P!tipo_cambio
                                    Fila_Nueva!importe_dolares = row_P!saldo_total_dolares
                                End If

                            End If

                        End If

                        ' The 'N' flag is what the duplicate checks, the exclusion filters and the
                        ' edit lookup all match on, so every added row must carry it.
                        Fila_Nueva!no_registrado = "N"
                        ' tipo_cambio_original keeps the provision's rate beside tipo_cambio; both
                        ' start equal.
                        Fila_Nueva!analitico_contable = row_P!numero_identidad
                        Fila_Nueva!tipo_cambio_original = row_P!tipo_cambio
                        Fila_Nueva!adelanto = "N"
                        Fila_Nueva!codigo = ""
                        Fila_Nueva!descripcion = ""
                        Fila_Nueva!tipo = ""
                        Fila_Nueva!idanexo = 0
                        ' Provision rows carry idtransaccion 0 and transaction rows carry
                        ' idprovision 0. Which id is non-zero tells the two kinds apart in the
                        ' lookups above.
                        Fila_Nueva!idtransaccion = 0
                        Fila_Nueva!codigo_banco = ""
                        Fila_Nueva!cuenta_banco = ""

                        Fila_Nueva!secuencia = 0
                        Fila_Nueva!cheque = 0
                        Fila_Nueva!cheque_item = 0

                        Fila_Nueva!idauditoria_cheque_recibo = 0

                        ' Rows added here are not accepted, so they stay in the Added state unless
                        ' a later AcceptChanges, such as the one in edit mode, clears it.
                        TB.Rows.Add(Fila_Nueva)

                    End If

                Next

                ' Selected transactions are handled like provisions, except that the debit/credit
                ' side and the sign are reversed and idtransaccion is kept in place of
                ' idprovision.
                For Each Row_C As DataRow In Frm.Filas_C

                    ' A transaction that is already pending in TB is skipped, matched by
                    ' idtransaccion.
                    Dim rowC As DataRow() = TB.Select("no_registrado='N' AND idtransaccion='" & Row_C!idtransaccion & "'")

                    If rowC.Length = 0 Then

                        Dim Fila_Nueva_C As DataRow = TB.NewRow
                        Fila_Nueva_C!item = TB.Rows.Count + 1
                        Fila_Nueva_C!partida = ""
                        Fila_Nueva_C!codigo_concepto = 0
                        Fila_Nueva_C!cuenta = ""
                        Fila_Nueva_C!tipo_persona = Row_C!tipo_persona
                        Fila_Nueva_C!idpersona = Row_C!idpersona
                        Fila_Nueva_C!persona = Row_C!persona
                        Fila_Nueva_C!glosa = Row_C!glosa
                        Fila_Nueva_C!tipo_cambio = Row_C!tipo_cambio
                        Fila_Nueva_C!codigo_documento = Row_C!codigo_documento
                        Fila_Nueva_C!documento = Row_C!documento
                        Fila_Nueva_C!doc = Row_C!doc
                        Fila_Nueva_C!idprovision = 0
                        Fila_Nueva_C!codigo_moneda = Row_C!codigo_moneda

                        Fila_Nueva_C!centro_costo = ""

                        ' A transaction credit note goes to the debit side (D) and any other
                        ' transaction to the credit side (H), the reverse of the provision rule.
                        If Row_C!flag_notacredito = "S" Then
                            Fila_Nueva_C!dh = "D"
                        Else
                            Fila_Nueva_C!dh = "H"
                        End If

                        ' For transactions, "C" keeps the balances positive and "P" negates them,
                        ' the mirror of the provision signs.
                        If rgCobrarPagar.EditValue = "C" Then

                            If cbMoneda.EditValue = "02" Then

                                If Row_C!codigo_moneda = "02" Then ' Provision en Dólares Atendida en Dólares
                                    Fila_Nueva_C!importe = Row_C!importe_saldo_dolares
                                    Fila_Nueva_C!dtc = 0
                                    Fila_Nueva_C!importe_soles = Row_C!importe_saldo_dolares * Row_C!tipo_cambio
                                    Fila_Nueva_C!importe_dolares = Row_C!importe_saldo_dolares
                                Else ' Provision en Soles Atendida en Dólares
                                    Fila_Nueva_C!importe = Row_C!importe_saldo_soles / Row_C!tipo_cambio
                                    ' A soles transaction paid in dollars: importe_saldo_soles is
                                    ' converted at the transaction's rate, and dtc compares that
                                    ' with the current rate exactly as for provisions.
                                    Fila_Nueva_C!dtc = Format(Row_C!importe_saldo_soles / txtTipoCambio.EditValue, "n") - Format(Row_C!importe_saldo_soles / Row_C!tipo_cambio, "n")
                                    Fila_Nueva_C!importe_soles = Row_C!importe_saldo_soles
                                    Fila_Nueva_C!importe_dolares = Row_C!importe_saldo_soles / Row_C!tipo_cambio
                                End If

                            ElseIf cbMoneda.EditValue = "01" Then

                                If Row_C!codigo_moneda = "01" Then 'Provision en Soles Atendida en Soles
                                    Fila_Nueva_C!importe = Row_C!importe_saldo_soles
                                    Fila_Nueva_C!dtc = 0
                                    Fila_Nueva_C!importe_soles = Row_C!importe_saldo_soles
                                    Fila_Nueva_C!importe_dolares = Row_C!importe_saldo_soles / Row_C!tipo_cambio
                                Else ' Provision en Dólares Atendida en Soles
                                    Fila_Nueva_C!importe = Row_C!importe_saldo_dolares * Row_C!tipo_cambio
                                    Fila_Nueva_C!dtc = Format(Row_C!importe_saldo_dolares * txtTipoCambio.EditValue, "n") - Format(Row_C!importe_saldo_dolares * Row_C!tipo_cambio, "n")
                                    Fila_Nueva_C!importe_soles = Row_C!importe_saldo_dolares * Row_C!tipo_cambio
                                    Fila_Nueva_C!importe_dolares = Row_C!importe_saldo_dolares
                                End If

                            End If

                        ElseIf rgCobrarPagar.EditValue = "P" Then

                            If cbMoneda.EditValue = "02" Then

                                If Row_C!codigo_moneda = "02" Then ' Provision en Dólares Atendida en Dólares
                                    ' Paying side: each transaction figure, dtc included, is the
                                    ' collect-side value times -1.
                                    Fila_Nueva_C!importe = Row_C!importe_saldo_dolares * -1
                                    Fila_Nueva_C!dtc = 0
                                    Fila_Nueva_C!importe_soles = (Row_C!importe_saldo_dolares * Row_C!tipo_cambio) * -1
                                    Fila_Nueva_C!importe_dolares = Row_C!importe_saldo_dolares * -1
                                Else ' Provision en Soles Atendida en Dólares
                                    Fila_Nueva_C!importe = (Row_C!importe_saldo_soles / Row_C!tipo_cambio) * -1
                                    Fila_Nueva_C!dtc = (Format(Row_C!importe_saldo_soles / txtTipoCambio.EditValue, "n") - Format(Row_C!importe_saldo_soles / Row_C!tipo_cambio, "n")) * -1
                                    Fila_Nueva_C!importe_soles = Row_C!importe_saldo_soles * -1
                                    Fila_Nueva_C!importe_dolares = (Row_C!importe_saldo_soles / Row_C!tipo_cambio) * -1
                                End If

                            ElseIf cbMoneda.EditValue = "01" Then

                                If Row_C!codigo_moneda = "01" Then 'Provision en Soles Atendida en Soles
                                    Fila_Nueva_C!importe = Row_C!importe_saldo_soles * -1
                                    Fila_Nueva_C!dtc = 0
                                    Fila_Nueva_C!importe_soles = Row_C!importe_saldo_soles * -1
                                    Fila_Nueva_C!importe_dolares = (Row_C!importe_saldo_soles / Row_C!tipo_cambio) * -1
                                Else ' Provision en Dólares Atendida en Soles
                                    Fila_Nueva_C!importe = (Row_C!importe_saldo_dolares * Row_C!tipo_cambio) * -1
                                    Fila_Nueva_C!dtc = (Format(Row_C!importe_saldo_dolares * txtTipoCambio.EditValue, "n") - Format(Row_C!importe_saldo_dolares * Row_C!tipo_cambio, "n")) * -1
                                    Fila_Nueva_C!importe_soles = (Row_C!importe_saldo_dolares * Row_C!tipo_cambio) * -1
                                    Fila_Nueva_C!importe_dolares = Row_C!importe_saldo_dolares * -1
                                End If

                            End If

                        End If

                        Fila_Nueva_C!no_registrado = "N"
                        Fila_Nueva_C!analitico_contable = Row_C!numero_identidad
                        Fila_Nueva_C!tipo_cambio_original = Row_C!tipo_cambio
                        Fila_Nueva_C!adelanto = "N"
                        Fila_Nueva_C!codigo = ""
                        Fila_Nueva_C!descripcion = ""
                        Fila_Nueva_C!tipo = ""
                        Fila_Nueva_C!idanexo = 0
                        ' The transaction id is stored so that the duplicate check and the next
                        ' dialog's filter can recognise this row.
                        Fila_Nueva_C!idtransaccion = Row_C!idtransaccion
                        Fila_Nueva_C!codigo_banco = ""
                        Fila_Nueva_C!cuenta_banco = ""

                        Fila_Nueva_C!secuencia = 0
                        Fila_Nueva_C!cheque = 0
                        Fila_Nueva_C!cheque_item = 0

                        Fila_Nueva_C!idauditoria_cheque_recibo = 0

                        TB.Rows.Add(Fila_Nueva_C)

                    End If

                Next

            End If
            ' The selection dialog is disposed only after Filas_P and Filas_C have been read,
            ' since the new rows are built from them.
            Frm.Dispose()

        End If
        ' The grid is refreshed in both modes and whatever the dialog result, so TB changes show
        ' up and columns are resized before the labels are recalculated.
        GridView2.RefreshData()
        GridView2.BestFitColumns()
        Actualizar_Labels()
    End Sub


End Class
