' Validates the header of an internal stock movement form, builds the accounting voucher for its
' detail rows and checks the user's write privilege. Validar_Cabecera returns True when at least
' one check fails, so True means "invalid". voucher reads the form controls and every row of TB
' and leaves the result in the shared field BEVou, with its detail lines attached.
' ValidaPrivilegios returns True when the operation may go ahead. The methods share the form's
' controls and the fields BE, TB and BEVou.
Imports System.Configuration
Imports DevExpress.XtraEditors.Controls
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class ParteEditMovInternos_BK
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The checks do not stop at the first failure. Every failing check shows its own alert, and
    ''' focus ends on the control of the last one that moved it. The caller must read True as a
    ''' rejection.
    ''' </summary>
    Public Function Validar_Cabecera() As Boolean
        Dim rpta As Boolean = False

        If cbAlmacen.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Almacén", "", My.Resources.problema)
            cbAlmacen.Focus()
            rpta = True
        End If
        If txtTipoCambio.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta ingresar el Tipo de Cambio", "", My.Resources.problema)
            txtTipoCambio.Focus()
            rpta = True
        End If

        If cbMovimiento.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir el Movimiento", "", My.Resources.problema)
            cbMovimiento.Focus()
            rpta = True
        End If

        If cbMoneda.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Falta elegir la Moneda", "", My.Resources.problema)
            cbMoneda.Focus()
            rpta = True
        End If

        ' When an inverse movement is expected, the selected movement's idmovimiento_inverso
        ' column must hold a value. A DBNull there blocks the save but does not move focus.
        If TipoMovimientoInverso > 0 Then
            If IsDBNull(cbMovimiento.GetColumnValue("idmovimiento_inverso")) Then
                AlertControl1.Show(Me, "Denegado", "Debe configurar el movimiento inverso para este proceso.", "", My.Resources.problema)
                rpta = True
            End If
        End If

        ' Besides an empty value, this also rejects a movement whose displayed text is blank.
        ' Because Or does not short-circuit, both sides are always evaluated.
        If cbMovimiento.EditValue = Nothing Or cbMovimiento.Text = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe ingresar un Tipo de Movimiento.", "", My.Resources.problema)
            cbMovimiento.Focus()
            rpta = True
        End If

        ' A missing FLAG_AUTOMATICO is read as "N", so only an explicit "S" blocks automatic
        ' movements.
        If IIf(IsDBNull(cbMovimiento.GetColumnValue("FLAG_AUTOMATICO")), "N", cbMovimiento.GetColumnValue("FLAG_AUTOMATICO")) = "S" Then
            AlertControl1.Show(Me, "Denegado", "No puede generar o modificar un documento con Movimiento Automatico", "", My.Resources.problema)
            cbMovimiento.Focus()
            rpta = True
        End If

        ' A document that came from another kardex entry is never editable here. A document with a
        ' destination link is editable only by the user ids listed in the next check.
        If BE.Idkardex_origen > 0 Then
            AlertControl1.Show(Me, "Denegado", "No puede generar o modificar un documento vinculado", "", My.Resources.problema)
            cbMovimiento.Focus()
            rpta = True
        End If

        If BE.Idkardex_destino > 0 And (ConfigurationManager.AppSettings("usuario_id") <> "USUARIO1" And ConfigurationManager.AppSettings("usuario_id") <> "Q" And ConfigurationManager.AppSettings("usuario_id") <> "USUARIO2" And ConfigurationManager.AppSettings("usuario_id") <> "USUARIO3") Then
            AlertControl1.Show(Me, "Denegado", "No puede generar o modificar un documento vinculado", "", My.Resources.problema)
            cbMovimiento.Focus()
            rpta = True
        End If

        ' With code conversion on, each row's target code must exist. A null code is passed as "".
        ' Each failing row raises its own alert.
        If FlagCambioCodigo Then
            For Each row As DataRow In TB.Rows
                If Not TelviZo.BusinessLogic.Producto_BL.validarCodigoExiste(IIf(IsDBNull(row.Item("codigo_producto_conversion")), "", row.Item("codigo_producto_conversion"))) Then
                    AlertControl1.Show(Me, "Denegado", "El código destino " & IIf(IsDBNull(row.Item("codigo_producto_conversion")), "", row.Item("codigo_producto_conversion")) & _
                                       " no existe, verifique nuevamente.", "", My.Resources.problema)
                    rpta = True
                End If
            Next
        End If
        Return rpta
    End Function



    ''' <summary>
    ''' Each row of TB produces two voucher lines with the same amount. The debit goes to the row's
    ''' consumption account and the credit to its cost account, so the voucher balances row by row.
    ''' </summary>
    Public Sub voucher()

        Dim importe As Decimal
        Dim DtCuenta As New DataTable
        Dim Costo As Decimal
        Dim Tabla1 As New DataTable
        Dim glosa As String

        Tabla1 = TelviZo.BusinessLogic.Persona_BL.traerPersonasVinculadas

        DtCuenta.Columns.Add("cuenta", GetType(String))

        Dim drNew As DataRow = Nothing

        For Each dr As DataRow In TB.Rows

            If DtCuenta.Select("cuenta='" & dr.Item("cuenta_consumo") & "'").Count = 0 Then

                drNew = DtCuenta.NewRow()
                drNew.Item("cuenta") = dr.Item("cuenta_consumo")
                DtCuenta.Rows.Add(drNew)

            End If

            DtCuenta.AcceptChanges()
        Next

        Dim Secuencia = 0

        Dim colDetalle As New List(Of Voucher_BE)
        BEVou = New Voucher_BE
        Dim DetVou As New List(Of TelviZo.BusinessEntities.Voucher_BE.DetalleBE)

        Dim al As String = ""

        ' The gloss is "PS DEL " plus the issue date plus al, which stays empty here. Status "05"
        ' appends " - ANULADO".
        For Each row As DataRow In TB.Rows

            If BE.Codigo_Estado = "05" Then
                glosa = "PS DEL " & deFechaEmision.EditValue & " " & al & " - ANULADO"
            Else
                glosa = "PS DEL " & deFechaEmision.EditValue & " " & al
            End If


            ' BEVou is rebuilt on every row from the same form values, so after the loop it holds
            ' the last row's copy. If TB has no rows, BEVou stays the instance from before the
            ' loop, with no header values set and an empty detail list.
            BEVou = New Voucher_BE

            BEVou.Anio = CType(deFechaEmision.EditValue, Date).Year
            BEVou.Mes = CType(deFechaEmision.EditValue, Date).Month
            BEVou.Codigo_Libro = cbMovimiento.GetColumnValue("codigo_libro_consumo")
            BEVou.Fecha = deFechaEmision.EditValue
            BEVou.Glosa = glosa
            BEVou.Tipo_Cambio = txtTipoCambio.EditValue
            BEVou.Flag_Automatico = "S"
            BEVou.Codigo_Moneda = cbMoneda.EditValue
            ' Currency code "01" maps to "S"; any other code maps to "D".
            BEVou.Moneda = IIf(cbMoneda.EditValue = "01", "S", "D")
            BEVou.IdAuditoria = BE.idauditoria_voucher
            BEVou.IdVoucher = BE.idvoucher

            ' Secuencia advances twice per row. Row 1 gives 1 for the debit and 2 for the credit,
            ' and row 2 gives 3 and 4.
            Secuencia = Secuencia + 1
            Dim DetalleBE As New TelviZo.BusinessEntities.Voucher_BE.DetalleBE

            DetalleBE.Secuencia = Secuencia
            DetalleBE.Cuenta = IIf(IsDBNull(row.Item("cuenta_consumo")), "", row.Item("cuenta_consumo"))
            DetalleBE.Codigo_producto = row.Item("codigo_producto")
            DetalleBE.Partida = row.Item("partida")
            DetalleBE.Codigo_Concepto = 0
            DetalleBE.Tipo_Persona = 1
            DetalleBE.Glosa = glosa
            DetalleBE.Codigo_Documento = Codigo_Documento
            DetalleBE.Documento = txtNumero_documento.EditValue
            DetalleBE.Centro_Costo = ""
            DetalleBE.DH = "D"
            ' A warehouse without a project id falls back to project 0.
            DetalleBE.IdProyecto = IIf(IsDBNull(cbAlmacen.GetColumnValue("idproyecto")), 0, cbAlmacen.GetColumnValue("idproyecto"))
            DetalleBE.Fecha = deFechaEmision.EditValue
            DetalleBE.Fecha_Vencimiento = Nothing
            DetalleBE.Flag_Inafecto = "S"
            DetalleBE.Flag_Afecto = "N"
            DetalleBE.Tipo_Cambio = BEVou.Tipo_Cambio
            DetalleBE.Codigo_Moneda = BEVou.Codigo_Moneda
            DetalleBE.Moneda = BEVou.Moneda

            Dim fecha As DateTime = DateAdd(DateInterval.Day, -1, CType(deFechaEmision.EditValue, Date))
            ' The unit cost comes from the kardex for this product and warehouse. For example, a
            ' cost of 2.50 and a quantity of 4 give an amount of 10.00.
            Costo = TelviZo.BusinessLogic.Kardex_BL.buscarCostoPorProducto(row.Item("codigo_producto"), cbAlmacen.EditValue)

            importe = Costo * row.Item("cantidad")

            ' The local amount is rounded to two places. The foreign amount is the unrounded
            ' amount divided by the exchange rate, so 10 / 3.5 gives 2.857142…
            DetalleBE.Importe_Soles = Math.Round(importe, 2, MidpointRounding.AwayFromZero)
            DetalleBE.Importe_Dolares = importe / txtTipoCambio.EditValue
            DetVou.Add(DetalleBE)

            ' The credit line copies the debit line's fields except for the cost account and the
            ' "H" side.
            DetalleBE = New TelviZo.BusinessEntities.Voucher_BE.DetalleBE
            Secuencia = Secuencia + 1

            DetalleBE.Secuencia = Secuencia
            DetalleBE.Cuenta = IIf(IsDBNull(row.Item("cuenta_costo")), "", row.Item("cuenta_costo"))
            DetalleBE.Codigo_producto = row.Item("codigo_producto")
            DetalleBE.Partida = row.Item("partida")
            DetalleBE.Codigo_Concepto = 0
            DetalleBE.Tipo_Persona = 1
            DetalleBE.Glosa = glosa
            DetalleBE.Codigo_Documento = Codigo_Documento
            DetalleBE.Documento = txtNumero_documento.EditValue
            DetalleBE.Centro_Costo = ""
            DetalleBE.DH = "H"
            DetalleBE.IdProyecto = IIf(IsDBNull(cbAlmacen.GetColumnValue("idproyecto")), 0, cbAlmacen.GetColumnValue("idproyecto"))
            DetalleBE.Fecha = deFechaEmision.EditValue
            DetalleBE.Fecha_Vencimiento = Nothing
            DetalleBE.Flag_Inafecto = "S"
            DetalleBE.Flag_Afecto = "N"
            DetalleBE.Tipo_Cambio = BEVou.Tipo_Cambio
            DetalleBE.Codigo_Moneda = BEVou.Codigo_Moneda
            DetalleBE.Moneda = BEVou.Moneda
            ' The local amount is rounded to two decimals, half away from zero, on both lines. An
            ' amount of 10.125 becomes 10.13 on the debit and on the credit.
            DetalleBE.Importe_Soles = Math.Round(importe, 2, MidpointRounding.AwayFromZero)
            DetalleBE.Importe_Dolares = importe / txtTipoCambio.EditValue
            DetVou.Add(DetalleBE)

        Next

        ' The detail list is attached only after the loop, so it covers every row while the header
        ' comes from the last iteration.
        BEVou.detalles = DetVou
    End Sub


    ''' <summary>
    ''' The "W" privilege for the selected warehouse and movement is required, but user id "Q" is
    ''' exempt. Because And does not short-circuit, the privilege lookup still runs for "Q". A
    ''' denial shows an alert and returns False.
    ''' </summary>
    Public Function ValidaPrivilegios() As Boolean

        If Not TelviZo.BusinessLogic.Almacen_Privilegio_BL.ValidarPrivilegios(cbAlmacen.EditValue, cbMovimiento.EditValue, "W") And Not ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then

            AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)

            Return False

        End If

        Return True

    End Function


End Class
