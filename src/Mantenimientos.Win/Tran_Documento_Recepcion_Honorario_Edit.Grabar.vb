' Validates, computes and saves a fee-receipt document, and can prefill the form from the
' provider's most recent matching receipt. Grabar drives the save: it recomputes the retention,
' validates the header, rejects a duplicate document number, asks for confirmation, fills the
' shared BE entity through Grabar_Documento_Recepcion, then calls Nuevo when _Id_Registro is zero
' or Actualiza otherwise. BE and _Id_Registro are form state shared by every method here, and
' Ultima_Compra replaces BE with a loaded header. Amounts are stored in both currencies, converted
' with the exchange rate entered on the form.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class Tran_Documento_Recepcion_Honorario_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Grabar_Documento_Recepcion()

        ' An _Id_Registro of zero marks a new receipt; Grabar uses the same test to choose between
        ' Nuevo and Actualiza.
        BE.Codigo_Recepcion = _Id_Registro
        BE.IdAuditoria = IdAuditoria

        ' An empty project selector is stored as project 0, not left unset.
        If busProyecto.Codigo = Nothing Then
            BE.IdProyecto = 0
        Else
            BE.IdProyecto = busProyecto.Codigo
        End If
        BE.IdPersona = busProveedor.Codigo
        BE.Codigo_Documento = busDocumento.Codigo
        ' Serie "F001" and number "123" give "F001-123"; an empty serie gives just "123". Grabar
        ' builds the same string for its duplicate lookup, so both must change together.
        BE.Documento = IIf(txtSerieDocumento.EditValue = "", txtNumeroDocumento.Text, txtSerieDocumento.Text + "-" + txtNumeroDocumento.Text)

        BE.Fecha_Emision = deFechaEmision.EditValue
        BE.Fecha_Vencimiento = Nothing
        BE.Fecha_Recepcion = Nothing
        BE.Glosa = txtGlosa.EditValue
        BE.Partida = busPartida.Codigo

        If busCentroCostos.Codigo = Nothing Then
            BE.Centro_Costo = ""
        Else
            BE.Centro_Costo = busCentroCostos.Codigo
        End If
        ' The rate is formatted to four decimals, while the amounts below use two.
        BE.Tipo_Cambio = Format(txtTipoCambio.EditValue, "n4")
        ' Detraction, IGV, guarantee fund and non-taxable amounts are fixed at zero for this
        ' document type.
        BE.Tiene_Detraccion = "N"
        BE.Porcentaje_Detraccion = 0
        BE.Detraccion_Soles = 0
        BE.Detraccion_Dolares = 0

        BE.Porcentaje_IGV = 0
        BE.Flag_Fondo_Garantia = "N"
        BE.Porcentaje_Fondo_Garantia = 0
        BE.Fondo_Garantia_Soles = 0
        BE.Fondo_Garantia_Dolares = 0
        BE.IGV_Soles = 0
        BE.IGV_Dolares = 0
        BE.No_Afecto_Soles = 0
        BE.No_Afecto_Dolares = 0
        BE.Calculo_Manual = "N"

        ' Recomputes the retention here so the amounts copied below match the current importe,
        ' checkbox and emission date.
        Calcular_Cuarta_Categoria()

        BE.Aplicar_Retencion = chRetencion.EditValue
        BE.Porc_Renta = txtPorcRetencion.EditValue
        ' "01" is the currency whose amount goes to the _Soles fields unchanged, and the _Dolares
        ' fields are divided by the rate. With importe 1000, renta 80 and rate 3.5, Total_Soles is
        ' 920 and Imp_Renta_Dolares is 22.86. In the other branch the amounts are multiplied
        ' instead, so importe 100 gives Valor_Venta_Soles 350.
        If cbMoneda.EditValue = "01" Then
            BE.Imp_Renta_Soles = Format(txtImpRenta.EditValue, "n")
            BE.Imp_Renta_Dolares = Format(txtImpRenta.EditValue / txtTipoCambio.EditValue, "n")
            BE.Valor_Venta_Soles = Format(txtImporte.EditValue, "n")
            BE.Valor_Venta_Dolares = Format(txtImporte.EditValue / txtTipoCambio.EditValue, "n")
            ' Total is the gross importe minus the retention, the same figure
            ' Calcular_Cuarta_Categoria puts in txtNetoPagar.
            BE.Total_Soles = Format(txtImporte.EditValue - txtImpRenta.EditValue, "n")
            BE.Total_Dolares = Format((txtImporte.EditValue - txtImpRenta.EditValue) / txtTipoCambio.EditValue, "n")
            BE.Neto_Pagar_Soles = Format(txtNetoPagar.EditValue, "n")
            BE.Neto_Pagar_Dolares = Format(txtNetoPagar.EditValue / txtTipoCambio.EditValue, "n")
        Else
            BE.Imp_Renta_Soles = Format(txtImpRenta.EditValue * txtTipoCambio.EditValue, "n")
            BE.Imp_Renta_Dolares = Format(txtImpRenta.EditValue, "n")
            BE.Valor_Venta_Soles = Format(txtImporte.EditValue * txtTipoCambio.EditValue, "n")
            BE.Valor_Venta_Dolares = Format(txtImporte.EditValue, "n")
            BE.Total_Soles = Format((txtImporte.EditValue - txtImpRenta.EditValue) * txtTipoCambio.EditValue, "n")
            BE.Total_Dolares = Format(txtImporte.EditValue - txtImpRenta.EditValue, "n")
            BE.Neto_Pagar_Soles = Format(txtNetoPagar.EditValue * txtTipoCambio.EditValue, "n")
            BE.Neto_Pagar_Dolares = Format(txtNetoPagar.EditValue, "n")
        End If

        BE.Codigo_Moneda = cbMoneda.EditValue
        BE.Codigo_ForPag = ""

        Dim secuencia As Integer = 0

        ' The detail list always holds exactly one debit line carrying the gross importe, with the
        ' header's partida and cost center.
        Dim Lista_DetalleBE As List(Of Documento_Recepcion_BE.DetalleBE) = New List(Of Documento_Recepcion_BE.DetalleBE)()
        Dim DetalleBE As New Documento_Recepcion_BE.DetalleBE()

        secuencia = secuencia + 1
        DetalleBE.Secuencia = secuencia
        DetalleBE.DH = "D"
        DetalleBE.Glosa = txtGlosa.EditValue
        DetalleBE.No_Afecto_Soles = 0
        DetalleBE.No_Afecto_Dolares = 0
        DetalleBE.Cantidad = 0
        DetalleBE.PU_Soles = 0
        DetalleBE.PU_Dolares = 0
        If cbMoneda.EditValue = "01" Then
            DetalleBE.Importe_Soles = Format(txtImporte.EditValue, "n")
            DetalleBE.Importe_Dolares = Format(txtImporte.EditValue / txtTipoCambio.EditValue, "n")
        Else
            DetalleBE.Importe_Soles = Format(txtImporte.EditValue * txtTipoCambio.EditValue, "n")
            DetalleBE.Importe_Dolares = Format(txtImporte.EditValue, "n")
        End If
        DetalleBE.Tipo_Calculo = "2"
        DetalleBE.Partida = busPartida.Codigo
        If busCentroCostos.Codigo = Nothing Then
            DetalleBE.Centro_Costo = ""
        Else
            DetalleBE.Centro_Costo = busCentroCostos.Codigo
        End If
        Lista_DetalleBE.Add(DetalleBE)
        BE.Detalles = Lista_DetalleBE

    End Sub

    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first one that fails, showing an alert
    ''' and focusing that control. It returns True only when every check passes.
    ''' </summary>
    Public Function Validar_Cabecera() As Boolean

        txtGlosa.Focus()

        If busProveedor.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Proveedor", "error", My.Resources.problema)
            busProveedor.Focus()
            Return False
        ElseIf busPartida.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir la Partida", "error", My.Resources.problema)
            busPartida.Focus()
            Return False
        ElseIf cbMoneda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir la Moneda", "error", My.Resources.problema)
            cbMoneda.Focus()
            Return False
        ElseIf busDocumento.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Documento", "error", My.Resources.problema)
            busDocumento.Focus()
            Return False
        ElseIf CStr(txtNumeroDocumento.EditValue) = "" Or txtNumeroDocumento.Text = "0000000" Then
            AlertControl1.Show(Me, "Error", "Falta ingresar el Numero del Documento", "error", My.Resources.problema)
            txtNumeroDocumento.Focus()
            Return False
        ElseIf txtTipoCambio.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta ingresar el Tipo de Cambio", "error", My.Resources.problema)
            txtTipoCambio.Focus()
            Return False
        ElseIf txtImporte.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta ingresar el Importe", "error", My.Resources.problema)
            txtImporte.Focus()
            Return False
        ElseIf busProyecto.Visible = True And (busProyecto.Codigo = Nothing Or busProyecto.Codigo = 0) Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Proyecto", "error", My.Resources.problema)
            busProyecto.Focus()
            Return False
        ElseIf txtGlosa.EditValue = "" Then
            AlertControl1.Show(Me, "Error", "Falta ingresar la glosa", "error", My.Resources.problema)
            txtGlosa.Focus()
            Return False
        Else
            ' The cost center becomes required when the ledger account mapped to the partida for
            ' the emission year has "cc_obligatorio" set to "S". This needs a valid emission date,
            ' or CDate throws.
            Dim Cuenta As String = Partida_BL.Obtener_Cuenta(busPartida.Codigo, CDate(deFechaEmision.EditValue).Year)
            If Plan_Contable_BL.Obtener_Variable(Cuenta, CDate(deFechaEmision.EditValue).Year, "cc_obligatorio") = "S" Then
                If busCentroCostos.Codigo = Nothing Then
                    AlertControl1.Show(Me, "Error", "Falta elegir el Centro de Costos", "error", My.Resources.problema)
                    busCentroCostos.Focus()
                    Return False
                End If
            End If

            ' This is a side effect of successful validation: when the selected document type's
            ' first row has flag_notacredito "S", the provider can no longer be changed.
            If busDocumento.Tabla.Rows(0)("flag_notacredito") = "S" Then
                busProveedor.Enabled = False
            End If

            Return True
        End If
    End Function

    ''' <summary>
    ''' All exceptions are caught and shown in one generic alert, so a failed step leaves the form
    ''' open and unsaved.
    ''' </summary>
    Public Sub Grabar()

        Try
            Calcular_Cuarta_Categoria()
            txtGlosa.Focus()

            If Not Validar_Cabecera() Then
                Exit Sub
            End If

            ' Looks up an existing receipt with the same provider, document type and number,
            ' ignoring receipts whose state is '05'.
            Dim _codigo_recepcion As Integer = Documento_Recepcion_BL.Obtener_Codigo_Recepcion(2, busProveedor.Codigo, busDocumento.Codigo, IIf(txtSerieDocumento.EditValue = "", txtNumeroDocumento.Text, txtSerieDocumento.Text + "-" + txtNumeroDocumento.Text), "a.codigo_estado<>'05'")
            ' A match is a duplicate for a new record. When editing, it is a duplicate only if the
            ' match is a different receipt, because finding its own code is expected.
            If _codigo_recepcion > 0 Then
                If _Id_Registro = 0 Then
                    AlertControl1.Show(Me, "Error", "El numero de documento ya existe", "error", My.Resources.problema)
                    txtNumeroDocumento.Focus()
                    Exit Sub
                Else
                    If _Id_Registro <> _codigo_recepcion Then
                        AlertControl1.Show(Me, "Error", "El numero de documento ya existe", "error", My.Resources.problema)
                        txtNumeroDocumento.Focus()
                        Exit Sub
                    End If
                End If
            End If

            Dim Dialogo As New Mensaje_Confirmacion
            Dialogo.Titulo = "Recepccion del Doc. Honorario"
            Dialogo.Mensaje = "¿Desea Generar la Recepccion del Doc. Honorario?"
            Dim Respuesta As Boolean
            Dialogo.ShowDialog()
            ' Saves only when the dialog sets Tag to "1" and its Respuesta is True; any other
            ' outcome leaves the form unchanged.
            If Dialogo.Tag = "1" Then
                Respuesta = Dialogo.Respuesta
                If Respuesta Then

                    Grabar_Documento_Recepcion()

                    ' Nothing compared with the Integer id means zero, so this is the new-record
                    ' case.
                    If _Id_Registro = Nothing Then
                        If Documento_Recepcion_BL.Nuevo(BE) Then
                            AlertControl1.Show(Me, "Nueva Recepccion del Doc. Honorario", "Se grabo la Recepccion del Doc. Honorario", "Ok", My.Resources.ok)
                            ' The form closes only after the business layer reports success; on
                            ' failure it stays open so the user can retry.
                            Me.Close()
                        Else
                            AlertControl1.Show(Me, "Error", "No se grabo la Recepccion del Doc. Honorario", "error", My.Resources.problema)
                        End If
                    Else
                        If Documento_Recepcion_BL.Actualiza(BE) Then
                            AlertControl1.Show(Me, "Recepccion del Doc. Honorario Actualizado", "Se actualizo la Recepccion del Doc. Honorario", "Ok", My.Resources.ok)
                            Me.Close()
                        Else
                            AlertControl1.Show(Me, "Error", "No se actualizo la Recepccion del Doc. Honorario", "error", My.Resources.problema)
                        End If
                    End If

                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the retention percentage, retention amount and net payable. When chRetencion is
    ''' checked, the rate "tasa_renta_4ta" is read for the emission year and month. With a rate of 8
    ''' and importe 1000, the retention is 80 and the net is 920. When unchecked, both are 0 and the
    ''' net equals the importe.
    ''' </summary>
    Public Sub Calcular_Cuarta_Categoria()

        Try
            If chRetencion.Checked Then
                txtPorcRetencion.EditValue = Parametro_BL.Obtener_Variable(CDate(deFechaEmision.EditValue).Year, CDate(deFechaEmision.EditValue).Month, "tasa_renta_4ta")
                txtImpRenta.EditValue = (txtPorcRetencion.EditValue / 100) * txtImporte.EditValue
            Else
                txtPorcRetencion.EditValue = 0.0
                txtImpRenta.EditValue = 0.0
            End If
            txtNetoPagar.EditValue = txtImporte.EditValue - txtImpRenta.EditValue
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Prefills currency, document type, serie and partida from the provider's latest receipt
    ''' flagged with flag_rph 'S'. The empty document type and number are passed so the lookup
    ''' matches on provider and flag only.
    ''' </summary>
    Public Sub Ultima_Compra()
        Try
            ' Replaces the shared BE with the loaded header; Grabar_Documento_Recepcion later
            ' overwrites the fields it sets on this object.
            BE = Documento_Recepcion_BL.Obtener_Cabecera(Documento_Recepcion_BL.Obtener_Codigo_Recepcion(2, busProveedor.Codigo, "", "", "ISNULL(b.flag_rph,'N')='S'"))

            ' A code of zero or less means no earlier receipt was found, so nothing is prefilled.
            If BE.Codigo_Recepcion > 0 Then
                cbMoneda.EditValue = BE.Codigo_Moneda
                busDocumento.Codigo = BE.Codigo_Documento
                Dim describe() As String = BE.Documento.Split("-")
                ' The serie is copied only when the stored number contains a hyphen; for
                ' "F001-123" it becomes "F001", and the number itself is never copied.
                If describe.Length > 1 Then
                    txtSerieDocumento.EditValue = describe(0)
                End If

                Dim dt As DataTable = Documento_Recepcion_BL.Listar_Todos_Detalles(BE.Codigo_Recepcion)

                ' Only the first detail row's partida is used, since the loop exits after one
                ' pass.
                For Each row As DataRow In dt.Rows
                    busPartida.Codigo = row("partida")
                    Exit For
                Next
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


End Class
