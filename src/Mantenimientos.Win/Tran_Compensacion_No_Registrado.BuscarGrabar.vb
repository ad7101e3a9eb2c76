Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
' Grabar hands the line typed here back to the caller in BE (Tag "1"); Buscar runs when an
' account, budget item or concept is picked.
Partial Public Class Tran_Compensacion_No_Registrado

    Public Sub Buscar()
        If Trim(txtGlosa.Text) = "" Then txtGlosa.EditValue = busGeneral.Descripcion
        txtImporte.Focus()
    End Sub

    Public Sub Grabar()
        If busGeneral.Codigo = "" Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe elegir una cuenta, partida o concepto", "", My.Resources.problema)
            busGeneral.Focus()
            Exit Sub
        End If
        If Val(txtImporte.EditValue) = 0 Then
            AlertControl1.Show(Me, "Proceso denegado", "Debe ingresar el importe", "", My.Resources.problema)
            txtImporte.Focus()
            Exit Sub
        End If
        _BE.Cuenta = "" : _BE.Partida = "" : _BE.Codigo_Concepto = 0
        _BE.Cuenta_Nombre = "" : _BE.Partida_Nombre = "" : _BE.Concepto_Nombre = ""
        If busGeneral.TipoBusqueda = eBusqueda_Nuevo.Cuenta Then
            _BE.Cuenta = busGeneral.Codigo
            _BE.Cuenta_Nombre = busGeneral.Descripcion
        ElseIf busGeneral.TipoBusqueda = eBusqueda_Nuevo.Partida Then
            _BE.Partida = busGeneral.Codigo
            _BE.Partida_Nombre = busGeneral.Descripcion
        Else
            _BE.Codigo_Concepto = CInt(busGeneral.Codigo)
            _BE.Concepto_Nombre = busGeneral.Descripcion
        End If
        _BE.Glosa = txtGlosa.EditValue
        _BE.Tipo_Persona = Val(cbTipoAuxiliar.EditValue)
        _BE.IdPersona = Val(busAuxiliar.Codigo)
        _BE.Persona = busAuxiliar.Descripcion
        _BE.Analitico_Contable = txtAnalitico.EditValue
        _BE.Centro_Costo = busCentroCostos.Codigo & ""
        _BE.Codigo_Documento = busDocumento.Codigo & ""
        _BE.Documento = txtDocumento.EditValue
        _BE.Doc = busDocumento.Descripcion & ""
        ' A line on the side opposite its documents counts against them (Tran_Compensacion_Edit adds the amounts as they come):
        ' paying, documents are on the Debe and a Haber line is negative; collecting ("I"), they are on the Haber and a Debe line is.
        _BE.Importe = Math.Abs(CDec(txtImporte.EditValue)) * If(rgDebeHaber.EditValue = If(_Ingreso_Egreso = "I", "D", "H"), -1, 1)
        _BE.Adelanto = chAdelanto.EditValue
        _BE.DH = rgDebeHaber.EditValue
        _BE.IdAnexo = Val(busAnexo.Codigo)
        _BE.Anexo = busAnexo.Descripcion
        Me.Tag = "1"
        Me.Close()
    End Sub

End Class
