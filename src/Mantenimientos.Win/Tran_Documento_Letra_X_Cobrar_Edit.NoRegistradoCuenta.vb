' Adds or rewrites the manual lines (no_registrado 'S') of a bill receivable in the TB detail
' table, through the Tran_Compensacion_No_Registrado dialog, which is told to treat the line as an
' income. No_Registrado(False) builds a new line from the dialog's BE. No_Registrado(True) first
' copies the focused GridView2 row into that BE and, when the dialog is accepted, writes the
' result back over every matching unregistered row. Both paths end by committing TB, refreshing
' the grid and calling Actualizar_Labels. Cambiar_Cuenta_Partida_Concepto is the guarded way into
' editing and lets only unregistered lines reach the dialog.
Imports TelviZo.BusinessEntities
' No_Registrado and the change-line button.
Partial Public Class Tran_Documento_Letra_X_Cobrar_Edit

    Public Sub No_Registrado(ByVal Editar As Boolean)
        Dim frm As New Tran_Compensacion_No_Registrado
        ' The dialog's Anio comes from the year of the bill's emission date, not from today's
        ' date.
        frm.Anio = CDate(deFechaEmision.EditValue).Year

        ' Bills receivable: the line is an income.
        frm.Ingreso_Egreso = "I"

        If Editar = True Then
            ' Edit mode seeds the dialog with the fields of the focused line; cuenta, partida,
            ' centro_costo and codigo_documento are trimmed so padded table values do not reach
            ' the dialog.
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
            frm.BE.Importe = CDec(GridView2.GetFocusedRowCellValue("importe"))
            frm.BE.Adelanto = CStr(GridView2.GetFocusedRowCellValue("adelanto"))
            frm.BE.DH = CStr(GridView2.GetFocusedRowCellValue("dh"))
            frm.BE.IdAnexo = CInt(GridView2.GetFocusedRowCellValue("idanexo"))

            frm.ShowDialog()
            ' Tag "1" is the dialog's accepted result; any other value leaves TB untouched.
            If frm.Tag = "1" Then

                ' The match is on the focused line's item number and only among unregistered
                ' lines, so a registered line with that item is never overwritten; every matching
                ' row gets the same values.
                Dim dato() As DataRow = TB.Select("no_registrado='S' AND item='" & GridView2.GetFocusedRowCellValue("item") & "'")
                For Each row As DataRow In dato
                    row("cuenta") = frm.BE.Cuenta
                    row("partida") = frm.BE.Partida
                    row("codigo_concepto") = frm.BE.Codigo_Concepto
                    row("glosa") = frm.BE.Glosa
                    row("tipo_persona") = frm.BE.Tipo_Persona
                    row("idpersona") = frm.BE.IdPersona
                    row("persona") = frm.BE.Persona
                    row("analitico_contable") = frm.BE.Analitico_Contable
                    ' Exchange rate and currency come from the header, not the dialog, and the
                    ' original rate is set to the same value, so a rewritten line follows the
                    ' bill's current rate.
                    row("tipo_cambio") = txtTipoCambio.EditValue
                    row("codigo_documento") = frm.BE.Codigo_Documento
                    row("documento") = frm.BE.Documento
                    row("doc") = frm.BE.Doc
                    row("codigo_moneda") = cbMoneda.EditValue
                    row("centro_costo") = frm.BE.Centro_Costo
                    row("dh") = frm.BE.DH
                    ' The amount is stored unsigned: any sign typed in the dialog is dropped and
                    ' the side is kept only in dh.
                    row("importe") = Math.Abs(frm.BE.Importe)
                    row("no_registrado") = "S"
                    row("tipo_cambio_original") = txtTipoCambio.EditValue
                    row("adelanto") = frm.BE.Adelanto

                    ' A code "01" amount is already the soles amount and a "02" amount the dollar
                    ' amount; the other is derived with the line's rate. Example: importe 100 in
                    ' "02" at rate 3.5 gives importe_soles 350 and importe_dolares 100; importe
                    ' 350 in "01" at 3.5 gives 350 and 100.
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

                    ' codigo, descripcion and tipo take the first of cuenta, partida and concepto
                    ' that is set: with Cuenta "" and Partida "P1" the line shows P1, the
                    ' partida's name and "PARTIDA"; with both empty it shows the concept code. IIf
                    ' evaluates all its arguments, so every name property is read even when
                    ' unused.
                    row("codigo") = IIf(frm.BE.Cuenta <> "", frm.BE.Cuenta, IIf(frm.BE.Partida <> "", frm.BE.Partida, frm.BE.Codigo_Concepto))
                    row("descripcion") = IIf(frm.BE.Cuenta <> "", frm.BE.Cuenta_Nombre, IIf(frm.BE.Partida <> "", frm.BE.Partida_Nombre, frm.BE.Concepto_Nombre))
                    row("tipo") = IIf(frm.BE.Cuenta <> "", "CUENTA", IIf(frm.BE.Partida <> "", "PARTIDA", "CONCEPTO"))

                    ' There is no exchange difference, because both rates were just set to the
                    ' header rate.
                    row("dtc") = 0.0
                    row("idanexo") = frm.BE.IdAnexo
                    row("total_soles") = row("importe_soles") : row("total_dolares") = row("importe_dolares") : row("analitico") = frm.BE.Analitico_Contable
                    row("anexo") = frm.BE.Anexo
                Next
            End If
        Else
            ' A new line starts with no account, partida or concept, and the dialog is given the
            ' bill's customer as the default person, with person type 1.
            frm.BE.Cuenta = ""
            frm.BE.Partida = ""
            frm.BE.Codigo_Concepto = 0
            frm.Tipo_Persona = 1 ' the customer of the bill
            frm.IdPersona = busAuxiliar.Codigo
            frm.ShowDialog()

            If frm.Tag = "1" Then

                Dim row As DataRow = TB.NewRow
                ' Item numbers follow the row count: with three rows in TB the new line is item 4.
                row("item") = TB.Rows.Count + 1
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
                row("importe") = Math.Abs(frm.BE.Importe)
                row("no_registrado") = "S"
                row("tipo_cambio_original") = txtTipoCambio.EditValue
                row("adelanto") = frm.BE.Adelanto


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
                row("idanexo") = frm.BE.IdAnexo
                row("anexo") = frm.BE.Anexo
                row("total_soles") = row("importe_soles") : row("total_dolares") = row("importe_dolares") : row("analitico") = frm.BE.Analitico_Contable

                ' A new manual line is tied to no transaction and no cheque, so these keys are set
                ' to zero or empty.
                row("idtransaccion") = 0

                'PARA CHEQUES EN CARTERAS
                row("codigo_banco") = ""
                row("cuenta_banco") = ""
                row("secuencia") = 0
                row("cheque") = 0
                row("cheque_item") = 0
                row("idauditoria_cheque_recibo") = 0

                TB.Rows.Add(row)

            End If
        End If

        ' AcceptChanges runs whether or not the dialog was accepted, so TB keeps no pending row
        ' states after this method.
        TB.AcceptChanges()
        GridView2.RefreshData()
        GridView2.BestFitColumns()

        Call Actualizar_Labels()
    End Sub

    Public Sub Cambiar_Cuenta_Partida_Concepto()
        ' Only unregistered lines ("S") can be reopened in the dialog; any other line raises the
        ' alert instead.
        If GridView2.GetFocusedRowCellValue("no_registrado") = "S" Then
            No_Registrado(True)
        Else
            AlertControl1.Show(Me, "Error", "Solo se puede cambiar la cuenta, partida o concepto de una linea no registrada", "error", My.Resources.problema)
        End If
    End Sub

End Class
