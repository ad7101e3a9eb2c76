' Loads and saves a transfer between two bank accounts in an edit form. Inicio fills both account
' lookups from one shared table, then either sets defaults for a new record or reloads the record
' in _Id_Registro and disables saving when its accounting period is closed. Grabar checks the
' closed period and Validar, asks for confirmation, then calls Grabar_Transferencia.
' Grabar_Transferencia copies the form into BE, works out the destination amount, and builds the
' income movement, the expense movement and the voucher. The business layer then inserts or
' updates all of them together. After an insert, the new id is kept and Inicio runs again, so the
' form switches to edit mode.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System
Imports System.Configuration

Partial Public Class Tran_Transferencia_Banco_Edit
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Prepares the form for either mode. It is called again by Grabar after a successful insert,
    ''' so it must work on a form that already has values.
    ''' </summary>
    Public Sub Inicio()
        Try

            Valida_Usuario()


            ' Both lookups share this one table, so an "indice" value means the same row for
            ' origin and destination. Grabar_Transferencia also reads this table to turn a
            ' selection back into bank, account and currency codes.
            TB_Banco_Cuenta = Cuenta_Banco_BL.Lista_CB("")

            cbBancoCuenta_Origen.Properties.DataSource = TB_Banco_Cuenta
            cbBancoCuenta_Destino.Properties.DataSource = TB_Banco_Cuenta

            ' An id of 0 means a new transfer. Print and voucher view stay disabled because
            ' nothing has been saved yet.
            If _Id_Registro = 0 Then ' /Nuevo registro

                btnImprimir.Enabled = False
                btnVerAsiento.Enabled = False

                ' Both lookups start on the first row, so origin and destination begin as the same
                ' account until the user changes one.
                cbBancoCuenta_Origen.ItemIndex = 0
                cbBancoCuenta_Destino.ItemIndex = 0

                ' The working period is _Anio/_Mes. The current date is used only when that period
                ' is the current month; otherwise the default is the period's last day.
                If Now.Year = _Anio And Now.Month = _Mes Then
                    deFecha.EditValue = Now
                Else
                    ' Day 0 of the following month rolls back to the last day of _Mes. For
                    ' example, with _Mes = 4, DateSerial(_Anio, 5, 0).Day is 30. With _Mes = 12,
                    ' month 13 rolls into the next year, and day 0 gives the 31st.
                    deFecha.EditValue = New Date(_Anio, _Mes, DateSerial(_Anio, _Mes + 1, 0).Day)
                End If
                lbMarca.Caption = "Transferencia"
                Me.Text = "Transferencia"

            Else
                btnImprimir.Enabled = True
                btnVerAsiento.Enabled = True
                ' The date cannot be changed on an existing transfer, so the closed-period check
                ' below stays tied to the saved date.
                deFecha.Enabled = False

                BE = Transferencia_Banco_BL.Obtener(_Id_Registro)


                ' These ids are kept in form fields so that Grabar_Transferencia writes them back
                ' into BE on update.
                IdVoucher = BE.IdVoucher
                IdAuditoria = BE.IdAuditoria


                Dim dr As DataRow()


                ' The stored bank and account codes are turned back into a lookup row. Only the
                ' first match is used. If nothing matches, the lookup keeps its earlier value.
                dr = TB_Banco_Cuenta.Select("codigo_banco='" & BE.Codigo_Banco_Origen & "' AND cuenta_banco='" & BE.Cuenta_Banco_Origen & "'")
                For Each d As DataRow In dr
                    cbBancoCuenta_Origen.EditValue = d("indice")
                    Exit For
                Next


                dr = TB_Banco_Cuenta.Select("codigo_banco='" & BE.Codigo_Banco_Destino & "' AND cuenta_banco='" & BE.Cuenta_Banco_Destino & "'")
                For Each d As DataRow In dr
                    cbBancoCuenta_Destino.EditValue = d("indice")
                    Exit For
                Next


                deFecha.EditValue = BE.Fecha
                txtTipoCambio.EditValue = BE.Tipo_Cambio
                txtImporte.EditValue = BE.Importe
                txtGlosa.EditValue = BE.Glosa
                busDocumento.Codigo = BE.Codigo_Documento
                txtDocumento.EditValue = BE.Documento


                ' The voucher number is padded to four digits; for example, 7 is shown as "0007".
                Me.lbMarca.Caption = "Transferencia (# " & Voucher_BL.Obtener_Voucher(IdVoucher).ToString("0000") & ")"
                Me.Text = "Transferencia (# " & Voucher_BL.Obtener_Voucher(IdVoucher).ToString("0000") & ")"

                ' A period counts as closed when the business layer returns "S" for the record's
                ' year, month and the configured book code. The record is still shown, but it
                ' cannot be saved.
                If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(Me.deFecha.EditValue).Year, CDate(Me.deFecha.EditValue).Month, ConfigurationManager.AppSettings("codigo_libro_transferencia")) = "S" Then
                    Me.Text = Me.Text & " - Periodo Cerrado"
                    btnGrabar.Enabled = False
                End If


            End If


            cbBancoCuenta_Origen.Focus()
        Catch ex As Exception
            ' Any failure while loading is shown as an alert instead of being rethrown, so the
            ' form stays open with whatever had loaded.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Grabar()
        Try


            ' The check is repeated here because a new record's date can still be edited after
            ' Inicio.
            If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(Me.deFecha.EditValue).Year, CDate(Me.deFecha.EditValue).Month, ConfigurationManager.AppSettings("codigo_libro_transferencia")) = "S" Then
                Me.AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                Exit Sub
            End If


            If Not Validar() Then Exit Sub

            Dim F As Mensaje_Confirmacion
            Dim Rpta As Integer

            F = New Mensaje_Confirmacion
            F.Titulo = "Transferencia"
            F.Mensaje = "¿Desea Grabar la Transferencia"
            F.ShowDialog()

            ' Saving goes ahead only when the dialog sets Tag to "1" and Respuesta is True. Any
            ' other way of closing the dialog leaves everything unchanged.
            If F.Tag = "1" Then
                If F.Respuesta = True Then

                    ' Must run before Nuevo or Actualiza, since it fills BE, both movement
                    ' entities and the voucher from the current form values.
                    Grabar_Transferencia()


                    If (_Id_Registro = 0) Then
                        ' Nuevo returns the new transfer id; a value of 0 or less is treated as
                        ' failure.
                        Rpta = Transferencia_Banco_BL.Nuevo(BE, BE_Mov_Cta_Bco_I, BE_Mov_Cta_Bco_E, BE_Vou)
                        If Rpta > 0 Then
                            Me.AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la Transferencia", "Ok", My.Resources.ok)
                            ' Storing the id makes a later Grabar call Actualiza instead of
                            ' inserting a second copy.
                            _Id_Registro = Rpta

                            If _Padre.Visible Then _Padre.Actualizar()

                            ' Reloads the saved record, which enables print and voucher view,
                            ' locks the date and shows the voucher number.
                            Inicio()
                        Else
                            Me.AlertControl1.Show(Me, "Error", "No se grabo la Transferencia", "error", My.Resources.problema)
                        End If
                    Else
                        If Transferencia_Banco_BL.Actualiza(BE, BE_Mov_Cta_Bco_I, BE_Mov_Cta_Bco_E, BE_Vou) Then
                            Me.AlertControl1.Show(Me, "Actualizado", "Se actualizo la Transferencia", "Ok", My.Resources.ok)

                            If _Padre.Visible Then _Padre.Actualizar()

                        Else
                            Me.AlertControl1.Show(Me, "Error", "No se actualizo la Transferencia", "error", My.Resources.problema)
                        End If

                    End If

                End If
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Grabar_Transferencia()

        BE.IdAuditoria = IdAuditoria
        BE.IdVoucher = IdVoucher

        ' For a new transfer this is still 0; the id comes back from Nuevo.
        BE.Codigo_Transferencia = _Id_Registro
        BE.Fecha = deFecha.EditValue
        BE.Tipo_Cambio = txtTipoCambio.EditValue
        BE.Glosa = txtGlosa.EditValue


        ' An empty document code is stored as an empty string instead of Nothing. The same rule is
        ' repeated in both movement builders.
        If busDocumento.Codigo = Nothing Then
            BE.Codigo_Documento = ""
        Else
            BE.Codigo_Documento = busDocumento.Codigo
        End If

        BE.Documento = txtDocumento.EditValue


        Dim dr As DataRow()


        ' There is no Exit For, so if several rows share an indice the last one wins. If none
        ' match, BE keeps the values it already had.
        dr = TB_Banco_Cuenta.Select("indice='" & cbBancoCuenta_Origen.EditValue & "'")
        For Each d As DataRow In dr
            BE.Codigo_Banco_Origen = d("codigo_banco")
            BE.Cuenta_Banco_Origen = d("cuenta_banco")
            BE.Codigo_Moneda = d("codigo_moneda")
        Next


        dr = TB_Banco_Cuenta.Select("indice='" & cbBancoCuenta_Destino.EditValue & "'")
        For Each d As DataRow In dr
            BE.Codigo_Banco_Destino = d("codigo_banco")
            BE.Cuenta_Banco_Destino = d("cuenta_banco")
            BE.Codigo_Moneda_Destino = d("codigo_moneda")
        Next


        ' Format "n" produces a display string with two decimals and group separators. It is
        ' converted back on assignment, so the amount is rounded to two decimals.
        BE.Importe = Format(txtImporte.EditValue, "n")

        ' A different destination currency is converted with the form's exchange rate. For origin
        ' "02", 100 at rate 3.5 gives 350.00. For origin "01", 350 at rate 3.5 gives 100.00. If
        ' the origin code is neither, Importe_Destino keeps its previous value.
        If BE.Codigo_Moneda = "02" Then
            If BE.Codigo_Moneda_Destino = "02" Then
                BE.Importe_Destino = Format(txtImporte.EditValue, "n")
            Else
                BE.Importe_Destino = Format(txtImporte.EditValue * txtTipoCambio.EditValue, "n")
            End If
        ElseIf BE.Codigo_Moneda = "01" Then
            If BE.Codigo_Moneda_Destino = "01" Then
                BE.Importe_Destino = Format(txtImporte.EditValue, "n")
            Else
                BE.Importe_Destino = Format(txtImporte.EditValue / txtTipoCambio.EditValue, "n")
            End If
        End If


        ' This order matters. The income movement reads Importe_Destino and the expense movement
        ' reads Importe, so both must run after the amounts are set.
        Grabar_Movimiento_Cuenta_Banco_Ingreso()
        Grabar_Movimiento_Cuenta_Banco_Egreso()

        Grabar_Voucher()

    End Sub

    ''' <summary>
    ''' Builds the credit to the destination account in the destination currency and amount, with a
    ''' single ledger line.
    ''' </summary>
    Public Sub Grabar_Movimiento_Cuenta_Banco_Ingreso()

        BE_Mov_Cta_Bco_I.IdAuditoria = 0

        BE_Mov_Cta_Bco_I.Codigo_Banco = BE.Codigo_Banco_Destino
        BE_Mov_Cta_Bco_I.Cuenta_Banco = BE.Cuenta_Banco_Destino
        BE_Mov_Cta_Bco_I.Codigo_Moneda = BE.Codigo_Moneda_Destino
        BE_Mov_Cta_Bco_I.Fecha = BE.Fecha
        BE_Mov_Cta_Bco_I.Ingreso_Egreso = "I"
        ' The description names the other side of the transfer by the origin lookup's display
        ' text.
        BE_Mov_Cta_Bco_I.Descripcion = "TRANSFERENCIA DE LA CUENTA/BANCO " & cbBancoCuenta_Origen.Text
        BE_Mov_Cta_Bco_I.Tipo_Cambio = BE.Tipo_Cambio
        BE_Mov_Cta_Bco_I.IdProyecto = 0
        BE_Mov_Cta_Bco_I.Tipo_Persona = 0
        BE_Mov_Cta_Bco_I.IdPersona = 0
        BE_Mov_Cta_Bco_I.Automatico = "S"
        BE_Mov_Cta_Bco_I.Responsable = ""
        BE_Mov_Cta_Bco_I.Codigo_Concepto_Movimiento = "03"

        If busDocumento.Codigo = Nothing Then
            BE_Mov_Cta_Bco_I.Codigo_Documento = ""
        Else
            BE_Mov_Cta_Bco_I.Codigo_Documento = busDocumento.Codigo
        End If

        BE_Mov_Cta_Bco_I.Documento = txtDocumento.EditValue
        BE_Mov_Cta_Bco_I.Fecha_Documento_Caja = Nothing

        BE_Mov_Cta_Bco_I.Importe = Format(BE.Importe_Destino, "n")

        Dim DetallesBE As List(Of Movimiento_Cuenta_Banco_BE.DetalleBE)

        Dim detalleBE As Movimiento_Cuenta_Banco_BE.DetalleBE

        DetallesBE = New List(Of Movimiento_Cuenta_Banco_BE.DetalleBE)
        detalleBE = New Movimiento_Cuenta_Banco_BE.DetalleBE

        detalleBE.Secuencia = 1
        ' The ledger account is looked up from the bank, the account and the year of the transfer
        ' date.
        detalleBE.Cuenta = General_BL.Obtener_Cuenta_CuentaBanco_Cuenta(BE_Mov_Cta_Bco_I.Codigo_Banco, BE_Mov_Cta_Bco_I.Cuenta_Banco, BE_Mov_Cta_Bco_I.Fecha.Year)

        detalleBE.Partida = ""
        detalleBE.Codigo_Concepto = 0
        detalleBE.Tipo_Persona = 0
        detalleBE.IdPersona = 0

        detalleBE.Glosa = BE_Mov_Cta_Bco_I.Descripcion

        detalleBE.Codigo_Documento = BE_Mov_Cta_Bco_I.Codigo_Documento
        detalleBE.Documento = BE_Mov_Cta_Bco_I.Documento
        detalleBE.Centro_Costo = ""
        ' The income movement uses "H"; the matching expense movement uses "D".
        detalleBE.DH = "H"
        detalleBE.Analitico_Contable = ""
        detalleBE.Importe = BE_Mov_Cta_Bco_I.Importe

        detalleBE.Fecha_Emision = BE_Mov_Cta_Bco_I.Fecha
        detalleBE.Fecha_Vence = Nothing
        detalleBE.Codigo_Moneda = BE_Mov_Cta_Bco_I.Codigo_Moneda
        ' Both local and foreign amounts are filled. For currency "01", 350 at rate 3.5 gives
        ' 350.00 and 100.00. For any other code, 100 gives 350.00 and 100.00.
        If BE_Mov_Cta_Bco_I.Codigo_Moneda = "01" Then
            detalleBE.Importe_Soles = Format(BE_Mov_Cta_Bco_I.Importe, "n")
            ' The amount is rounded to two decimals through Format before dividing. A zero
            ' exchange rate would fail here.
            detalleBE.Importe_Dolares = Format(CDec(Format(BE_Mov_Cta_Bco_I.Importe, "n")) / BE_Mov_Cta_Bco_I.Tipo_Cambio, "n")

        Else
            detalleBE.Importe_Soles = Format(CDec(Format(BE_Mov_Cta_Bco_I.Importe, "n")) * BE_Mov_Cta_Bco_I.Tipo_Cambio, "n")
            detalleBE.Importe_Dolares = Format(BE_Mov_Cta_Bco_I.Importe, "n")
        End If

        DetallesBE.Add(detalleBE)
        BE_Mov_Cta_Bco_I.Detalles = DetallesBE

    End Sub
    ''' <summary>
    ''' Mirrors the income builder for the origin account. It uses the origin currency, the original
    ''' Importe, type "E" and side "D".
    ''' </summary>
    Public Sub Grabar_Movimiento_Cuenta_Banco_Egreso()

        BE_Mov_Cta_Bco_E.IdAuditoria = 0

        BE_Mov_Cta_Bco_E.Codigo_Banco = BE.Codigo_Banco_Origen
        BE_Mov_Cta_Bco_E.Cuenta_Banco = BE.Cuenta_Banco_Origen
        BE_Mov_Cta_Bco_E.Codigo_Moneda = BE.Codigo_Moneda
        BE_Mov_Cta_Bco_E.Fecha = BE.Fecha
        BE_Mov_Cta_Bco_E.Ingreso_Egreso = "E"
        ' This description names the destination lookup's display text, so each movement refers to
        ' the other account.
        BE_Mov_Cta_Bco_E.Descripcion = "TRANSFERENCIA A LA CUENTA/BANCO " & cbBancoCuenta_Destino.Text
        BE_Mov_Cta_Bco_E.Tipo_Cambio = BE.Tipo_Cambio
        BE_Mov_Cta_Bco_E.IdProyecto = 0
        BE_Mov_Cta_Bco_E.IdPersona = 0
        BE_Mov_Cta_Bco_E.Tipo_Persona = 0
        BE_Mov_Cta_Bco_E.Automatico = "S"
        BE_Mov_Cta_Bco_E.Responsable = ""
        BE_Mov_Cta_Bco_E.Codigo_Concepto_Movimiento = "03"

        If busDocumento.Codigo = Nothing Then
            BE_Mov_Cta_Bco_E.Codigo_Documento = ""
        Else
            BE_Mov_Cta_Bco_E.Codigo_Documento = busDocumento.Codigo
        End If
        BE_Mov_Cta_Bco_E.Documento = txtDocumento.EditValue
        BE_Mov_Cta_Bco_E.Fecha_Documento_Caja = Nothing

        BE_Mov_Cta_Bco_E.Importe = Format(BE.Importe, "n")


        Dim DetallesBE As List(Of Movimiento_Cuenta_Banco_BE.DetalleBE)

        Dim detalleBE As Movimiento_Cuenta_Banco_BE.DetalleBE

        DetallesBE = New List(Of Movimiento_Cuenta_Banco_BE.DetalleBE)
        detalleBE = New Movimiento_Cuenta_Banco_BE.DetalleBE

        detalleBE.Secuencia = 1
        detalleBE.Cuenta = General_BL.Obtener_Cuenta_CuentaBanco_Cuenta(BE_Mov_Cta_Bco_E.Codigo_Banco, BE_Mov_Cta_Bco_E.Cuenta_Banco, BE_Mov_Cta_Bco_E.Fecha.Year)

        detalleBE.Partida = ""
        detalleBE.Codigo_Concepto = 0
        detalleBE.Tipo_Persona = 0
        detalleBE.IdPersona = 0


        detalleBE.Glosa = BE_Mov_Cta_Bco_E.Descripcion
        detalleBE.Codigo_Documento = BE_Mov_Cta_Bco_E.Codigo_Documento
        detalleBE.Documento = BE_Mov_Cta_Bco_E.Documento
        detalleBE.Centro_Costo = ""
        detalleBE.DH = "D"
        detalleBE.Analitico_Contable = ""
        detalleBE.Importe = BE_Mov_Cta_Bco_E.Importe

        detalleBE.Fecha_Emision = BE_Mov_Cta_Bco_E.Fecha
        detalleBE.Fecha_Vence = Nothing
        detalleBE.Codigo_Moneda = BE_Mov_Cta_Bco_E.Codigo_Moneda
        ' Uses the same two-way split into local and foreign amounts as the income line, but based
        ' on the origin currency.
        If BE_Mov_Cta_Bco_E.Codigo_Moneda = "01" Then
            detalleBE.Importe_Soles = Format(BE_Mov_Cta_Bco_E.Importe, "n")
            detalleBE.Importe_Dolares = Format(CDec(Format(BE_Mov_Cta_Bco_E.Importe, "n")) / BE_Mov_Cta_Bco_E.Tipo_Cambio, "n")
        Else
            detalleBE.Importe_Soles = Format(CDec(Format(BE_Mov_Cta_Bco_E.Importe, "n")) * BE_Mov_Cta_Bco_E.Tipo_Cambio, "n")
            detalleBE.Importe_Dolares = Format(BE_Mov_Cta_Bco_E.Importe, "n")
        End If

        DetallesBE.Add(detalleBE)
        BE_Mov_Cta_Bco_E.Detalles = DetallesBE

    End Sub

End Class
