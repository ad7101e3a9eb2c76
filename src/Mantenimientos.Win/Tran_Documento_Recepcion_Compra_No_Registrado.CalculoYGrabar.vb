' Recalculates the amount fields of a purchase entry form for the chosen calculation type, checks
' the header fields, and copies the values into _BE. Actualizar decides which inputs the user may
' edit and derives the rest from them, using IGV as a percentage and Flag_No_IGV to force the tax
' to zero. Grabar runs Validar_Cabecera first and stops on the first failed check. On success it
' fills _BE, with the sign set by the debit/credit choice, then sets Tag to "1" and closes the
' form.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Partial Public Class Tran_Documento_Recepcion_Compra_No_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    Sub Actualizar()
        ' Type "1" takes tax and total as inputs and works the taxable amount back from the tax.
        ' For example, with IGV 18, a tax of 18 gives an Importe of 100, and a total of 150 leaves
        ' 32 as NoAfecto. A negative remainder is clamped to 0.
        If cbTipoCalculo.EditValue = "1" Then
            txtImporte.Enabled = False
            txtNoAfecto.Enabled = False
            txtPU.Enabled = False
            txtCantidad.Enabled = False
            txtImpuesto.Enabled = True
            txtTotal.Enabled = True
            If Flag_No_IGV Then
                txtImpuesto.EditValue = 0.0
                txtImporte.EditValue = 0.0
            Else
                txtImporte.EditValue = txtImpuesto.EditValue / (IGV / 100)
            End If

            txtNoAfecto.EditValue = IIf((txtTotal.EditValue - txtImpuesto.EditValue - txtImporte.EditValue) < 0.0, 0.0, txtTotal.EditValue - txtImpuesto.EditValue - txtImporte.EditValue)
            txtPU.EditValue = 0.0
            txtCantidad.EditValue = 0.0
        ElseIf cbTipoCalculo.EditValue = "2" Then
            txtImpuesto.Enabled = False
            txtTotal.Enabled = False
            txtPU.Enabled = False
            txtCantidad.Enabled = False
            txtImporte.Enabled = True
            txtNoAfecto.Enabled = True
            If Flag_No_IGV Then
                txtImpuesto.EditValue = 0.0
            Else
                txtImpuesto.EditValue = (txtImporte.EditValue * (1 + (IGV / 100))) - txtImporte.EditValue
            End If
            txtTotal.EditValue = txtImporte.EditValue + txtNoAfecto.EditValue + txtImpuesto.EditValue
            txtPU.EditValue = 0.0
            txtCantidad.EditValue = 0.0
        ElseIf cbTipoCalculo.EditValue = "3" Then
            'cantidad , precio unitario
            txtImporte.Enabled = False
            txtNoAfecto.Enabled = False
            txtImpuesto.Enabled = False
            txtTotal.Enabled = False
            txtPU.Enabled = True
            txtCantidad.Enabled = True
            ' Type "3" derives Importe from unit price times quantity, so 5 × 20 gives 100.
            ' NoAfecto is forced to 0, and tax and total then follow the same formulas as type
            ' "2".
            txtImporte.EditValue = txtPU.EditValue * txtCantidad.EditValue
            txtNoAfecto.EditValue = 0.0
            If Flag_No_IGV Then
                txtImpuesto.EditValue = 0.0
            Else
                txtImpuesto.EditValue = (txtImporte.EditValue * (1 + (IGV / 100))) - txtImporte.EditValue
            End If
            txtTotal.EditValue = txtImporte.EditValue + txtNoAfecto.EditValue + txtImpuesto.EditValue
        End If
    End Sub

    ''' <summary>
    ''' Runs the checks in order. On the first failure it shows an alert, moves focus to the control
    ''' at fault and returns False.
    ''' </summary>
    Public Function Validar_Cabecera() As Boolean
        If busGeneral.Codigo = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir la Cuenta o la Partida o el Concepto", "error", My.Resources.problema)
            busGeneral.Focus()
            Return False
        ElseIf txtGlosa.EditValue = "" Then
            AlertControl1.Show(Me, "Error", "Falta ingresar la glosa", "error", My.Resources.problema)
            txtGlosa.Focus()
            Return False
        ElseIf cbTipoCalculo.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Falta elegir el Tipo de Calculo", "error", My.Resources.problema)
            cbTipoCalculo.Focus()
            Return False
        ElseIf txtImporte.EditValue = 0.0 And txtNoAfecto.EditValue = 0.0 Then
            AlertControl1.Show(Me, "Error", "Ingrese el Importe o el monto no afecto", "error", My.Resources.problema)
            txtImporte.Focus()
            Return False
        ElseIf Plan_Contable_BL.Obtener_Variable(Partida_BL.Obtener_Cuenta(busGeneral.Codigo, _Anio), _Anio, "cc_obligatorio") = "S" Then
            If busCentroCostos.Codigo = Nothing Then
                AlertControl1.Show(Me, "Error", "Falta elegir el Centro de Costos", "error", My.Resources.problema)
                busCentroCostos.Focus()
                Return False
            End If
            Return True
        Else
            Return True
        End If
    End Function

    Sub Grabar()
        If Not Validar_Cabecera() Then Exit Sub

        _BE.Partida = busGeneral.Codigo
        _BE.Partida_Nombre = busGeneral.Descripcion
        ' Reads the flag from the first row of the lookup's table, so that table must hold at
        ' least one row here.
        _BE.Flag_Detraccion = busGeneral.Tabla.Rows(0)("flag_detraccion")
        _BE.Glosa = txtGlosa.EditValue
        ' Stores an empty string when no cost center is chosen.
        If busCentroCostos.Codigo = Nothing Then
            _BE.Centro_Costo = ""
        Else
            _BE.Centro_Costo = busCentroCostos.Codigo
        End If

        _BE.DH = rgDebeHaber.EditValue
        _BE.Tipo_Calculo = cbTipoCalculo.EditValue

        If rgDebeHaber.EditValue = "D" Then
            _BE.Importe = txtImporte.EditValue
            _BE.No_Afecto = txtNoAfecto.EditValue
            _BE.Cantidad = txtCantidad.EditValue
            _BE.PU = txtPU.EditValue
            _BE.Impuesto = txtImpuesto.EditValue
            _BE.Total = txtTotal.EditValue
        Else
            _BE.Importe = txtImporte.EditValue * -1
            _BE.No_Afecto = txtNoAfecto.EditValue * -1
            _BE.Cantidad = txtCantidad.EditValue * -1
            _BE.PU = txtPU.EditValue * -1
            _BE.Impuesto = txtImpuesto.EditValue * -1
            _BE.Total = txtTotal.EditValue * -1
        End If

        ' Marks the close as a completed save before the form is closed.
        Me.Tag = "1"
        Me.Close()
    End Sub

End Class
