' Turns the grid rows in TB into an accounting voucher and checks warehouse privileges. voucher
' takes its header values from the form controls: emission date, movement, currency, exchange rate
' and auxiliary person. For each grid row it prices the product through Kardex_BL. It then adds a
' debit line on the consumption account and a credit line of the same amount on the cost account.
' The result is left in the shared BEVou field with every line in its detalles. ValidaPrivilegios
' shows a denial alert and returns False when the write check fails.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration

Partial Public Class ParteEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns nothing; the built voucher is read from BEVou afterwards. With an empty TB, BEVou
    ''' stays the fresh voucher created below, with an empty detail list and no header values set.
    ''' </summary>
    Public Sub voucher()

        Dim dt = New DataTable
        Dim tbCuentas = New DataTable
        tbCuentas = Persona_BL.traerPersonasVinculadas()
        dt.Columns.Add("cuenta", GetType(String))
        Dim dr As DataRow = Nothing

        For Each drs As DataRow In TB.Rows ' recorremos cada fila del dtGrilla
            If dt.Select("cuenta='" & drs("cuenta_consumo") & "'").Count = 0 Then 'Verifica las nombres de cuentas como no se repitan
                dr = dt.NewRow 'Agrega una fila al datatable
                dr("cuenta") = drs("cuenta_consumo")
                dt.Rows.Add(dr)
            End If
            dt.AcceptChanges()
        Next

        ' Incremented twice per grid row, so the first row's lines get 1 and 2, the second row's 3
        ' and 4.
        Dim sec = 0 'Secuancia del detalle del voucher

        Dim listVou As New List(Of Voucher_BE) 'Lista del voucher
        BEVou = New Voucher_BE() 'Inicializa el voucher

        Dim listDet As New List(Of Voucher_BE.DetalleBE) 'Lista del detalle del voucher

        Dim auxiliar = ""

        ' Only the first row of the auxiliary lookup table is used; with no table the gloss ends
        ' with an empty name.
        If Not IsNothing(busAuxiliar.Tabla) Then
            auxiliar = busAuxiliar.Tabla.Rows.Item(0)("persona") 'Selecciona el nombre del auxiliar
        Else
            auxiliar = ""
        End If

        For Each drs As DataRow In TB.Rows ' recorremos cada fila del dtGrilla
            'Carga la cabezera del Voucher
            Dim glosa As String
            ' Status "05" adds the " - ANULADO" suffix; the same gloss goes on the header and on
            ' both detail lines of the row.
            If BE.Codigo_Estado = "05" Then
                glosa = "PS DEL " & deFechaEmision.EditValue & " " & auxiliar & " - ANULADO"
            Else
                glosa = "PS DEL " & deFechaEmision.EditValue & " " & auxiliar

            End If

            ' The header is rebuilt on every row from the same form controls, so the object that
            ' receives detalles after the loop is the one built for the last row.
            BEVou = New Voucher_BE()

            BEVou.Anio = CDate(deFechaEmision.EditValue).Year
            BEVou.Mes = CDate(deFechaEmision.EditValue).Month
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
            'Carga el detalle del voucher con los productos del DataTable
            sec = sec + 1
            Dim DocBE1 As Voucher_BE.DetalleBE = New Voucher_BE.DetalleBE()
            DocBE1.Secuencia = sec
            DocBE1.Cuenta = IIf(IsDBNull(drs("cuenta_consumo")) = True, "", drs("cuenta_consumo"))
            DocBE1.Codigo_producto = drs("codigo_producto")
            DocBE1.Partida = drs("partida")
            DocBE1.Codigo_Concepto = 0
            DocBE1.Tipo_Persona = 1
            DocBE1.IdPersona = busAuxiliar.Codigo
            DocBE1.Glosa = glosa
            DocBE1.Codigo_Documento = Codigo_Documento
            DocBE1.Documento = txtNumero_documento.EditValue
            DocBE1.Centro_Costo = ""
            DocBE1.DH = "D"
            DocBE1.IdProyecto = IIf(IsDBNull(cbAlmacen.GetColumnValue("idproyecto")) = True, 0, cbAlmacen.GetColumnValue("idproyecto"))
            ' Analitico gets the auxiliary's identity number when one is chosen; a code of Nothing
            ' or "0" leaves it empty.
            If busAuxiliar.Codigo = Nothing Or busAuxiliar.Codigo = "0" Then
                DocBE1.Analitico = ""
            Else
                DocBE1.Analitico = busAuxiliar.Tabla.Rows.Item(0)("numero_identidad")
            End If
            DocBE1.Fecha = deFechaEmision.EditValue
            DocBE1.Fecha_Vencimiento = Nothing
            DocBE1.Flag_Inafecto = "S"
            DocBE1.Flag_Afecto = "N"
            DocBE1.Tipo_Cambio = BEVou.Tipo_Cambio
            DocBE1.Codigo_Moneda = BEVou.Codigo_Moneda
            DocBE1.Moneda = BEVou.Moneda

            Dim rangoFecha As DateTime
            Dim dtcosto As Decimal
            Dim mntTotal As Decimal

            rangoFecha = DateAdd(DateInterval.Day, -1, deFechaEmision.EditValue)
            ' The unit cost comes from Kardex for this product in the selected warehouse and is
            ' multiplied by the row quantity; for example, a cost of 2.5 and a quantity of 4 give
            ' 10.
            dtcosto = Kardex_BL.buscarCostoPorProducto(drs("codigo_producto"), cbAlmacen.EditValue)
            mntTotal = dtcosto * drs("cantidad")
            DocBE1.Importe_Soles = Math.Round(mntTotal, 2, MidpointRounding.AwayFromZero)
            ' The dollar amount is not rounded: 10 at an exchange rate of 3.75 stores 2.666...,
            ' while the soles amount keeps two decimals.
            DocBE1.Importe_Dolares = mntTotal / txtTipoCambio.EditValue
            listDet.Add(DocBE1)

            ' The credit line repeats the debit line except for the cost account, the H side and
            ' its own sequence number, so each grid row produces a balanced pair.
            Dim DocBE2 As Voucher_BE.DetalleBE = New Voucher_BE.DetalleBE()
            sec = sec + 1
            DocBE2.Secuencia = sec
            DocBE2.Cuenta = IIf(IsDBNull(drs("cuenta_costo")) = True, "", drs("cuenta_costo"))

            DocBE2.Codigo_producto = drs("codigo_producto")
            DocBE2.Partida = drs("partida")
            DocBE2.Codigo_Concepto = 0
            DocBE2.Tipo_Persona = 1
            DocBE2.IdPersona = busAuxiliar.Codigo
            DocBE2.Glosa = glosa
            DocBE2.Codigo_Documento = Codigo_Documento
            DocBE2.Documento = txtNumero_documento.EditValue
            DocBE2.Centro_Costo = ""
            DocBE2.DH = "H"
            DocBE2.IdProyecto = IIf(IsDBNull(cbAlmacen.GetColumnValue("idproyecto")) = True, 0, cbAlmacen.GetColumnValue("idproyecto"))

            If busAuxiliar.Codigo = Nothing Or busAuxiliar.Codigo = "0" Then
                DocBE2.Analitico = ""
            Else
                DocBE2.Analitico = busAuxiliar.Tabla.Rows.Item(0)("numero_identidad")
            End If

            DocBE2.Fecha = deFechaEmision.EditValue
            DocBE2.Fecha_Vencimiento = Nothing
            DocBE2.Flag_Inafecto = "S"
            DocBE2.Flag_Afecto = "N"

            DocBE2.Tipo_Cambio = BEVou.Tipo_Cambio
            DocBE2.Codigo_Moneda = BEVou.Codigo_Moneda
            DocBE2.Moneda = BEVou.Moneda

            ' The debit and credit amounts in soles are both rounded to 2 decimals, half away from
            ' zero; for example, 10.125 becomes 10.13 on both lines.
            DocBE2.Importe_Soles = Math.Round(mntTotal, 2, MidpointRounding.AwayFromZero)
            DocBE2.Importe_Dolares = mntTotal / txtTipoCambio.EditValue
            listDet.Add(DocBE2)

        Next

        ' Every detail line from all rows is attached at once to the last header built.
        BEVou.detalles = listDet


    End Sub
    Public Function ValidaPrivilegios() As Boolean

        ' Uses And rather than AndAlso, so both the privilege call and the configuration read
        ' always run. Access is denied only when the write ("W") check for the chosen warehouse
        ' and movement fails and the usuario_id setting is not "Q".
        If Not TelviZo.BusinessLogic.Almacen_Privilegio_BL.ValidarPrivilegios(cbAlmacen.EditValue, cbMovimiento.EditValue, "W") And
                Not ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then
            AlertControl1.Show(Me, "Denegado",
                           "No tiene privilegios para realizar esta operación",
                           "", My.Resources.problema)
            ' False is returned only after the denial alert has been shown on this form.
            Return False
        End If
        Return True

    End Function
End Class
