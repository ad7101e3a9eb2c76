' Lets the user pick pending provisions and transactions for the form's TB table, or change the
' amount of one already picked, through the Registrado and Registrado_Edit dialogs. Registrado is
' called with Editar True to rework the row focused in GridView2, or with False to append new
' rows; in both modes the dialog result is used only when its Tag is "1". Each amount is written
' into four columns (importe, dtc, total_soles and total_dolares) according to the document
' currency in cbMoneda and the row's own codigo_moneda. Provision amounts are stored negated,
' while transaction amounts stay positive. Only TB rows with no_registrado='N' take part in
' matching and duplicate checks. The sub ends by refreshing GridView2 and calling
' Actualizar_Labels so the view and totals follow TB.
Imports Utilitarios
Imports Utilitarios.EmailHelper
Imports Utilitarios.ControlesUsuario
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.SisPerfilSistema_Custom
Imports TelviZo.BusinessLogic.TraductorIdiomas_BL

Partial Public Class Tran_Documento_Letra_X_Cobrar_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Editar True edits the focused row in place; False opens the picker and appends the chosen
    ''' items. _Filas holds the TB rows found by each Select and is reused in both modes.
    ''' </summary>
    Sub Registrado(ByVal Editar As Boolean)
        Dim _Filas() As DataRow
        If Editar Then
            Dim _Form As New Registrado_Edit
            _Form.Flag_CxC = True
            ' A positive idprovision takes precedence over idtransaccion: the row is treated as a
            ' receivable provision, otherwise as a cash transaction. If neither id is positive,
            ' IdRegistro and ACuentaSaldo keep the dialog's defaults, and nothing in TB is changed
            ' afterwards because the same tests guard the update.
            If GridView2.GetFocusedRowCellValue("idprovision") > 0 Then
                _Form.IdRegistro = GridView2.GetFocusedRowCellValue("idprovision")
                _Form.ACuentaSaldo = General.eACuentaSaldo.CuentasxCobrar
            ElseIf GridView2.GetFocusedRowCellValue("idtransaccion") > 0 Then
                _Form.IdRegistro = GridView2.GetFocusedRowCellValue("idtransaccion")
                _Form.ACuentaSaldo = General.eACuentaSaldo.Caja
            End If
            ' The dialog gets the amount in the row's own currency: total_soles for "01",
            ' total_dolares for any other code.
            If GridView2.GetFocusedRowCellValue("codigo_moneda") = "01" Then
                _Form.Importe = GridView2.GetFocusedRowCellValue("total_soles")
            Else
                _Form.Importe = GridView2.GetFocusedRowCellValue("total_dolares")
            End If
            ' Provision rows are stored negative in TB, so the sign is flipped to show the dialog
            ' a positive amount, and it is flipped back when the edited value is written. E.g.
            ' total_soles -500 on a "01" provision reaches the dialog as 500.
            If GridView2.GetFocusedRowCellValue("idprovision") > 0 Then
                _Form.Importe = _Form.Importe * -1
            End If
            _Form.ShowDialog()
            ' Tag "1" is the accept signal; any other value, including an unset Tag, leaves TB
            ' untouched.
            If _Form.Tag = "1" Then
                If GridView2.GetFocusedRowCellValue("idprovision") > 0 Then
                    ' Only the first matching pending row is rewritten, even if several TB rows
                    ' share this idprovision.
                    _Filas = TB.Select("no_registrado='N' AND idprovision='" & GridView2.GetFocusedRowCellValue("idprovision") & "'")
                    If _Filas.Length > 0 Then
                        ' Four cases follow, comparing the document currency in cbMoneda with the
                        ' row's codigo_moneda. When they match, dtc is zero. When they differ, the
                        ' amount is converted with the row's tipo_cambio, and dtc records the gap
                        ' against the rate in txtTipoCambio. A cbMoneda value other than "01" or
                        ' "02" leaves the amounts as they were.
                        If cbMoneda.EditValue = "02" Then
                            If _Filas(0).Item("codigo_moneda") = "02" Then
                                _Filas(0).Item("importe") = CDec(_Form.Importe * -1)
                                _Filas(0).Item("dtc") = 0.0
                                _Filas(0).Item("total_soles") = _Form.Importe * _Filas(0).Item("tipo_cambio") * -1
                                _Filas(0).Item("total_dolares") = CDec(_Form.Importe * -1)
                            Else
                                ' Row currency other than "02" on a "02" document: importe divides
                                ' by the row's rate, and dtc compares the two quotients after each
                                ' is rounded by the "n" format. E.g. Importe 1000, txtTipoCambio
                                ' 3.80 and tipo_cambio 3.75, with two-decimal "n": 263.16 minus
                                ' 266.67 is -3.51, stored as 3.51 after the provision sign flip.
                                _Filas(0).Item("importe") = _Form.Importe / _Filas(0).Item("tipo_cambio") * -1
                                _Filas(0).Item("dtc") = CDec(CDbl(Format(_Form.Importe / txtTipoCambio.EditValue, "n")) - CDbl(Format(_Form.Importe / _Filas(0).Item("tipo_cambio"), "n"))) * -1
                                _Filas(0).Item("total_soles") = CDec(_Form.Importe * -1)
                                _Filas(0).Item("total_dolares") = _Form.Importe / _Filas(0).Item("tipo_cambio") * -1
                            End If
                        ElseIf cbMoneda.EditValue = "01" Then
                            If _Filas(0).Item("codigo_moneda") = "01" Then
                                _Filas(0).Item("importe") = CDec(_Form.Importe * -1)
                                _Filas(0).Item("dtc") = 0.0
                                _Filas(0).Item("total_soles") = CDec(_Form.Importe * -1)
                                _Filas(0).Item("total_dolares") = _Form.Importe / _Filas(0).Item("tipo_cambio") * -1
                            Else
                                ' Row currency other than "01" on a "01" document: importe
                                ' multiplies by the row's rate, and dtc is the rounded product at
                                ' txtTipoCambio minus the rounded product at tipo_cambio, negated
                                ' for the provision.
                                _Filas(0).Item("importe") = _Form.Importe * _Filas(0).Item("tipo_cambio") * -1
                                _Filas(0).Item("dtc") = CDec(CDbl(Format(_Form.Importe * txtTipoCambio.EditValue, "n")) - CDbl(Format(_Form.Importe * _Filas(0).Item("tipo_cambio"), "n"))) * -1
                                _Filas(0).Item("total_soles") = _Form.Importe * _Filas(0).Item("tipo_cambio") * -1
                                _Filas(0).Item("total_dolares") = CDec(_Form.Importe * -1)
                            End If
                        End If
                        ' AcceptChanges marks every TB row Unchanged, so this edit is not kept as
                        ' a pending row change. Actualizar_Labels then recomputes the displayed
                        ' totals.
                        TB.AcceptChanges()
                        Call Actualizar_Labels()
                    End If
                ElseIf GridView2.GetFocusedRowCellValue("idtransaccion") > 0 Then
                    ' Transaction rows use the same four-way conversion as provisions but keep the
                    ' dialog amount positive, with no sign flip.
                    _Filas = TB.Select("no_registrado='N' AND idtransaccion='" & GridView2.GetFocusedRowCellValue("idtransaccion") & "'")
                    If _Filas.Length > 0 Then
                        If cbMoneda.EditValue = "02" Then
                            If _Filas(0).Item("codigo_moneda") = "02" Then
                                _Filas(0).Item("importe") = CDec(_Form.Importe)
                                _Filas(0).Item("dtc") = 0.0
                                _Filas(0).Item("total_soles") = _Form.Importe * _Filas(0).Item("tipo_cambio")
                                _Filas(0).Item("total_dolares") = CDec(_Form.Importe)
                            Else
                                _Filas(0).Item("importe") = _Form.Importe / _Filas(0).Item("tipo_cambio")
                                ' E.g. Importe 380, txtTipoCambio 3.75 and tipo_cambio 3.80:
                                ' 101.33 minus 100.00 makes dtc 1.33, while importe and
                                ' total_dolares become 100.
                                _Filas(0).Item("dtc") = CDec(CDbl(Format(_Form.Importe / txtTipoCambio.EditValue, "n")) - CDbl(Format(_Form.Importe / _Filas(0).Item("tipo_cambio"), "n")))
                                _Filas(0).Item("total_soles") = CDec(_Form.Importe)
                                _Filas(0).Item("total_dolares") = _Form.Importe / _Filas(0).Item("tipo_cambio")
                            End If
                        ElseIf cbMoneda.EditValue = "01" Then
                            If _Filas(0).Item("codigo_moneda") = "01" Then
                                _Filas(0).Item("importe") = CDec(_Form.Importe)
                                _Filas(0).Item("dtc") = 0.0
                                _Filas(0).Item("total_soles") = CDec(_Form.Importe)
                                _Filas(0).Item("total_dolares") = _Form.Importe / _Filas(0).Item("tipo_cambio")
                            Else
                                _Filas(0).Item("importe") = _Form.Importe * _Filas(0).Item("tipo_cambio")
                                _Filas(0).Item("dtc") = CDec(CDbl(Format(_Form.Importe * txtTipoCambio.EditValue, "n")) - CDbl(Format(_Form.Importe * _Filas(0).Item("tipo_cambio"), "n")))
                                _Filas(0).Item("total_soles") = _Form.Importe * _Filas(0).Item("tipo_cambio")
                                _Filas(0).Item("total_dolares") = CDec(_Form.Importe)
                            End If
                        End If
                        TB.AcceptChanges()
                        Call Actualizar_Labels()
                    End If
                End If
            End If
            _Form.Dispose()
        Else
            Dim _Form As New Registrado
            _Form.Flag_CxC = True
            ' Pending rows already in TB become exclusion clauses so the picker does not offer
            ' them again. A transaction row contributes idprovision 0 and a provision row
            ' contributes idtransaccion 0, so both clauses grow by one term per row.
            Dim _Filas1() As DataRow = TB.Select("no_registrado='N'")
            Dim _CadenaP As String = ""
            Dim _CadenaC As String = ""
            For Each _Fila As DataRow In _Filas1
                _CadenaP = _CadenaP & "AND a.idprovision<>'" & _Fila("idprovision") & "' "
                _CadenaC = _CadenaC & "AND a.idtransaccion<>'" & _Fila("idtransaccion") & "' "
            Next
            _Form.Codigo_Moneda = cbMoneda.EditValue
            _Form.ACuentaSaldo = General.eACuentaSaldo.Ninguna
            ' Provisions offered must not be annulled or cancelled, with a missing flag counted as
            ' 'N', must have tipo_persona 2, and must not already be in TB.
            _Form.Filtro_P = "ISNULL(a.anulado,'N')<>'S' AND ISNULL(a.cancelado,'N')<>'S' AND a.tipo_persona=2 " & _CadenaP
            ' Transactions offered exclude codigo_estado '05' and '12' as well as those already in
            ' TB.
            _Form.Filtro_C = "a.codigo_estado<>'05' AND a.codigo_estado<>'12' " & _CadenaC
            ' The picker is limited to the person chosen in busAuxiliar and receives the document
            ' currency.
            _Form.IdPersona = busAuxiliar.Codigo
            _Form.ShowDialog()
            If _Form.Tag = "1" Then
                ' Selected transactions come back in Filas_C. Each is added only if no pending TB
                ' row has its idtransaccion, so picking the same item twice adds it once.
                For Each _Fila As DataRow In _Form.Filas_C
                    _Filas = TB.Select("no_registrado='N' AND idtransaccion='" & _Fila.Item("idtransaccion") & "'")
                    If _Filas.Length = 0 Then
                        Dim _Row As DataRow = TB.NewRow
                        ' secuencia is the current TB row count plus one, taken before the Add, so
                        ' rows appended in one pass are numbered consecutively.
                        _Row("secuencia") = TB.Rows.Count + 1
                        _Row("partida") = ""
                        _Row("codigo_concepto") = 0
                        _Row("cuenta") = ""
                        _Row("tipo_persona") = _Fila.Item("tipo_persona")
                        _Row("idpersona") = _Fila.Item("idpersona")
                        _Row("persona") = _Fila.Item("persona")
                        _Row("glosa") = _Fila.Item("glosa")
                        _Row("tipo_cambio") = _Fila.Item("tipo_cambio")
                        _Row("codigo_documento") = _Fila.Item("codigo_documento")
                        _Row("documento") = _Fila.Item("documento")
                        _Row("doc") = _Fila.Item("doc")
                        _Row("idprovision") = 0
                        _Row("codigo_moneda") = _Fila.Item("codigo_moneda")
                        _Row("centro_costo") = ""
                        ' Transactions go to side H unless flagged as a credit note, which goes to
                        ' D; provisions further down use the opposite mapping.
                        If _Fila.Item("flag_notacredito") = "S" Then
                            _Row.Item("dh") = "D"
                        Else
                            _Row.Item("dh") = "H"
                        End If
                        ' Transaction amounts come from the pending balance columns and stay
                        ' positive. E.g. cbMoneda "02" with a "02" row whose
                        ' importe_saldo_total_dolares is 100 and tipo_cambio 3.75 gives importe
                        ' 100, dtc 0, total_soles 375 and total_dolares 100.
                        If cbMoneda.EditValue = "02" Then
                            If _Fila.Item("codigo_moneda") = "02" Then
                                _Row.Item("importe") = _Fila.Item("importe_saldo_total_dolares")
                                _Row("dtc") = 0.0
                                _Row.Item("total_soles") = _Fila.Item("importe_saldo_total_dolares") * _Fila.Item("tipo_cambio")
                                _Row.Item("total_dolares") = _Fila.Item("importe_saldo_total_dolares")
                            Else
                                _Row.Item("importe") = _Fila.Item("importe_saldo_total_soles") / _Fila.Item("tipo_cambio")
                                _Row("dtc") = CDec(CDbl(Format(_Fila.Item("importe_saldo_total_soles") / txtTipoCambio.EditValue, "n")) - CDbl(Format(_Fila.Item("importe_saldo_total_soles") / _Fila.Item("tipo_cambio"), "n")))
                                _Row.Item("total_soles") = _Fila.Item("importe_saldo_total_soles")
                                _Row.Item("total_dolares") = _Fila.Item("importe_saldo_total_soles") / _Fila.Item("tipo_cambio")
                            End If
                        ElseIf cbMoneda.EditValue = "01" Then
                            If _Fila.Item("codigo_moneda") = "01" Then
                                _Row.Item("importe") = _Fila.Item("importe_saldo_total_soles")
                                _Row("dtc") = 0.0
                                _Row.Item("total_soles") = _Fila.Item("importe_saldo_total_soles")
                                _Row.Item("total_dolares") = _Fila.Item("importe_saldo_total_soles") / _Fila.Item("tipo_cambio")
                            Else
                                _Row.Item("importe") = _Fila.Item("importe_saldo_total_dolares") * _Fila.Item("tipo_cambio")
                                _Row("dtc") = CDec(CDbl(Format(_Fila.Item("importe_saldo_total_dolares") * txtTipoCambio.EditValue, "n")) - CDbl(Format(_Fila.Item("importe_saldo_total_dolares") * _Fila.Item("tipo_cambio"), "n")))
                                _Row.Item("total_soles") = _Fila.Item("importe_saldo_total_dolares") * _Fila.Item("tipo_cambio")
                                _Row.Item("total_dolares") = _Fila.Item("importe_saldo_total_dolares")
                            End If
                        End If
                        ' Fields with no source in a transaction are set to empty strings or zero.
                        ' Because idprovision is 0, edit mode later treats this row as a
                        ' transaction.
                        _Row("no_registrado") = "N"
                        _Row("analitico") = _Fila.Item("numero_identidad")
                        _Row("codigo") = ""
                        _Row("descripcion") = ""
                        _Row("tipo") = ""
                        _Row("idanexo") = 0
                        _Row("anexo") = ""
                        _Row("fecha_emision") = _Fila.Item("fecha_documento")
                        _Row.Item("idtransaccion") = _Fila.Item("idtransaccion")
                        _Row.Item("idproyecto") = _Fila.Item("idproyecto")
                        _Row.Item("proyecto") = _Fila.Item("proyecto")
                        _Row("area_trabajo") = 0
                        _Row("area_trabajo_nombre") = ""
                        _Row("area_trabajo_gasto_aprobacion") = 0
                        _Row("area_trabajo_gasto_aprobacion_nombre") = ""
                        _Row("codigo_usuario_gasto_aprobacion") = ""
                        ' This mode never calls AcceptChanges, so rows added here keep the Added
                        ' row state.
                        TB.Rows.Add(_Row)
                    End If
                Next
                ' Selected provisions come back in Filas_P and are skipped when a pending TB row
                ' already has their idprovision.
                For Each _Fila As DataRow In _Form.Filas_P
                    _Filas = TB.Select("no_registrado='N' AND idprovision='" & _Fila.Item("idprovision") & "'")
                    If _Filas.Length = 0 Then
                        ' A provision flagged flag_arendir_adelanto expands into one TB row per
                        ' detail line from Provision_BL.Listar_Todos_Detalles. Each row copies
                        ' that line's account, concept, cost centre, annex and work-area fields.
                        If _Fila.Item("flag_arendir_adelanto") = "S" Then
                            Dim _Tabla As New DataTable
                            _Tabla = Provision_BL.Listar_Todos_Detalles(_Fila.Item("idprovision"))
                            For Each _Fila2 As DataRow In _Tabla.Rows
                                Dim _Row As DataRow = TB.NewRow
                                _Row("secuencia") = TB.Rows.Count + 1
                                _Row("partida") = _Fila2.Item("partida")
                                _Row("codigo_concepto") = _Fila2.Item("codigo_concepto")
                                _Row("cuenta") = _Fila2.Item("cuenta")
                                _Row("tipo_persona") = _Fila2.Item("tipo_persona")
                                _Row("idpersona") = _Fila2.Item("idpersona")
                                _Row("persona") = _Fila2.Item("persona")
                                _Row("glosa") = _Fila2.Item("glosa")
                                _Row("tipo_cambio") = _Fila2.Item("tipo_cambio")
                                _Row("codigo_documento") = _Fila2.Item("codigo_documento")
                                _Row("documento") = _Fila2.Item("documento")
                                _Row("doc") = _Fila2.Item("doc")
                                ' Every detail row carries the header's idprovision, so the
                                ' duplicate check above blocks the whole provision on a later
                                ' pick.
                                _Row("idprovision") = _Fila.Item("idprovision")
                                _Row("codigo_moneda") = _Fila2.Item("codigo_moneda")
                                _Row("centro_costo") = _Fila2.Item("centro_costo")
                                ' The detail's side is reversed; a dh other than D or H leaves the
                                ' new row's dh unset.
                                If _Fila2.Item("dh") = "D" Then
                                    _Row.Item("dh") = "H"
                                ElseIf _Fila2.Item("dh") = "H" Then
                                    _Row.Item("dh") = "D"
                                End If
                                If cbMoneda.EditValue = "02" Then
                                    ' The branch follows the header's codigo_moneda, and the
                                    ' amount is the header's saldo converted with the detail
                                    ' line's tipo_cambio. Every detail row therefore gets the
                                    ' header's full balance, negated like other provision rows.
                                    If _Fila.Item("codigo_moneda") = "02" Then
                                        _Row.Item("importe") = _Fila.Item("saldo_total_dolares") * -1
                                        _Row("dtc") = 0.0
                                        _Row.Item("total_soles") = _Fila.Item("saldo_total_dolares") * _Fila2.Item("tipo_cambio") * -1
                                        _Row.Item("total_dolares") = _Fila.Item("saldo_total_dolares") * -1
                                    Else
                                        _Row.Item("importe") = _Fila.Item("saldo_total_soles") / _Fila2.Item("tipo_cambio") * -1
                                        _Row("dtc") = CDec(CDbl(Format(_Fila.Item("saldo_total_soles") / txtTipoCambio.EditValue, "n")) - CDbl(Format(_Fila.Item("saldo_total_soles") / _Fila2.Item("tipo_cambio"), "n"))) * -1
                                        _Row.Item("total_soles") = _Fila.Item("saldo_total_soles") * -1
                                        _Row.Item("total_dolares") = _Fila.Item("saldo_total_soles") / _Fila2.Item("tipo_cambio") * -1
                                    End If
                                ElseIf cbMoneda.EditValue = "01" Then
                                    If _Fila.Item("codigo_moneda") = "01" Then
                                        _Row.Item("importe") = _Fila.Item("saldo_total_soles") * -1
                                        _Row("dtc") = 0.0
                                        _Row.Item("total_soles") = _Fila.Item("saldo_total_soles") * -1
                                        _Row.Item("total_dolares") = _Fila.Item("saldo_total_soles") / _Fila2.Item("tipo_cambio") * -1
                                    Else
                                        _Row.Item("importe") = _Fila.Item("saldo_total_dolares") * _Fila2.Item("tipo_cambio") * -1
                                        _Row("dtc") = CDec(CDbl(Format(_Fila.Item("saldo_total_dolares") * txtTipoCambio.EditValue, "n")) - CDbl(Format(_Fila.Item("saldo_total_dolares") * _Fila2.Item("tipo_cambio"), "n"))) * -1
                                        _Row.Item("total_soles") = _Fila.Item("saldo_total_dolares") * _Fila2.Item("tipo_cambio") * -1
                                        _Row.Item("total_dolares") = _Fila.Item("saldo_total_dolares") * -1
                                    End If
                                End If
                                _Row("no_registrado") = "N"
                                _Row("analitico") = _Fila2.Item("analitico_contable")
                                _Row("codigo") = _Fila2.Item("codigo")
                                _Row("descripcion") = _Fila2.Item("descripcion")
                                _Row("tipo") = _Fila2.Item("tipo")
                                _Row("idanexo") = _Fila2.Item("idanexo")
                                _Row("anexo") = _Fila2.Item("anexo")
                                _Row("fecha_emision") = _Fila.Item("fecha")
                                _Row.Item("idtransaccion") = 0
                                _Row.Item("idproyecto") = _Fila.Item("idproyecto")
                                _Row.Item("proyecto") = _Fila.Item("proyecto")
                                _Row("area_trabajo") = _Fila2.Item("area_trabajo")
                                _Row("area_trabajo_nombre") = _Fila2.Item("area_trabajo_nombre")
                                _Row("area_trabajo_gasto_aprobacion") = _Fila2.Item("area_trabajo_gasto_aprobacion")
                                _Row("area_trabajo_gasto_aprobacion_nombre") = _Fila2.Item("area_trabajo_gasto_aprobacion_nombre")
                                _Row("codigo_usuario_gasto_aprobacion") = _Fila2.Item("codigo_usuario_gasto_aprobacion")
                                TB.Rows.Add(_Row)
                            Next
                        Else
                            ' A provision without the flag becomes a single row built from the
                            ' header. It mirrors the transaction row, but with idtransaccion 0 and
                            ' a negative amount.
                            Dim _Row As DataRow = TB.NewRow
                            _Row("secuencia") = TB.Rows.Count + 1
                            _Row("partida") = ""
                            _Row("codigo_concepto") = 0
                            _Row("cuenta") = ""
                            _Row("tipo_persona") = _Fila.Item("tipo_persona")
                            _Row("idpersona") = _Fila.Item("idpersona")
                            _Row("persona") = _Fila.Item("persona")
                            _Row("glosa") = _Fila.Item("glosa")
                            _Row("tipo_cambio") = _Fila.Item("tipo_cambio")
                            _Row("codigo_documento") = _Fila.Item("codigo_documento")
                            _Row("documento") = _Fila.Item("documento")
                            _Row("doc") = _Fila.Item("doc")
                            _Row("idprovision") = _Fila.Item("idprovision")
                            _Row("codigo_moneda") = _Fila.Item("codigo_moneda")
                            _Row("centro_costo") = ""
                            ' Credit-note provisions go to H and all others to D, the reverse of
                            ' the transaction rule.
                            If _Fila.Item("flag_notacredito") = "S" Then
                                _Row.Item("dh") = "H"
                            Else
                                _Row.Item("dh") = "D"
                            End If
                            If cbMoneda.EditValue = "02" Then
                                If _Fila.Item("codigo_moneda") = "02" Then
                                    _Row.Item("importe") = _Fila.Item("saldo_total_dolares") * -1
                                    _Row("dtc") = 0.0
                                    _Row.Item("total_soles") = _Fila.Item("saldo_total_dolares") * _Fila.Item("tipo_cambio") * -1
                                    _Row.Item("total_dolares") = _Fila.Item("saldo_total_dolares") * -1
                                Else
                                    _Row.Item("importe") = _Fila.Item("saldo_total_soles") / _Fila.Item("tipo_cambio") * -1
                                    _Row("dtc") = CDec(CDbl(Format(_Fila.Item("saldo_total_soles") / txtTipoCambio.EditValue, "n")) - CDbl(Format(_Fila.Item("saldo_total_soles") / _Fila.Item("tipo_cambio"), "n"))) * -1
                                    _Row.Item("total_soles") = _Fila.Item("saldo_total_soles") * -1
                                    _Row.Item("total_dolares") = _Fila.Item("saldo_total_soles") / _Fila.Item("tipo_cambio") * -1
                                End If
                            ElseIf cbMoneda.EditValue = "01" Then
                                If _Fila.Item("codigo_moneda") = "01" Then
                                    _Row.Item("importe") = _Fila.Item("saldo_total_soles") * -1
                                    _Row("dtc") = 0.0
                                    _Row.Item("total_soles") = _Fila.Item("saldo_total_soles") * -1
                                    _Row.Item("total_dolares") = _Fila.Item("saldo_total_soles") / _Fila.Item("tipo_cambio") * -1
                                Else
                                    ' E.g. cbMoneda "01" with a "02" provision whose
                                    ' saldo_total_dolares is 200, tipo_cambio 3.70 and
                                    ' txtTipoCambio 3.75 gives importe -740, dtc (750.00 - 740.00)
                                    ' * -1 = -10, total_soles -740 and total_dolares -200.
                                    _Row.Item("importe") = _Fila.Item("saldo_total_dolares") * _Fila.Item("tipo_cambio") * -1
                                    _Row("dtc") = CDec(CDbl(Format(_Fila.Item("saldo_total_dolares") * txtTipoCambio.EditValue, "n")) - CDbl(Format(_Fila.Item("saldo_total_dolares") * _Fila.Item("tipo_cambio"), "n"))) * -1
                                    _Row.Item("total_soles") = _Fila.Item("saldo_total_dolares") * _Fila.Item("tipo_cambio") * -1
                                    _Row.Item("total_dolares") = _Fila.Item("saldo_total_dolares") * -1
                                End If
                            End If
                            _Row("no_registrado") = "N"
                            _Row("analitico") = _Fila.Item("numero_identidad")
                            _Row("codigo") = ""
                            _Row("descripcion") = ""
                            _Row("tipo") = ""
                            _Row("idanexo") = 0
                            _Row("anexo") = ""
                            ' Provisions take fecha_emision from fecha, while transactions use
                            ' fecha_documento.
                            _Row("fecha_emision") = _Fila.Item("fecha")
                            _Row.Item("idtransaccion") = 0
                            _Row.Item("idproyecto") = _Fila.Item("idproyecto")
                            _Row.Item("proyecto") = _Fila.Item("proyecto")
                            _Row("area_trabajo") = 0
                            _Row("area_trabajo_nombre") = ""
                            _Row("area_trabajo_gasto_aprobacion") = 0
                            _Row("area_trabajo_gasto_aprobacion_nombre") = ""
                            _Row("codigo_usuario_gasto_aprobacion") = ""
                            TB.Rows.Add(_Row)
                        End If
                    End If
                Next
            End If
            _Form.Dispose()
        End If
        ' This runs after either mode, even when a dialog was cancelled, so the grid redraws from
        ' TB, columns refit and labels recompute. In edit mode, Actualizar_Labels can therefore
        ' run twice.
        GridView2.RefreshData()
        GridView2.BestFitColumns()
        Call Actualizar_Labels()
    End Sub

End Class
