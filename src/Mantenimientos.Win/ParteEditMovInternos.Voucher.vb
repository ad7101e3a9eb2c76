' Turns the rows of the form's TB table into an accounting voucher and checks the user's warehouse
' privileges before an operation. voucher reads the header values (emission date, movement book,
' currency, exchange rate) from the form's editors. It reads the auxiliary person from
' busAuxiliar. For each TB row it adds a debit line on the consumption account and a matching
' credit line on the cost account, both valued at the product's average cost. The result is left
' in the shared BEVou field, and detalles is assigned only after the loop. ValidaPrivilegios is
' independent of voucher and reports denial through AlertControl1.
Imports System.Configuration
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class ParteEditMovInternos
    Inherits DevExpress.XtraEditors.XtraForm


    Sub voucher()

        Dim dtw_cuenta_editado As New DataTable
        Dim dtw_cuenta As DataTable = Persona_BL.traerPersonasVinculadas()
        dtw_cuenta_editado.Columns.Add("cuenta", GetType(String))


        Dim drv_cuenta As DataRow = Nothing

        For Each row As DataRow In TB.Rows


            ' Builds a table of distinct cuenta_consumo values: an account is added only when a
            ' Select on the accumulated table finds no match for it.
            If (dtw_cuenta_editado.Select("cuenta='" & row.Item("cuenta_consumo") & "'")).Count = 0 Then

                drv_cuenta = dtw_cuenta_editado.NewRow()
                drv_cuenta.Item("cuenta") = row.Item("cuenta_consumo")
                dtw_cuenta_editado.Rows.Add(drv_cuenta)

            End If

            dtw_cuenta_editado.AcceptChanges()

        Next


        Dim secuenciaDetalle As Integer = 0
        Dim MyLista As New List(Of Voucher_BE)
        BEVou = New Voucher_BE
        Dim lista As New List(Of Voucher_BE.DetalleBE)
        Dim nombrePersona As String = ""

        ' The person's name is taken from the first row of the auxiliary's table, so that table
        ' must have at least one row whenever it is not Nothing.
        If Not IsNothing(busAuxiliar.Tabla) Then
            nombrePersona = busAuxiliar.Tabla.Rows(0).Item("persona")
        Else
            nombrePersona = ""
        End If

        Dim glosa As String


        For Each item As DataRow In TB.Rows

            ' Estado "05" marks the document as cancelled, so the gloss gets the " - ANULADO"
            ' suffix; every line of the voucher reuses this gloss.
            If (BE.Codigo_Estado = "05") Then
                glosa = "PS DEL " & deFechaEmision.EditValue & " " & nombrePersona & " - ANULADO"
            Else
                glosa = "PS DEL " & deFechaEmision.EditValue & " " & nombrePersona
            End If

            ' A new header is created on every iteration, so only the one from the last TB row
            ' survives. With an empty TB, BEVou stays the bare object created above and gets an
            ' empty detail list.
            BEVou = New Voucher_BE
            BEVou.Anio = CDate(deFechaEmision.EditValue).Year
            BEVou.Mes = CDate(deFechaEmision.EditValue).Month
            BEVou.Codigo_Libro = cbMovimiento.GetColumnValue("codigo_libro_consumo")
            BEVou.Fecha = deFechaEmision.EditValue
            BEVou.Glosa = glosa
            BEVou.Tipo_Cambio = txtTipoCambio.EditValue
            BEVou.Flag_Automatico = "S"
            BEVou.Codigo_Moneda = cbMoneda.EditValue
            ' Currency code "01" maps to "S"; any other code maps to "D".
            BEVou.Moneda = (IIf(cbMoneda.EditValue = "01", "S", "D"))

            BEVou.IdAuditoria = BE.idauditoria_voucher
            BEVou.IdVoucher = BE.idvoucher

            ' Each TB row consumes two sequence numbers. Rows one and two give debit/credit pairs
            ' 1-2 and 3-4.
            secuenciaDetalle += 1

            ''detalle consumo =DEBE

            Dim detalle As New Voucher_BE.DetalleBE
            detalle.Secuencia = secuenciaDetalle
            ' A DBNull consumption account becomes an empty string rather than failing the
            ' assignment.
            detalle.Cuenta = IIf(IsDBNull(item("cuenta_consumo")), "", (item("cuenta_consumo")))
            detalle.Codigo_producto = item("codigo_producto")
            detalle.Partida = item("partida")
            detalle.Codigo_Concepto = 0
            detalle.Tipo_Persona = 1
            detalle.IdPersona = CInt(busAuxiliar.Codigo)
            detalle.Glosa = glosa
            detalle.Codigo_Documento = Codigo_Documento
            detalle.Documento = CType(txtNumero_documento.EditValue, String)
            detalle.Centro_Costo = ""
            detalle.DH = "D"
            detalle.IdProyecto = IIf(IsDBNull(cbAlmacen.GetColumnValue("idproyecto")), 0, cbAlmacen.GetColumnValue("idproyecto"))
            ' With no auxiliary selected (Codigo Nothing or "0") the analytic code is blank;
            ' otherwise it is the identity number from the auxiliary table's first row.
            If busAuxiliar.Codigo = Nothing Or busAuxiliar.Codigo = "0" Then
                detalle.Analitico = ""
            Else
                detalle.Analitico = busAuxiliar.Tabla.Rows(0).Item("numero_identidad")
            End If

            detalle.Fecha = CDate(deFechaEmision.EditValue)
            detalle.Fecha_Vencimiento = Nothing
            detalle.Flag_Inafecto = "S"
            detalle.Flag_Afecto = "N"

            detalle.Tipo_Cambio = BEVou.Tipo_Cambio
            detalle.Codigo_Moneda = BEVou.Codigo_Moneda
            detalle.Moneda = BEVou.Moneda

            Dim ultimafecha As Date = DateAdd(DateInterval.Day, -1, CDate(deFechaEmision.EditValue))
            Dim importe_soles As Decimal
            ' The amount is the average cost for this product and warehouse times the quantity,
            ' rounded half away from zero. For example, a cost of 2.345 and a quantity of 3 give
            ' 7.035, which rounds to 7.04.
            Dim costo_promedio As Decimal = Kardex_BL.buscarCostoPorProducto(item("codigo_producto"), cbAlmacen.EditValue)
            ''se calcula el importe
            importe_soles = Math.Round(costo_promedio * item("cantidad"), 2, MidpointRounding.AwayFromZero)
            detalle.Importe_Soles = importe_soles
            ' The dollar amount is the soles amount divided by the exchange rate and is not
            ' rounded. For example, 7.04 / 3.52 gives 2.
            detalle.Importe_Dolares = (importe_soles) / txtTipoCambio.EditValue
            lista.Add(detalle)


            ' The credit line repeats the debit's fields but uses the cost account and DH "H". It
            ' carries the same amounts, so each pair balances.
            detalle = New Voucher_BE.DetalleBE
            secuenciaDetalle += 1
            detalle.Secuencia = secuenciaDetalle
            detalle.Cuenta = IIf(IsDBNull(item("cuenta_costo")), "", (item("cuenta_costo")))
            detalle.Codigo_producto = item("codigo_producto")
            detalle.Partida = item("partida")
            detalle.Codigo_Concepto = 0
            detalle.Tipo_Persona = 1
            detalle.IdPersona = CInt(busAuxiliar.Codigo)
            detalle.Glosa = glosa
            detalle.Codigo_Documento = Codigo_Documento
            detalle.Documento = CType(txtNumero_documento.EditValue, String)
            detalle.Centro_Costo = ""
            detalle.DH = "H"
            detalle.IdProyecto = IIf(IsDBNull(cbAlmacen.GetColumnValue("idproyecto")), 0, cbAlmacen.GetColumnValue("idproyecto"))
            If busAuxiliar.Codigo = Nothing Or busAuxiliar.Codigo = "0" Then
                detalle.Analitico = ""
            Else
                detalle.Analitico = busAuxiliar.Tabla.Rows(0).Item("numero_identidad")
            End If

            detalle.Fecha = CDate(deFechaEmision.EditValue)
            detalle.Fecha_Vencimiento = Nothing
            detalle.Flag_Inafecto = "S"
            detalle.Flag_Afecto = "N"

            detalle.Tipo_Cambio = BEVou.Tipo_Cambio
            detalle.Codigo_Moneda = BEVou.Codigo_Moneda
            detalle.Moneda = BEVou.Moneda
            detalle.Importe_Soles = Math.Round(importe_soles, 2, MidpointRounding.AwayFromZero)
            detalle.Importe_Dolares = (importe_soles) / txtTipoCambio.EditValue

            lista.Add(detalle)

        Next

        ' All accumulated detail lines, two per TB row, are attached to the last header built in
        ' the loop.
        BEVou.detalles = lista

    End Sub

    Public Function ValidaPrivilegios() As Boolean
        ' Access is denied only when the business layer refuses write ("W") permission for this
        ' warehouse and movement, and the configured usuario_id is not "Q". In that case the user
        ' sees an alert and False is returned.
        If Not Almacen_Privilegio_BL.ValidarPrivilegios(cbAlmacen.EditValue, cbMovimiento.EditValue, "W") And Not ConfigurationManager.AppSettings("usuario_id").Equals("Q") Then
            AlertControl1.Show(Me, "Denegado", "No tiene privilegios para realizar esta operación", "", My.Resources.problema)
            Return False
        End If
        Return True
    End Function
End Class
