' Records a bank transfer on a form and, for a new transfer, marks the cheques ticked in a grid as
' moved to the destination account. Inicio fills the account lookups, then either prepares a blank
' transfer (when _Id_Registro is 0) or reloads a stored one into the controls. Grabar checks the
' closed period, validation and a confirmation dialog, then calls Grabar_Transferencia. That
' method copies the controls into BE and derives the incoming and outgoing bank movements and the
' voucher from it before the business layer stores them. The form fields BE, BE_Mov_Cta_Bco_I,
' BE_Mov_Cta_Bco_E, IdVoucher and IdAuditoria carry state between these steps.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration
Partial Public Class TransferenciaChequesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Called on load and again after a first successful save, so it must handle both a new record
    ''' (_Id_Registro = 0) and an existing one.
    ''' </summary>
    Sub Inicio()
        Try
            Valida_Usuario()

            ' One account table feeds both lookups; Grabar_Transferencia later searches this same
            ' table by "indice".
            TB_Banco_Cuenta = Cuenta_Banco_BL.Lista_CB("")

            cbBancoCuenta_Origen.Properties.DataSource = TB_Banco_Cuenta
            cbBancoCuenta_Destino.Properties.DataSource = TB_Banco_Cuenta

            If _Id_Registro = 0 Then


                cboClientes.DataSource = Persona_BL.Listar_Todos(1, "", Definiciones.eTipoBusqueda.Nombre)
                TBCheques = OrdenDistribucion_BL.chequesEnCartera(0, 0)
                ' Adds an "ok" marker column, initialised to "N" for every row. Grabar later
                ' transfers only rows whose "ok" is "S".
                TBCheques.Columns.Add("ok", GetType(System.String))
                For Each dr As DataRow In TBCheques.Rows
                    dr.Item("ok") = "N"
                Next
                GridControl1.DataSource = TBCheques


                btnImprimir.Enabled = False
                btnVerAsiento.Enabled = False

                cbBancoCuenta_Origen.ItemIndex = 0
                cbBancoCuenta_Destino.ItemIndex = 0
                ' Outside the working period, the default date is that period's last day. Day 0 of
                ' month _Mes + 1 is the last day of _Mes, so _Mes = 2 in a non-leap year gives 28.
                ' _Mes = 12 rolls into January of the next year and gives 31.
                If Now.Year = _Anio And Now.Month = _Mes Then
                    deFecha.EditValue = Now
                Else
                    deFecha.EditValue = New Date(_Anio, _Mes, DateSerial(_Anio, _Mes + 1, 0).Day)
                End If

                lbMarca.Caption = "Transferencia"
                Text = "Transferencia"
            Else


                btnImprimir.Enabled = True
                btnVerAsiento.Enabled = True

                ' The date is locked for a stored transfer, so the closed-period check below and
                ' in Grabar uses the saved date.
                deFecha.Enabled = False


                BE = Transferencia_Banco_BL.Obtener(_Id_Registro)

                ' These identifiers are kept so Grabar_Transferencia writes them back into BE and
                ' the update targets the same voucher and audit rows.
                IdVoucher = BE.IdVoucher
                IdAuditoria = BE.IdAuditoria

                ' Selects the account row whose bank code and account number match the stored
                ' origin and takes the first "indice". If nothing matches, the lookup keeps
                ' whatever value it already had.
                For Each dr As DataRow In TB_Banco_Cuenta.Select("codigo_banco='" & BE.Codigo_Banco_Origen & "' AND cuenta_banco='" & BE.Cuenta_Banco_Origen & "'")
                    cbBancoCuenta_Origen.EditValue = dr("indice")
                    Exit For
                Next

                For Each dr As DataRow In TB_Banco_Cuenta.Select("codigo_banco='" & BE.Codigo_Banco_Destino & "' AND cuenta_banco='" & BE.Cuenta_Banco_Destino & "'")
                    cbBancoCuenta_Destino.EditValue = dr("indice")
                    Exit For
                Next

                deFecha.EditValue = BE.Fecha
                txtTipoCambio.EditValue = BE.Tipo_Cambio
                txtImporte.EditValue = BE.Importe
                txtGlosa.EditValue = BE.Glosa
                busDocumento.Codigo = BE.Codigo_Documento
                txtDocumento.EditValue = BE.Documento

                ' The voucher number is padded to four digits, so 7 shows as "0007".
                lbMarca.Caption = "Transferencia (# " & Voucher_BL.Obtener_Voucher(IdVoucher).ToString("0000") & ")"
                Text = "Transferencia (# " & Voucher_BL.Obtener_Voucher(IdVoucher).ToString("0000") & ")"
                ' A period flagged "S" for the transfer book configured under
                ' codigo_libro_transferencia leaves the record viewable but disables saving.
                If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(deFecha.EditValue).Year, CDate(deFecha.EditValue).Month, ConfigurationManager.AppSettings("codigo_libro_transferencia")) = "S" Then
                    Text = Text & " - Periodo Cerrado"
                    btnGrabar.Enabled = False
                End If
            End If
            cbBancoCuenta_Origen.Focus()



        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub


    Sub Grabar()
        Try

            ' Checked before validation and confirmation, so nothing is built or sent when the
            ' date falls in a closed period.
            If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(CDate(deFecha.EditValue).Year, CDate(deFecha.EditValue).Month, ConfigurationManager.AppSettings("codigo_libro_transferencia")) = "S" Then
                AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                Exit Sub
            End If


            If Validar() = False Then Exit Sub
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Transferencia"
            msg.Mensaje = "¿Desea Grabar la Transferencia"
            msg.ShowDialog()
            ' Saving continues only when the dialog sets Tag to "1" and Respuesta is True; any
            ' other combination exits silently.
            If msg.Tag = "1" Then
                If msg.Respuesta = True Then


                    ' Fills BE and both movement entities from the controls before the business
                    ' layer call that stores them.
                    Grabar_Transferencia()
                    If _Id_Registro = 0 Then
                        Dim _Codigo As Integer = Transferencia_Banco_BL.Nuevo(BE, BE_Mov_Cta_Bco_I, BE_Mov_Cta_Bco_E, BE_Vou)
                        If _Codigo > 0 Then
                            ' Cheque rows are marked only after Nuevo returns a positive code. The
                            ' whole table, including unticked rows, is then passed to
                            ' transferenciaCheques. Edits of an existing transfer never touch
                            ' cheques.
                            For Each dr As DataRow In TBCheques.Select("ok='S'")
                                dr.Item("flag_transferido") = "S"
                                dr.Item("codigo_banco") = BE.Codigo_Banco_Destino
                                dr.Item("cuenta_banco") = BE.Cuenta_Banco_Destino

                            Next

                            OrdenDistribucion_BL.transferenciaCheques(TBCheques)
                            AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la Transferencia", "Ok", My.Resources.ok)
                            ' Storing the new code makes the following Inicio reload the form in
                            ' edit mode, showing the voucher number and enabling print.
                            _Id_Registro = _Codigo
                            If _Padre.Visible = True Then _Padre.Actualizar()
                            Inicio()
                        Else
                            AlertControl1.Show(Me, "Error", "No se grabo la Transferencia", "error", My.Resources.problema)
                        End If
                    Else
                        If Transferencia_Banco_BL.Actualiza(BE, BE_Mov_Cta_Bco_I, BE_Mov_Cta_Bco_E, BE_Vou) Then
                            AlertControl1.Show(Me, "Actualizado", "Se actualizo la Transferencia", "Ok", My.Resources.ok)
                            If _Padre.Visible = True Then _Padre.Actualizar()
                        Else
                            AlertControl1.Show(Me, "Error", "No se actualizo la Transferencia", "error", My.Resources.problema)
                        End If
                    End If

                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Public Sub Grabar_Transferencia()

        BE.IdAuditoria = IdAuditoria
        BE.IdVoucher = IdVoucher
        ' For a new transfer this is 0; for an edit it is the stored code, which the update relies
        ' on.
        BE.Codigo_Transferencia = _Id_Registro
        BE.Fecha = deFecha.EditValue
        BE.Tipo_Cambio = txtTipoCambio.EditValue
        BE.Glosa = txtGlosa.EditValue

        If busDocumento.Codigo = Nothing Then
            BE.Codigo_Documento = ""
        Else
            BE.Codigo_Documento = busDocumento.Codigo
        End If
        BE.Documento = txtDocumento.EditValue

        ' The origin bank, account and currency are fixed here regardless of the origin lookup's
        ' selection.
        BE.Codigo_Banco_Origen = "000"
        BE.Cuenta_Banco_Origen = "003"
        BE.Codigo_Moneda = "01"

        ' Takes destination bank, account and currency from the selected "indice". With several
        ' matches the last one wins; with none, the destination fields keep earlier values.
        For Each dr As DataRow In TB_Banco_Cuenta.Select("indice='" & cbBancoCuenta_Destino.EditValue & "'")
            BE.Codigo_Banco_Destino = dr("codigo_banco")
            BE.Cuenta_Banco_Destino = dr("cuenta_banco")
            BE.Codigo_Moneda_Destino = dr("codigo_moneda")
        Next

        ' Format "n" rounds to two decimals with group separators before the value is stored.
        BE.Importe = Format(txtImporte.EditValue, "n")

        ' Because origin currency is fixed to "01" above, only the second branch runs here. A
        ' same-currency destination keeps the amount. Otherwise the amount is divided by the
        ' exchange rate, so 350.00 at 3.50 gives 100.00.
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


        ' Order matters: the incoming movement reads BE.Importe_Destino and the destination
        ' fields, so BE must be complete before these calls.
        Grabar_Movimiento_Cuenta_Banco_Ingreso()
        Grabar_Movimiento_Cuenta_Banco_Egreso()
        Grabar_Voucher()


    End Sub

    ''' <summary>
    ''' Builds the credit to the destination account: type "I", with the amount already converted to
    ''' the destination currency.
    ''' </summary>
    Sub Grabar_Movimiento_Cuenta_Banco_Ingreso()

        ' Audit id is reset to 0 on every save, unlike BE, which keeps the loaded IdAuditoria.
        BE_Mov_Cta_Bco_I.IdAuditoria = 0
        BE_Mov_Cta_Bco_I.Codigo_Banco = BE.Codigo_Banco_Destino
        BE_Mov_Cta_Bco_I.Cuenta_Banco = BE.Cuenta_Banco_Destino
        BE_Mov_Cta_Bco_I.Codigo_Moneda = BE.Codigo_Moneda_Destino
        BE_Mov_Cta_Bco_I.Fecha = BE.Fecha
        BE_Mov_Cta_Bco_I.Ingreso_Egreso = "I"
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

        Dim Detalles As New List(Of Movimiento_Cuenta_Banco_BE.DetalleBE)
        Dim _Det As New Movimiento_Cuenta_Banco_BE.DetalleBE
        _Det.Secuencia = 1
        ' The ledger account comes from the bank, account and the year of the movement date, so it
        ' follows the transfer's year.
        _Det.Cuenta = General_BL.Obtener_Cuenta_CuentaBanco_Cuenta(BE_Mov_Cta_Bco_I.Codigo_Banco, BE_Mov_Cta_Bco_I.Cuenta_Banco, BE_Mov_Cta_Bco_I.Fecha.Year)
        _Det.Partida = ""
        _Det.Codigo_Concepto = 0
        _Det.Tipo_Persona = 0
        _Det.IdPersona = 0
        _Det.Glosa = BE_Mov_Cta_Bco_I.Descripcion
        _Det.Codigo_Documento = BE_Mov_Cta_Bco_I.Codigo_Documento
        _Det.Documento = BE_Mov_Cta_Bco_I.Documento
        _Det.Centro_Costo = ""
        ' This single detail line is posted as "H", mirroring the "D" line of the outgoing
        ' movement.
        _Det.DH = "H"
        _Det.Analitico_Contable = ""
        _Det.Importe = BE_Mov_Cta_Bco_I.Importe
        _Det.Fecha_Emision = BE_Mov_Cta_Bco_I.Fecha
        _Det.Fecha_Vence = Nothing
        _Det.Codigo_Moneda = BE_Mov_Cta_Bco_I.Codigo_Moneda
        ' Both currency amounts are derived from one amount, rounded to two decimals first. For
        ' currency "01", 350.00 at a rate of 3.50 gives soles 350.00 and dollars 100.00; any other
        ' currency multiplies instead.
        If BE_Mov_Cta_Bco_I.Codigo_Moneda = "01" Then
            _Det.Importe_Soles = Format(BE_Mov_Cta_Bco_I.Importe, "n")
            _Det.Importe_Dolares = Format(CDec(Format(BE_Mov_Cta_Bco_I.Importe, "n")) / BE_Mov_Cta_Bco_I.Tipo_Cambio, "n")
        Else
            _Det.Importe_Soles = Format(CDec(Format(BE_Mov_Cta_Bco_I.Importe, "n")) * BE_Mov_Cta_Bco_I.Tipo_Cambio, "n")
            _Det.Importe_Dolares = Format(BE_Mov_Cta_Bco_I.Importe, "n")
        End If
        Detalles.Add(_Det)
        BE_Mov_Cta_Bco_I.Detalles = Detalles

    End Sub

    ''' <summary>
    ''' Builds the debit from the fixed origin account: type "E", using the unconverted BE.Importe
    ''' in the origin currency.
    ''' </summary>
    Sub Grabar_Movimiento_Cuenta_Banco_Egreso()

        BE_Mov_Cta_Bco_E.IdAuditoria = 0
        BE_Mov_Cta_Bco_E.Codigo_Banco = BE.Codigo_Banco_Origen
        BE_Mov_Cta_Bco_E.Cuenta_Banco = BE.Cuenta_Banco_Origen
        BE_Mov_Cta_Bco_E.Codigo_Moneda = BE.Codigo_Moneda
        BE_Mov_Cta_Bco_E.Fecha = BE.Fecha
        BE_Mov_Cta_Bco_E.Ingreso_Egreso = "E"
        ' The description names the destination lookup's displayed text; the incoming movement
        ' names the origin lookup's text.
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

        Dim Detalles As New List(Of Movimiento_Cuenta_Banco_BE.DetalleBE)
        Dim _Det As New Movimiento_Cuenta_Banco_BE.DetalleBE
        _Det.Secuencia = 1
        _Det.Cuenta = General_BL.Obtener_Cuenta_CuentaBanco_Cuenta(BE_Mov_Cta_Bco_E.Codigo_Banco, BE_Mov_Cta_Bco_E.Cuenta_Banco, BE_Mov_Cta_Bco_E.Fecha.Year)
        _Det.Partida = ""
        _Det.Codigo_Concepto = 0
        _Det.Tipo_Persona = 0
        _Det.IdPersona = 0
        _Det.Glosa = BE_Mov_Cta_Bco_E.Descripcion
        _Det.Codigo_Documento = BE_Mov_Cta_Bco_E.Codigo_Documento
        _Det.Documento = BE_Mov_Cta_Bco_E.Documento
        _Det.Centro_Costo = ""
        ' Posted as "D" against the origin account's ledger account, pairing with the "H" line
        ' built for the destination.
        _Det.DH = "D"
        _Det.Analitico_Contable = ""
        _Det.Importe = BE_Mov_Cta_Bco_E.Importe
        _Det.Fecha_Emision = BE_Mov_Cta_Bco_E.Fecha
        _Det.Fecha_Vence = Nothing
        _Det.Codigo_Moneda = BE_Mov_Cta_Bco_E.Codigo_Moneda
        ' Same conversion as the incoming movement. Because origin currency is fixed to "01",
        ' soles equal the amount and dollars are amount divided by the rate.
        If BE_Mov_Cta_Bco_E.Codigo_Moneda = "01" Then
            _Det.Importe_Soles = Format(BE_Mov_Cta_Bco_E.Importe, "n")
            _Det.Importe_Dolares = Format(CDec(Format(BE_Mov_Cta_Bco_E.Importe, "n")) / BE_Mov_Cta_Bco_E.Tipo_Cambio, "n")
        Else
            _Det.Importe_Soles = Format(CDec(Format(BE_Mov_Cta_Bco_E.Importe, "n")) * BE_Mov_Cta_Bco_E.Tipo_Cambio, "n")
            _Det.Importe_Dolares = Format(BE_Mov_Cta_Bco_E.Importe, "n")
        End If
        Detalles.Add(_Det)
        BE_Mov_Cta_Bco_E.Detalles = Detalles

    End Sub
End Class
