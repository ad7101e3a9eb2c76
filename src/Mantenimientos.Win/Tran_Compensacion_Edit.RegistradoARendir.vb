' Lets the user pick registered cheque items for the selected auxiliary and appends them to the TB
' table with the debit/credit side swapped and every amount negated. Only picks not already in TB
' are added. Amounts are converted to the currency chosen in cbMoneda, and the rate difference
' goes in dtc. Once the dialog closes, whether or not anything was picked, the grid and labels are
' refreshed.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraReports.UI
Imports Reportes.Win

Partial Public Class Tran_Compensacion_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Registrado_Arendir()

        Dim pop_reg As New Tran_Chequera_Item_Registrado
        pop_reg.Programa = General.ePrograma.MR_Chequera_Item
        Dim qSql = ""
        ' Doubling single quotes keeps the project code a valid SQL string literal; the clause is
        ' added only while the project picker is visible.
        If busProyecto.Visible Then qSql += "AND e.idproyecto='" & Replace(busProyecto.Codigo, "'", "''") & "' "
        ' Only rows whose liquidation and compensation ids are null or zero are offered.
        pop_reg.Filtro = "ISNULL(a.idliquidacion,'0')=0 AND ISNULL(a.idcompensacion,'0')=0 " & qSql
        pop_reg.IdPersona = busAuxiliar.Codigo
        pop_reg.ShowDialog()
        ' A Tag other than "1" adds nothing, but the refresh below still runs.
        If pop_reg.Tag = "1" Then
            For Each dr As DataRow In pop_reg.Filas
                ' The same cheque item, identified by bank, account, sequence, cheque and item, is
                ' matched only against rows flagged 'N'. This stops the same pick from being added
                ' twice.
                Dim dr_reg() As DataRow = TB.Select("no_registrado='N' AND codigo_banco='" & dr("codigo_banco") & "' AND cuenta_banco='" & dr("cuenta_banco") & "' AND secuencia='" & dr("secuencia") & "' AND cheque='" & dr("cheque") & "' AND cheque_item='" & dr("item") & "'")
                If dr_reg.Length = 0 Then
                    Dim nr As DataRow = TB.NewRow
                    ' Numbering follows the row count, so three existing rows give item 4.
                    nr.Item("item") = TB.Rows.Count + 1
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
                    ' A source row whose dh is neither "D" nor "H" leaves dh unset.
                    If dr.Item("dh") = "D" Then
                        nr.Item("dh") = "H"
                    ElseIf dr.Item("dh") = "H" Then
                        nr.Item("dh") = "D"
                    End If

                    ' When the item currency matches the form currency, the amount is only negated
                    ' and dtc is zero. Otherwise it is converted at the item's own rate.
                    If cbMoneda.EditValue = "02" Then
                        If dr.Item("codigo_moneda") = "02" Then
                            nr.Item("importe") = dr.Item("importe") * -1
                            nr.Item("dtc") = 0.0
                            nr.Item("importe_soles") = (dr.Item("importe") * dr.Item("tipo_cambio")) * -1
                            nr.Item("importe_dolares") = dr.Item("importe") * -1
                        Else
                            nr.Item("importe") = (dr.Item("importe") / dr.Item("tipo_cambio")) * -1
                            ' Each side is rounded by the "n" format before subtracting. With
                            ' importe 350, item rate 3.5 and form rate 3.6: 97.22 minus 100.00
                            ' gives -2.78, and negating that stores 2.78.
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
                            nr.Item("importe") = (dr.Item("importe") * dr.Item("tipo_cambio")) * -1
                            ' With importe 100, item rate 3.5 and form rate 3.6: 360 minus 350
                            ' gives 10, and negating that stores -10.
                            nr.Item("dtc") = (CDbl(Format(dr.Item("importe") * txtTipoCambio.EditValue, "n")) - CDbl(Format(dr.Item("importe") * dr.Item("tipo_cambio"), "n"))) * -1
                            nr.Item("importe_soles") = (dr.Item("importe") * dr.Item("tipo_cambio")) * -1
                            nr.Item("importe_dolares") = dr.Item("importe") * -1
                        End If
                    End If

                    nr.Item("no_registrado") = "N"
                    ' Keeps the item's own rate, because the form rate in txtTipoCambio only feeds
                    ' dtc.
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
        ' Disposed only after Filas has been read.
        pop_reg.Dispose()
        GridView2.RefreshData()
        GridView2.BestFitColumns()
        Actualizar_Labels()
    End Sub

End Class
