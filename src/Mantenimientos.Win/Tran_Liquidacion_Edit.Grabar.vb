' Validates and saves a liquidation, and builds the detail rows it is made of, using the shared
' DataTable TB, the entity BE, the list BE_Prov and the record id _Id_Registro. Grabar checks the
' header, the accounting period, the rows and the zero total, then asks for confirmation. It then
' calls Grabar_Liquidacion to copy the form and TB into BE and its sub-lists, and passes them to
' Liquidacion_BL.Nuevo or Actualiza. Registrado either edits the amount of the focused provision
' row or adds provisions picked in a dialog as new TB rows. Both paths convert between currency
' codes "01" and "02" and record a rate difference in dtc.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration

Partial Public Class Tran_Liquidacion_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Grabar()
        Try

            ' Commits any cell still being edited in the grid to TB, so the checks and the totals
            ' below see the last value typed.
            GridView2.UpdateCurrentRow()
            Actualizar_Labels()

            If Validar_Cabecera() = False Then
                Exit Sub
            End If

            ' CDate throws on an empty date, and the Catch block then shows only the generic
            ' support message.
            Dim _Año As Integer = CDate(deFechaEmision.EditValue).Year
            Dim _Periodo As Integer = CDate(deFechaEmision.EditValue).Month
            ' A result of "S" marks the year and month of the emission date as closed for the book
            ' whose code is read from the app settings.
            If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(_Año, _Periodo, ConfigurationManager.AppSettings("codigo_libro_liquidacion")) = "S" Then
                AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                Exit Sub
            End If

            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Error", "Ingrese los Docs. para realizar la Liquidacion", "error", My.Resources.problema)
                Exit Sub
            Else
                For Each row As DataRow In TB.Rows
                    ' Every detail row needs a nonzero amount, and the first zero row stops the
                    ' save.
                    If row("importe") = 0 Then
                        AlertControl1.Show(Me, "Error", "Ingrese el Importe del Documento a Liquidar", "error", My.Resources.problema)
                        Exit Sub
                    End If
                Next row
            End If

            ' Format "n" rounds the total to two decimals before the comparison, so a leftover
            ' such as 0.004 passes as zero while 0.02 is rejected.
            If Format(txtTotal.EditValue, "n") <> 0 Then
                AlertControl1.Show(Me, "Error", "El Importe Total de la Liquidacion debe ser cero", "error", My.Resources.problema)
                Exit Sub
            End If

            Dim Mensaje As New Mensaje_Confirmacion
            Mensaje.Titulo = "Liquidacion"
            Mensaje.Mensaje = "¿Desea Grabar la Liquidacion?"
            Mensaje.ShowDialog()
            ' Nothing is saved unless the dialog returned Tag "1" and the user answered yes.
            If Mensaje.Tag = "1" Then
                If Mensaje.Respuesta = True Then
                    ' Fills BE, BE_Prov and the other sub-objects before either branch, so Nuevo
                    ' and Actualiza receive the same four objects.
                    Grabar_Liquidacion()
                    'Actualiza, Modoo o Nuevo
                    If _Id_Registro = 0 Then
                        Dim Id_Registro As Integer = Liquidacion_BL.Nuevo(BE, BE_Prov, BE_Vou, BE_CtaBcoMov)
                        ' Nuevo returns the new id, and only a positive value counts as success.
                        If Id_Registro > 0 Then
                            AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la Liquidacion", "Ok", My.Resources.ok)
                            ' Keeping the new id makes a later Grabar on this form take the
                            ' Actualiza branch instead of inserting again.
                            _Id_Registro = Id_Registro
                            Me.Tag = "LIQUIDACION-" & _Id_Registro
                            Inicio()
                        Else
                            AlertControl1.Show(Me, "Error", "No se grabo la Liquidacion", "error", My.Resources.problema)
                        End If
                    Else
                        If Liquidacion_BL.Actualiza(BE, BE_Prov, BE_Vou, BE_CtaBcoMov) Then
                            AlertControl1.Show(Me, "Liquidacion Actualizada", "Se actualizo la Liquidacion", "Ok", My.Resources.ok)
                        Else
                            AlertControl1.Show(Me, "Error", "No se actualizo la Liquidacion", "error", My.Resources.problema)
                        End If
                    End If

                End If
            End If

        Catch ex As Exception
            ' Any exception thrown during validation or saving ends here, with the exception
            ' message passed as the alert's fourth argument.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces BE_Prov with one movement for each TB row that has no_registrado 'N' and
    ''' idprovision &gt; 0. It reads BE.Fecha, BE.Codigo_Moneda and BE.Tipo_Cambio, so those must
    ''' already be set, as Grabar_Liquidacion does before calling it.
    ''' </summary>
    Public Sub Grabar_Movimiento_Provision()
        BE_Prov = New List(Of Provision_BE.MovimientoBE)
        For Each row As DataRow In TB.Select("no_registrado='N' AND idprovision>0")
            Dim bem As New Provision_BE.MovimientoBE
            bem.IdProvision = row("idprovision")
            bem.Codigo_Banco = ""
            bem.Cuenta_Banco = ""
            bem.Secuencia = 0
            bem.Tipo_Pago = "07"
            bem.Cheque = 0
            bem.Fecha = BE.Fecha
            bem.Importe = row("importe")
            ' The row amount is in the liquidation currency and is converted with the row's own
            ' rate. In soles, 350 at rate 3.5 gives 100 dollars; in dollars, 100 at rate 3.5 gives
            ' 350 soles.
            If BE.Codigo_Moneda = "01" Then
                bem.Importe_Soles = row("importe")
                bem.Importe_Dolares = row("importe") / row("tipo_cambio")
                bem.Moneda = "S"
            Else
                bem.Importe_Soles = row("importe") * row("tipo_cambio")
                bem.Importe_Dolares = row("importe")
                bem.Moneda = "$"
            End If

            ' The stored rate is the header rate, even though the conversions above used the row
            ' rate.
            bem.Tipo_Cambio = BE.Tipo_Cambio
            bem.DTC = row("dtc")
            bem.Es_Detraccion = "N"
            BE_Prov.Add(bem)
        Next row
    End Sub

    Public Sub Grabar_Liquidacion()
        BE.IdAuditoria = IdAuditoria
        BE.IdVoucher = IdVoucher
        BE.IdLiquidacion = _Id_Registro
        ' A blank project code is stored as project 0.
        If busProyecto.Codigo = Nothing Then BE.IdProyecto = 0 Else BE.IdProyecto = busProyecto.Codigo

        Actualizar_Labels()

        BE.Importe = txtTotal.EditValue
        BE.Tipo_Cambio = txtTipoCambio.EditValue
        BE.Glosa = txtGlosa.EditValue
        BE.Fecha = deFechaEmision.EditValue

        BE.Tipo_Persona = cbTipoAuxiliar.EditValue
        BE.IdPersona = busAuxiliar.Codigo

        BE.Codigo_Moneda = cbMoneda.EditValue

        ' These run after the header fields are filled because the provision builder reads the
        ' date, currency and rate from BE.
        Grabar_Movimiento_Provision()
        Grabar_Voucher()
        Grabar_Ingreso()

        ' Items are numbered 1 to n in TB order, whatever the row's own liquidacion_item value is.
        Dim Item As Integer = 0
        Dim detalle_List As New List(Of Liquidacion_BE.DetalleBE)
        For Each row As DataRow In TB.Rows
            Item = Item + 1
            Dim bed As New Liquidacion_BE.DetalleBE
            bed.Liquidacion_Item = Item
            bed.Cuenta = Trim(row("cuenta"))
            bed.Partida = Trim(row("partida"))
            bed.Codigo_Concepto = row("codigo_concepto")
            bed.Tipo_Persona = row("tipo_persona")
            bed.IdPersona = row("idpersona")
            bed.Glosa = row("glosa")
            bed.Tipo_Cambio = row("tipo_cambio")
            bed.Codigo_Documento = Trim(row("codigo_documento"))
            bed.Documento = Trim(row("documento"))
            bed.IdProvision = row("idprovision")
            bed.Codigo_Moneda = row("codigo_moneda")
            bed.Centro_Costo = Trim(row("centro_costo"))
            bed.DH = row("dh")
            ' Rounds the amount to two decimals through Format "n", for example 12.3456 becomes
            ' 12.35.
            bed.Importe = Format(row("importe"), "n")
            bed.No_Registrado = row("no_registrado")
            bed.Analitico_Contable = row("analitico_contable")
            bed.DTC = row("dtc")
            bed.Codigo_Banco = Trim(row("codigo_banco"))
            bed.Cuenta_Banco = Trim(row("cuenta_banco"))
            bed.Secuencia = row("secuencia")
            bed.Cheque = row("cheque")
            bed.Item = row("item")
            bed.IdAuditoria_Cheque_Recibo = row("idauditoria_cheque_recibo")
            bed.Ingreso = row("ingreso")
            ' Movimiento is always sent as 0, whatever the row holds.
            bed.Movimiento = 0
            detalle_List.Add(bed)
        Next row
        BE.Detalles = detalle_List
    End Sub
    ''' <summary>
    ''' With Editar True it changes the amount of the focused provision row; with False it opens a
    ''' picker and appends the chosen provisions to TB.
    ''' </summary>
    Public Sub Registrado(ByVal Editar As Boolean)
        If Editar Then
            Dim Mensaje As New Tran_Provision_Registrado_Edit
            Mensaje.IdProvision = GridView2.GetFocusedRowCellValue("idprovision")
            Mensaje.Codigo_Moneda = cbMoneda.EditValue
            Mensaje.Importe_Acuenta = GridView2.GetFocusedRowCellValue("importe")
            Mensaje.ShowDialog()
            If Mensaje.Tag = "1" Then
                ' Only the first pending row with the focused idprovision is updated.
                Dim row_edit() As DataRow = TB.Select("no_registrado='N' AND idprovision='" & GridView2.GetFocusedRowCellValue("idprovision") & "'")
                If row_edit.Length > 0 Then
                    If cbMoneda.EditValue = "02" Then
                        If row_edit(0)("codigo_moneda") = "02" Then
                            row_edit(0)("importe") = Mensaje.Importe_Acuenta
                            row_edit(0)("dtc") = 0
                            row_edit(0)("importe_soles") = Mensaje.Importe_Acuenta * row_edit(0)("tipo_cambio")
                            row_edit(0)("importe_dolares") = Mensaje.Importe_Acuenta
                        Else
                            ' A dollar liquidation with a provision in soles: the amount entered
                            ' in soles is converted at the provision rate. dtc is the gap between
                            ' converting at the header rate and at the provision rate, each
                            ' rounded to two decimals. For 350 soles at 3.6 and 3.5 that is 97.22
                            ' − 100.00 = −2.78.
                            row_edit(0)("importe") = Mensaje.Importe_Acuenta / row_edit(0)("tipo_cambio")
                            row_edit(0)("dtc") = Format(Mensaje.Importe_Acuenta / txtTipoCambio.EditValue, "n") - Format(Mensaje.Importe_Acuenta / row_edit(0)("tipo_cambio"), "n")
                            row_edit(0)("importe_soles") = Mensaje.Importe_Acuenta
                            row_edit(0)("importe_dolares") = Mensaje.Importe_Acuenta / row_edit(0)("tipo_cambio")
                        End If
                    ElseIf cbMoneda.EditValue = "01" Then
                        If row_edit(0)("codigo_moneda") = "01" Then
                            row_edit(0)("importe") = Mensaje.Importe_Acuenta
                            row_edit(0)("dtc") = 0
                            row_edit(0)("importe_soles") = Mensaje.Importe_Acuenta
                            row_edit(0)("importe_dolares") = Mensaje.Importe_Acuenta / row_edit(0)("tipo_cambio")
                        Else
                            ' A soles liquidation with a dollar provision: 100 dollars at a
                            ' provision rate of 3.5 gives an amount of 350. With a header rate of
                            ' 3.6, dtc is 360.00 − 350.00 = 10.00.
                            row_edit(0)("importe") = Mensaje.Importe_Acuenta * row_edit(0)("tipo_cambio")
                            row_edit(0)("dtc") = Format(Mensaje.Importe_Acuenta * txtTipoCambio.EditValue, "n") - Format(Mensaje.Importe_Acuenta * row_edit(0)("tipo_cambio"), "n")
                            row_edit(0)("importe_soles") = Mensaje.Importe_Acuenta * row_edit(0)("tipo_cambio")
                            row_edit(0)("importe_dolares") = Mensaje.Importe_Acuenta
                        End If
                    End If
                    ' Commits the edits in TB and then refreshes the labels with the new amount.
                    TB.AcceptChanges()
                    Actualizar_Labels()
                End If
            End If
            ' The dialog is disposed whether or not the change was confirmed.
            Mensaje.Dispose()
        Else

            Dim Mensaje_ As New Tran_Provision_Registrado
            Mensaje_.Programa = TelviZo.BusinessEntities.General.ePrograma.Liquidacion
            Mensaje_.Fecha = deFechaEmision.EditValue
            ' Excludes provisions already pending in TB so the picker does not offer them again.
            ' Pending ids 5 and 8 produce "AND a.idprovision<>'5' AND a.idprovision<>'8' ".
            Dim r() As DataRow = TB.Select("no_registrado='N'")
            Dim filtro As String = ""
            For Each row_p As DataRow In r
                filtro = filtro & "AND a.idprovision<>'" & row_p("idprovision") & "' "
            Next row_p

            ' The project condition is added only while the project field is visible, with single
            ' quotes in the code doubled.
            If busProyecto.Visible Then
                filtro = filtro & "AND a.idproyecto='" & Replace(busProyecto.Codigo, "'", "''") & "' "
            End If

            ' Auxiliary type 2 limits the list to that person type and passes the selected person.
            ' Both filters drop annulled and cancelled provisions, and a null in those columns
            ' counts as 'N'.
            If cbTipoAuxiliar.EditValue = 2 Then
                Mensaje_.Filtro = "ISNULL(a.anulado,'N')<>'S' AND ISNULL(a.cancelado,'N')<>'S' AND a.tipo_persona='" & cbTipoAuxiliar.EditValue & "' " & filtro
                Mensaje_.IdPersona = busAuxiliar.Codigo
            Else
                Mensaje_.Filtro = "ISNULL(a.anulado,'N')<>'S' AND ISNULL(a.cancelado,'N')<>'S' " & filtro
            End If

            Mensaje_.ShowDialog()
            If Mensaje_.Tag = "1" Then
                For Each row_nuevo As DataRow In Mensaje_.Filas
                    ' A second guard against duplicates: a picked provision already pending in TB
                    ' is skipped.
                    Dim row_emp() As DataRow = TB.Select("no_registrado='N' AND idprovision='" & row_nuevo("idprovision") & "'")
                    If row_emp.Length = 0 Then
                        Dim New_row As DataRow = TB.NewRow
                        ' liquidacion_item is the row's 1-based position when it is added.
                        New_row("liquidacion_item") = TB.Rows.Count + 1
                        New_row("partida") = ""
                        New_row("codigo_concepto") = 0
                        New_row("cuenta") = ""
                        New_row("tipo_persona") = row_nuevo("tipo_persona")
                        New_row("idpersona") = row_nuevo("idpersona")
                        New_row("persona") = row_nuevo("persona")
                        New_row("glosa") = row_nuevo("glosa")
                        New_row("analitico_contable") = row_nuevo("numero_identidad")
                        New_row("tipo_cambio") = row_nuevo("tipo_cambio")
                        New_row("codigo_documento") = row_nuevo("codigo_documento")
                        New_row("documento") = row_nuevo("documento")
                        New_row("doc") = row_nuevo("doc")
                        New_row("idprovision") = row_nuevo("idprovision")
                        New_row("codigo_moneda") = row_nuevo("codigo_moneda")
                        New_row("centro_costo") = ""
                        ' Credit notes are entered on side "H" and all other documents on side
                        ' "D".
                        If row_nuevo("flag_notacredito") = "S" Then
                            New_row("dh") = "H"
                        Else
                            New_row("dh") = "D"
                        End If
                        ' The same four currency cases as the edit path, starting from the
                        ' provision's outstanding balance in soles or dollars. When the currencies
                        ' match, dtc is 0.
                        If cbMoneda.EditValue = "02" Then
                            If row_nuevo("codigo_moneda") = "02" Then
                                New_row("importe") = row_nuevo("saldo_total_dolares")
                                New_row("dtc") = 0
                                New_row("importe_soles") = row_nuevo("saldo_total_dolares") * row_nuevo("tipo_cambio")
                                New_row("importe_dolares") = row_nuevo("saldo_total_dolares")
                            Else
                                New_row("importe") = row_nuevo("saldo_total_soles") / row_nuevo("tipo_cambio")
                                New_row("dtc") = Format(row_nuevo("saldo_total_soles") / txtTipoCambio.EditValue, "n") - Format(row_nuevo("saldo_total_soles") / row_nuevo("tipo_cambio"), "n")
                                New_row("importe_soles") = row_nuevo("saldo_total_soles")
                                New_row("importe_dolares") = row_nuevo("saldo_total_soles") / row_nuevo("tipo_cambio")
                            End If
                        ElseIf cbMoneda.EditValue = "01" Then
                            If row_nuevo("codigo_moneda") = "01" Then
                                New_row("importe") = row_nuevo("saldo_total_soles")
                                New_row("dtc") = 0
                                New_row("importe_soles") = row_nuevo("saldo_total_soles")
                                New_row("importe_dolares") = row_nuevo("saldo_total_soles") / row_nuevo("tipo_cambio")
                            Else
                                New_row("importe") = row_nuevo("saldo_total_dolares") * row_nuevo("tipo_cambio")
                                New_row("dtc") = Format(row_nuevo("saldo_total_dolares") * txtTipoCambio.EditValue, "n") - Format(row_nuevo("saldo_total_dolares") * row_nuevo("tipo_cambio"), "n")
                                New_row("importe_soles") = row_nuevo("saldo_total_dolares") * row_nuevo("tipo_cambio")
                                New_row("importe_dolares") = row_nuevo("saldo_total_dolares")
                            End If
                        End If

                        ' New rows are pending, with no bank or cheque data, so
                        ' Grabar_Movimiento_Provision later turns each one into a provision
                        ' movement.
                        New_row("no_registrado") = "N"
                        New_row("codigo_banco") = ""
                        New_row("cuenta_banco") = ""
                        New_row("secuencia") = 0
                        New_row("cheque") = 0
                        New_row("item") = 0
                        New_row("idauditoria_cheque_recibo") = 0
                        New_row("movimiento") = 0
                        New_row("codigo") = ""
                        New_row("descripcion") = ""
                        New_row("tipo") = ""
                        New_row("ingreso") = "N"
                        TB.Rows.Add(New_row)
                    End If
                Next row_nuevo
            End If
            Mensaje_.Dispose()
        End If

        ' Runs after both paths, even when a dialog was cancelled, so the grid and labels match
        ' TB.
        GridView2.RefreshData()
        GridView2.BestFitColumns()
        Actualizar_Labels()
    End Sub

End Class
