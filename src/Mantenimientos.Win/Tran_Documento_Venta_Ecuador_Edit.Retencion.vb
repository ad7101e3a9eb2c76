' Handles the withholding and payment movements for the sales document edit form. retencion opens
' a modal dialog with the document total and transaction id. It copies the confirmed values into
' the form-level BERetencion, builds one movement flagged as a withholding, and inserts or updates
' both through Documento_Transaccion_BL. movimientoDocumento builds a payment movement from the
' form's total and appends it to the form-level BEmovimiento list. Both read Id_Registro and
' IdAuditoria from the form.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports Reportes
Imports DevExpress.XtraReports.UI
Imports Reportes.Win

Partial Public Class Tran_Documento_Venta_Ecuador_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub retencion()
        Dim FrmRestecion As Retencion
        FrmRestecion = New Retencion()
        Try
            FrmRestecion.Importe_documento = CDec(txtTotal.EditValue)
            FrmRestecion.Idtransaccion = Id_Registro
            FrmRestecion.ShowDialog()
            ' Values are copied and saved only when the dialog leaves Tag equal to 1; any other
            ' Tag falls straight through to disposing the dialog.
            If FrmRestecion.Tag = 1 Then
                ' Non-numeric text in these editors makes the conversions throw, and the Catch
                ' below turns that into an error alert.
                BERetencion.Numero_establecimiento = CInt(FrmRestecion.txtEstablecimiento.EditValue)
                BERetencion.Punto_emision = CInt(FrmRestecion.txtPuntoEmision.EditValue)
                BERetencion.Numero_documento = CInt(FrmRestecion.txtNumero.EditValue)
                BERetencion.Rubro = CStr(FrmRestecion.txtRubro.EditValue)
                BERetencion.Autorizacion = CStr(FrmRestecion.txtAutorizacion.EditValue)
                BERetencion.Porcentaje = CInt(FrmRestecion.txtPorcentaje.EditValue)
                BERetencion.Importe = CDec(FrmRestecion.txtImporte.EditValue)
                BERetencion.Idtransaccion = Id_Registro

                Dim ListaMovimiento As New List(Of Documento_Transaccion_BE.MovimientoBE)
                Dim movimiento As New Documento_Transaccion_BE.MovimientoBE


                movimiento.flag_retencion = "S"
                movimiento.idtransaccion = Id_Registro
                movimiento.codigo_banco = ""
                movimiento.cuenta_banco = ""
                movimiento.fecha = Now
                ' The withholding is booked with the same amount in all three amount fields,
                ' exchange rate 1 and no difference, so an Importe of 12.50 gives 12.50, 12.50 and
                ' 12.50.
                movimiento.importe = BERetencion.Importe
                movimiento.importe_me = BERetencion.Importe
                movimiento.importe_mn = BERetencion.Importe
                movimiento.tipo_cambio = 1
                movimiento.dif_tc = 0
                movimiento.codigo_moneda = "01"
                movimiento.idauditoria = IdAuditoria
                movimiento.idcompensacion = 0
                movimiento.idliquidacion = 0
                movimiento.idfinanciamiento = 0
                ListaMovimiento.Add(movimiento)

                ' "N" from the dialog means no record exists yet, so the data is inserted; any
                ' other value routes it to the update call.
                If FrmRestecion.ExisteRetencion = "N" Then
                    Dim resultado = Documento_Transaccion_BL.guardaRetencionEcuador(BERetencion, ListaMovimiento)

                    If resultado Then
                        AlertControl1.Show(Me, "Exito", "Se guadaron los datos de retención.", "", My.Resources.accept)
                    Else
                        AlertControl1.Show(Me, "Proceso denegado", "No se guardaron los dato.", "", My.Resources.problema)
                    End If
                Else

                    Dim resultado = Documento_Transaccion_BL.actualizaRetencionEcuador(BERetencion, ListaMovimiento)

                    If resultado Then
                        AlertControl1.Show(Me, "Exito", "Se Actualziacion los datos de retención.", "", My.Resources.accept)
                    Else
                        AlertControl1.Show(Me, "Proceso denegado", "No se guardaron los dato.", "", My.Resources.problema)
                    End If
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", ex.Message, My.Resources.problema)
        Finally
            ' Runs on success, cancel and error alike, so the dialog is always released.
            FrmRestecion.Dispose()
        End Try
    End Sub


    Public Sub movimientoDocumento()
        Dim addMovimiento As New Documento_Transaccion_BE.MovimientoBE
        TBFormaPago = FormaPagoBL.listarTodos
        Dim codforpago As String = ""

        ' Each credit-flagged row overwrites codforpago, so the last matching row wins; with no
        ' matching row it stays "".
        For Each dr As DataRow In TBFormaPago.Select("flag_credito='S'")
            codforpago = dr("codigo_forpag")
        Next
        ' Only a credit payment fills the movement, using "000" for bank and account and the
        ' document total for every amount.
        If cbFormaPago.EditValue = codforpago Then
            addMovimiento.codigo_banco = "000"
            addMovimiento.codigo_moneda = cbMoneda.EditValue
            addMovimiento.cuenta_banco = "000"
            addMovimiento.importe = CDec(txtTotal.EditValue)
            addMovimiento.fecha = Now
            addMovimiento.idtransaccion = Id_Registro
            addMovimiento.codigo_estado = "01"
            addMovimiento.flag_cancelacion_auto = "S"
            addMovimiento.flag_pos = "N"
            addMovimiento.idauditoria = IdAuditoria
            addMovimiento.importe_mn = CDec(txtTotal.EditValue)
            addMovimiento.importe_me = CDec(txtTotal.EditValue)
            addMovimiento.codigo_forma_pagoventa = cbFormaPago.EditValue
        End If

        ' The append sits after the If, so a movement is added on every call, filled or not.
        BEmovimiento.Add(addMovimiento)
    End Sub

End Class
