' Saves a compensation from this edit form. Grabar checks the header, the accounting period, the
' rows and a zero total, and asks for confirmation. It then has Grabar_Compensacion fill BE, the
' movement lists and the voucher, and sends them to Compensacion_BL.Nuevo or Actualiza depending
' on whether _Id_Registro is zero. The movement lists are rebuilt from TB on every save.
' Actualizar_Labels recomputes txtTotal from TB, so the zero-total check always reflects the
' current rows.
Imports DevExpress.XtraNavBar
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Views.Base
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns


Partial Public Class Tran_Compensacion_Edit
    Inherits DevExpress.XtraEditors.XtraForm


    Public Sub Grabar()
        Try

            ' Commits any cell still being edited in the grid before the total is recomputed, so
            ' the checks below see the value just typed.
            Me.GridView2.UpdateCurrentRow()
            Me.Actualizar_Labels()

            If Me.Validar_Cabecera() = False Then
                Return
            End If

            Dim fec As Date = CDate(deFechaEmision.EditValue)
            Dim Anio As Integer = fec.Year

            Dim fec1 As Date = CDate(deFechaEmision.EditValue)

            ' The closed-period lookup uses the year and month of the emission date and the book
            ' code read from the app settings. A result of "S" stops the save before any row is
            ' checked.
            If Libro_Contable_Cierre_Anio_BL.Obtener_Periodo_Cerrado(Anio, fec1.Month, System.Configuration.ConfigurationManager.AppSettings.Item("codigo_libro_compensacion")) = "S" Then
                Me.AlertControl1.Show(Me, "Error", "El Periodo se encuentra cerrado", "error", My.Resources.problema)
                Exit Sub
            End If


            If TB.Rows.Count = 0 Then
                Me.AlertControl1.Show(Me, "Error", "Ingrese los Docs. para realizar la Compensacion", "error", My.Resources.problema)
                Exit Sub
            End If
            ' Every row needs a nonzero importe, and the first zero found stops the save.
            ' Zero-difference balancing is done through the total check below, not through empty
            ' rows.
            For Each row As DataRow In TB.Rows
                If row("importe") = 0.0 Then
                    Me.AlertControl1.Show(Me, "Error", "Ingrese el Importe del Documento a Compensar", "error", My.Resources.problema)
                    Exit Sub
                End If
            Next

            ' Format with "n" rounds to the culture's default decimals before the comparison. A
            ' residue below that precision counts as zero, while 0.01 is rejected.
            If Format(Me.txtTotal.EditValue, "n") <> 0.0 Then
                Me.AlertControl1.Show(Me, "Error", "El Importe Total de la Compensacion debe ser cero", "error", My.Resources.problema)
                Exit Sub
            End If

            Using f As New Mensaje_Confirmacion

            f.Titulo = "Compensacion"
            f.Mensaje = "¿Desea Grabar la Compensacion?"
            f.ShowDialog()


            ' The save only proceeds when the dialog's Tag is "1" and Respuesta is True. Any other
            ' outcome leaves the record untouched.
            If f.Tag = "1" Then
                If f.Respuesta = True Then

                    ' Must run before the business-layer call, because it fills BE, BE_Prov_Mov,
                    ' BE_Vou and BE_Doc_Mov, which the call sends.
                    Me.Grabar_Compensacion()

                    ' A zero id means the record has not been saved yet. After Nuevo returns a
                    ' positive id, it is kept in _Id_Registro, so a later Grabar on this form goes
                    ' through Actualiza.
                    If _Id_Registro = 0 Then
                        Dim Res As Integer
                        Res = Compensacion_BL.Nuevo(Me.BE, Me.BE_Prov_Mov, Me.BE_Vou, Me.BE_Doc_Mov)
                        If Res > 0 Then
                            Me.AlertControl1.Show(Me, "Nuevo Registro", "Se grabo la Compensacion", "Ok", My.Resources.ok)
                            If _Padre.Visible Then
                                _Padre.Actualizar()
                            End If
                            _Id_Registro = Res
                            Me.Tag = "COMPENSACION-" & CStr(_Id_Registro)
                            Me.Inicio()
                        Else
                            Me.AlertControl1.Show(Me, "Error", "No se grabo la Compensacion", "error", My.Resources.problema)
                        End If
                    Else
                        If Compensacion_BL.Actualiza(Me.BE, Me.BE_Prov_Mov, Me.BE_Vou, Me.BE_Doc_Mov) Then
                            Me.AlertControl1.Show(Me, "Compensacion Actualizada", "Se actualizo la Compensacion", "Ok", My.Resources.ok)

                            If _Padre.Visible Then
                                _Padre.Actualizar()
                            End If
                        Else
                            Me.AlertControl1.Show(Me, "Error", "No se actualizo la Compensacion", "error", My.Resources.problema)
                        End If
                    End If
                End If
            End If
            End Using


        Catch ex As Exception
            ' Any exception, including a failed conversion of a null grid value, ends here with
            ' the generic support message and ex.Message.
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Grabar_Movimiento_Provision()

        BE_Prov_Mov = New List(Of Provision_BE.MovimientoBE)
        Dim prov_mov As Provision_BE.MovimientoBE


        ' Only unregistered rows linked to a provision produce a provision movement. Rows with
        ' idprovision of zero or less are left out.
        For Each row As DataRow In TB.Select("no_registrado='N' AND idprovision>0")
            prov_mov = New Provision_BE.MovimientoBE
            prov_mov.IdProvision = row("idprovision")
            prov_mov.Codigo_Banco = ""
            prov_mov.Cuenta_Banco = ""
            prov_mov.Secuencia = 0
            prov_mov.Tipo_Pago = "03"
            prov_mov.Cheque = 0
            ' Relies on Grabar_Compensacion having set BE.Fecha and BE.Tipo_Cambio before calling
            ' this method.
            prov_mov.Fecha = Me.BE.Fecha
            prov_mov.Importe = Math.Abs(row("importe"))

            ' Conversion uses the row's own rate. For example, with soles, importe -350 and
            ' tipo_cambio 3.5 give 350 soles and 100 dollars. With dollars, 100 at 3.5 gives 350
            ' soles. Math.Abs drops the sign in both cases.
            If Me.cbMoneda.EditValue = "01" Then
                prov_mov.Importe_Soles = Math.Abs(row("importe"))
                prov_mov.Importe_Dolares = Math.Abs(row("importe")) / row("tipo_cambio")
                prov_mov.Moneda = "S"
            Else
                prov_mov.Importe_Soles = Math.Abs(row("importe")) * row("tipo_cambio")
                prov_mov.Importe_Dolares = Math.Abs(row("importe"))
                prov_mov.Moneda = "$"
            End If

            ' The stored rate is the header rate, even though the amounts above were converted
            ' with the row's rate.
            prov_mov.Tipo_Cambio = Me.BE.Tipo_Cambio
            prov_mov.DTC = row("dtc")
            prov_mov.Es_Detraccion = "N"

            prov_mov.IdCompensacion = 0
            Me.BE_Prov_Mov.Add(prov_mov)
        Next
    End Sub


    Sub Grabar_Movimiento_Documento()

        BE_Doc_Mov = New List(Of Documento_Transaccion_BE.MovimientoBE)
        Dim DocTran_mov As Documento_Transaccion_BE.MovimientoBE

        ' Only unregistered rows linked to a document transaction produce a document movement. A
        ' row with both ids set yields both a provision and a document movement.
        For Each row As DataRow In TB.Select("no_registrado='N' AND idtransaccion>0")
            DocTran_mov = New Documento_Transaccion_BE.MovimientoBE
            DocTran_mov.idtransaccion = row("idtransaccion")
            DocTran_mov.codigo_banco = ""
            DocTran_mov.cuenta_banco = ""
            DocTran_mov.secuencia = 0
            DocTran_mov.cheque = 0
            DocTran_mov.fecha = BE.Fecha
            DocTran_mov.importe_mn = Math.Abs(row("importe_soles"))
            DocTran_mov.importe_me = Math.Abs(row("importe_dolares"))
            DocTran_mov.codigo_moneda = row("codigo_moneda")
            ' The amount follows the document's own currency, not the form's currency. A dollar
            ' document on a soles compensation still stores its dollar amount here.
            If row("codigo_moneda") = "01" Then
                DocTran_mov.importe = Math.Abs(row("importe_soles"))
            Else
                DocTran_mov.importe = Math.Abs(row("importe_dolares"))
            End If
            DocTran_mov.tipo_cambio = Me.BE.Tipo_Cambio

            DocTran_mov.dif_tc = row("dtc")

            Me.BE_Doc_Mov.Add(DocTran_mov)
        Next

    End Sub


    Sub Grabar_Compensacion()

        Me.BE.IdAuditoria = Me.IdAuditoria
        Me.BE.IdVoucher = Me.IdVoucher
        Me.BE.IdCompensacion = _Id_Registro

        ' With no project selected, IdProyecto is saved as 0.
        If Me.busProyecto.Codigo = Nothing Then
            Me.BE.IdProyecto = 0
        Else
            Me.BE.IdProyecto = CInt(Me.busProyecto.Codigo)
        End If

        Me.Actualizar_Labels()

        Me.BE.Importe = CDec(Me.txtTotal.EditValue)
        Me.BE.Tipo_Cambio = CDec(Me.txtTipoCambio.EditValue)
        Me.BE.Glosa = CStr(Me.txtGlosa.EditValue)
        Me.BE.Fecha = CDate(Me.deFechaEmision.EditValue)
        Me.BE.Tipo_Persona = CInt(Me.cbTipoAuxiliar.EditValue)
        Me.BE.IdPersona = CInt(Me.busAuxiliar.Codigo)
        Me.BE.Codigo_Moneda = CStr(Me.cbMoneda.EditValue)
        ' Only "C" and "P" set the flags. Any other value leaves Por_Pagar and Por_Cobrar as they
        ' were on BE.
        If Me.rgCobrarPagar.EditValue = "C" Then
            Me.BE.Por_Pagar = "N"
            Me.BE.Por_Cobrar = "S"
        ElseIf Me.rgCobrarPagar.EditValue = "P" Then
            Me.BE.Por_Pagar = "S"
            Me.BE.Por_Cobrar = "N"
        End If

        ' These three builders read BE.Fecha and BE.Tipo_Cambio, so they must run after the header
        ' assignments above.
        Me.Grabar_Movimiento_Provision()

        Me.Grabar_Movimiento_Documento()

        Me.Grabar_Voucher()

        Dim iTem As Integer = 0

        Dim aLit As New List(Of Compensacion_BE.DetalleBE)
        Dim aItem As Compensacion_BE.DetalleBE

        ' One detail is built per TB row, numbered from 1 in row order. This includes rows that
        ' produced no movement. A DBNull in any converted column throws and aborts the save.
        For Each row As DataRow In Me.TB.Rows
            iTem += 1
            aItem = New Compensacion_BE.DetalleBE
            aItem.Item = iTem
            aItem.Cuenta = Trim(CStr(row("cuenta")))
            aItem.Partida = Trim(CStr(row("partida")))
            aItem.Codigo_Concepto = CInt(row("codigo_concepto"))
            aItem.Tipo_Persona = CInt(row("tipo_persona"))
            aItem.IdPersona = CInt(row("idpersona"))
            aItem.Glosa = CStr(row("glosa"))
            aItem.Tipo_Cambio = CDec(row("tipo_cambio"))
            aItem.Codigo_Documento = Trim(CStr(row("codigo_documento")))
            aItem.Documento = Trim(CStr(row("documento")))
            aItem.IdProvision = CInt(row("idprovision"))
            aItem.IdTransaccion = CInt(row("idtransaccion"))
            aItem.Codigo_Moneda = CStr(row("codigo_moneda"))
            aItem.Centro_Costo = Trim(CStr(row("centro_costo")))
            aItem.DH = CStr(row("dh"))
            aItem.Importe = CDec(row("importe"))
            aItem.No_Registrado = CStr(row("no_registrado"))
            aItem.Analitico_Contable = CStr(row("analitico_contable"))
            aItem.Tipo_Cambio_Original = CDec(row("tipo_cambio_original"))
            aItem.Adelanto = CStr(row("adelanto"))
            aItem.DTC = CDec(row("dtc"))
            aItem.Codigo_Banco = Trim(CStr(row("codigo_banco")))
            aItem.Cuenta_Banco = Trim(CStr(row("cuenta_banco")))
            aItem.Secuencia = CInt(row("secuencia"))
            aItem.Cheque = CInt(row("cheque"))
            aItem.Cheque_Item = CInt(row("cheque_item"))
            aItem.IdAuditoria_Cheque_Recibo = CInt(row("idauditoria_cheque_recibo"))
            aItem.IdAnexo = CInt(row("idanexo"))

            aLit.Add(aItem)

        Next
        Me.BE.Detalles = aLit


    End Sub


    Public Sub Actualizar_Labels()

        ' The total adds each row's importe and exchange-difference (dtc). For example, rows (100,
        ' 0) and (-98, -2) sum to 0, which lets Grabar accept them.
        Total = 0.0

        For Each row As DataRow In Me.TB.Rows
            Total += row("importe") + row("dtc")
        Next

        Me.txtTotal.EditValue = Total


    End Sub


End Class
