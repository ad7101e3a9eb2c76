' Loads a line-entry dialog either from the detail in _BE or, for a new line, from the date, rate
' and gloss the caller set, and writes the controls back into _BE on save. Inicio runs when the
' form loads. The event handlers call Actualizar and TC when the currency, rate, amounts or issue
' date change. Grabar needs an account, recalculates the amounts, copies every control into _BE
' and closes.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' Inicio, TC, Actualizar and Grabar of this line dialog: the line comes in and goes back in BE
' (Tag "1" when saved), as Tran_Voucher_Edit.No_Registrado reads it.
Partial Public Class Tran_Voucher_No_Registrado

    Public Sub Inicio()
        Try
            cbTipoAuxiliar.Properties.DataSource = Varios_BL.Lista_CB_Tipo_Persona()
            ' The year is taken from the detail's date, then from the caller's Fecha, then from
            ' today. A Date left unset has year 1, so it fails the > 1 test and the next choice is
            ' used.
            busCuenta.Filtro = "a.anio='" & If(_BE.Fecha.Year > 1, _BE.Fecha.Year, If(_Fecha.Year > 1, _Fecha.Year, Now.Year)) & "' AND ISNULL(a.flag_automatico,'N')<>'S' AND a.flag_ultimonivel='S'"
            ' A non-empty account means an existing line is being edited. An empty one starts a
            ' new line with defaults.
            If _BE.Cuenta <> "" Then
                busCuenta.Codigo = _BE.Cuenta
                busPartida.Codigo = _BE.Partida
                txtGlosa.EditValue = _BE.Glosa
                cbTipoAuxiliar.EditValue = _BE.Tipo_Persona
                busAuxiliar.Codigo = CStr(_BE.IdPersona)
                txtAnalitico.EditValue = _BE.Analitico
                busCentroCostos.Codigo = _BE.Centro_Costo
                busDocumento.Codigo = _BE.Codigo_Documento
                txtDocumento.EditValue = _BE.Documento
                rgDebeHaber.EditValue = _BE.DH
                deFechaEmision.EditValue = _BE.Fecha
                ' Comparing a Date with Nothing tests for the default date, so an unset due date
                ' leaves the editor empty.
                If _BE.Fecha_Vencimiento <> Nothing Then deFechaVenc.EditValue = _BE.Fecha_Vencimiento
                busProyecto.Codigo = _BE.IdProyecto
                chInafecto.EditValue = _BE.Flag_Inafecto
                rgMoneda.EditValue = _BE.Codigo_Moneda
                txtTipoCambio.EditValue = _BE.Tipo_Cambio
                txtImpSoles.EditValue = _BE.Importe_Soles
                txtImpDolares.EditValue = _BE.Importe_Dolares
                busAnexo.Codigo = CStr(_BE.IdAnexo)
            Else
                deFechaEmision.EditValue = IIf(_Fecha = Nothing, Now, _Fecha)
                txtTipoCambio.EditValue = _Tipo_Cambio
                txtGlosa.EditValue = _Glosa
                rgMoneda.EditValue = "01"
                ' With no rate from the caller, the rate for "02" on the issue date is looked up.
                If _Tipo_Cambio = 0 Then TC("02", deFechaEmision.EditValue)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub TC(ByVal Codigo_Moneda As String, ByVal Fecha As Date)
        Try
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta(Codigo_Moneda, Fecha)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>The amount in the other currency follows from the one typed and the rate.</summary>
    Public Sub Actualizar()
        ' Val turns an empty or non-numeric box into 0. Exiting on 0 avoids dividing by zero.
        Dim tc As Decimal = Val(CStr(txtTipoCambio.EditValue))
        If tc = 0 Then Exit Sub
        ' In "01", soles 370 at rate 3.70 gives dollars 100.00. In the other currency, dollars 100
        ' times 3.70 gives soles 370.00.
        If rgMoneda.EditValue = "01" Then
            txtImpDolares.EditValue = Math.Round(Val(CStr(txtImpSoles.EditValue)) / tc, 2)
        Else
            txtImpSoles.EditValue = Math.Round(Val(CStr(txtImpDolares.EditValue)) * tc, 2)
        End If
    End Sub

    Public Sub Grabar()
        If busCuenta.Codigo = "" Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe elegir la cuenta", "", My.Resources.problema)
            busCuenta.Focus()
            Exit Sub
        End If
        ' The amounts are recalculated first so the stored pair matches the rate even if no change
        ' event fired after the last edit.
        Actualizar()
        _BE.Cuenta = busCuenta.Codigo
        _BE.Cuenta_Nombre = busCuenta.Descripcion
        ' Appending "" turns a Nothing code into an empty string.
        _BE.Partida = busPartida.Codigo & ""
        _BE.Glosa = txtGlosa.EditValue
        _BE.Tipo_Persona = Val(cbTipoAuxiliar.EditValue)
        _BE.IdPersona = Val(busAuxiliar.Codigo)
        _BE.Persona = busAuxiliar.Descripcion
        _BE.Analitico = txtAnalitico.EditValue
        _BE.Centro_Costo = busCentroCostos.Codigo & ""
        _BE.Codigo_Documento = busDocumento.Codigo & ""
        _BE.Documento = txtDocumento.EditValue
        _BE.DH = rgDebeHaber.EditValue
        _BE.Fecha = deFechaEmision.EditValue
        _BE.Fecha_Vencimiento = IIf(deFechaVenc.EditValue Is Nothing, Nothing, deFechaVenc.EditValue)
        _BE.IdProyecto = Val(busProyecto.Codigo)
        _BE.Proyecto = busProyecto.Descripcion
        _BE.Flag_Inafecto = chInafecto.EditValue
        ' Flag_Afecto is always the opposite of the checkbox, so "S" for inafecto stores "N".
        _BE.Flag_Afecto = IIf(CStr(chInafecto.EditValue) = "S", "N", "S")
        _BE.Codigo_Moneda = rgMoneda.EditValue
        _BE.Tipo_Cambio = Val(CStr(txtTipoCambio.EditValue))
        _BE.Importe_Soles = Val(CStr(txtImpSoles.EditValue))
        _BE.Importe_Dolares = Val(CStr(txtImpDolares.EditValue))
        _BE.IdAnexo = Val(busAnexo.Codigo)
        _BE.Anexo = busAnexo.Descripcion
        _BE.Tipo_Doc = busDocumento.Descripcion
        _BE.Tipo_Per = cbTipoAuxiliar.Text
        ' Tag "1" marks a saved line. Both exit buttons set "0".
        Me.Tag = "1"
        Me.Close()
    End Sub

End Class
