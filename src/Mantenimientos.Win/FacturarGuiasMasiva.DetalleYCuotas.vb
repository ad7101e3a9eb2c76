' Loads an order and its ticked guides into the billing form, builds an instalment schedule, and
' fills the shared kardex and movement entities before saving. verDetalleInicio runs on
' BackgroundWorker1 and keeps any error in msg_error, and verdetalleFin then runs on completion to
' re-enable the form and show that error or refresh the labels. Actualizar_Labels_cuotas rebuilds
' TB_Cuota from the amount in txtImportePed and the emission date, using fxVerificaDia to move
' weekend due dates. The edit-value handlers act only once init is set, so loading the form does
' not trigger them.
Imports Reportes.Win.frmReportes
Imports Reportes.Win
Imports System.Configuration
Imports DevExpress.XtraReports.Extensions
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UserDesigner
Imports TelviZo
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class FacturarGuiasMasiva
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the header controls from the order, then reprices every line of the ticked guides for
    ''' the order's customer and writes net, impuesto and total. A zero idpedido returns before any
    ''' control is touched. Errors are not shown here; the message goes to msg_error and
    ''' verdetalleFin shows it.
    ''' </summary>
    Sub verDetalleInicio(pidpedido As Int32, pidkardex As Int32, pidalmacen As Int32)

        Try

            Dim idpedido As Integer
            Dim idkardex As Integer
            Dim idalmacen As Integer

            idpedido = pidpedido
            idkardex = pidkardex
            idalmacen = pidalmacen

            If idpedido = 0 Then
                Exit Sub
            End If

            Dim busPed As New Pedidos_BL
            Dim BE As Pedidos_BE

            BE = busPed.traerPedidoPorId(idpedido)

            cbFormaPago.EditValue = BE.CODIGO_FORPAG.Trim
            cbMoneda.EditValue = BE.CODIGO_MONEDA
            txtObs.Text = BE.COMENTARIO
            txtFrecuencia.Text = BE.frecuencia.ToString
            txtDias.Text = BE.dias
            cboVendedor.Codigo = BE.IDVENDEDOR
            RemoveHandler busDocumento.Actualizado, AddressOf busDocumento_Actualizado
            txtCantidadLetra.Text = BE.cantidadletra

            ' The lines of every guide ticked for the order's customer, each priced from its own order below.
            TB_DTPedGR = New DataTable
            ' Merge appends each guide's detail rows into one table, so the totals below cover all
            ' of the customer's ticked guides together.
            For Each guia As DataRow In TB.Select("ok = True AND idpersona = " & BE.IDPERSONA)
                TB_DTPedGR.Merge(TelviZo.BusinessLogic.Kardex_BL.Listar_Todos_Detalles(guia("idkardex"), guia("idalmacen")))
            Next
            Dim detalle As DataTable = busPed.traerDetallePorId(idpedido)
            Dim filaencontrada() As DataRow

            Dim total As Decimal = 0
            Dim impuesto As Decimal = 0
            For Each row As DataRow In TB_DTPedGR.Rows
                ' Each line is matched by codigo_producto against the order named in its own
                ' idpedido column. The price is column index 4 of the first match, so a line with
                ' no match raises an error and ends the whole load in the catch.
                filaencontrada = busPed.traerDetallePorId(row("idpedido")).Select("codigo_producto = '" + row.Item("codigo_producto") + "'", "")
                row.Item("precio_unitario") = Convert.ToDecimal(filaencontrada(0).ItemArray(4).ToString)
                ' For example, a precio_unitario of 5 and a cantidad of 3 give an importe_total of
                ' 15.
                row("importe_total") = Convert.ToDecimal(row("precio_unitario")) * Convert.ToDecimal(row("cantidad"))
                total += Convert.ToDecimal(row("importe_total"))
            Next

            ' The summed total is treated as gross. With a total of 118, the net is 118 / 1.18 =
            ' 100 and impuesto is 18. Formatting with "n" and converting back to Decimal rounds
            ' each figure to the format's decimals.
            txtImporteNeto.Text = CDec(Strings.Format(Convert.ToDouble(total) / 1.18, "n")).ToString
            impuesto = CDec(Strings.Format(((Convert.ToDouble(total) - (Convert.ToDouble(total) / 1.18))), "n")).ToString
            txtImporteImpuesto.Text = CDec(Strings.Format(impuesto, "n")).ToString
            txtImporteTotal.Text = CDec(Strings.Format(total, "n")).ToString

            ' The order's own stored total is shown next to the recomputed one, and
            ' Actualizar_Labels_cuotas later splits the schedule from this figure.
            txtImportePed.Text = CDec(Strings.Format(BE.IMPORTE_TOTAL, "n")).ToString

        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Resizes TB_Cuota to nCuotas, sets due dates and day counts, splits the amount when needed,
    ''' then sorts, renumbers and moves weekend dates.
    ''' </summary>
    Sub Actualizar_Labels_cuotas(ByVal nCuotas As Integer, ByVal nFrecuencia As Integer, ByVal nDias As Integer)
        Try

            Dim row As DataRow

            total = 0
            For Each row In TB_Det_Cred.Rows
                total += row.Item("importe") + row.Item("dtc")
            Next

            ' The schedule amount is taken from the order amount shown in txtImportePed.
            total = Convert.ToDecimal(txtImportePed.Text)

            Dim DiasxRestar As Integer = 0
            Dim N_Cuota As Integer
            Dim Fecha_Inicial As Date
            Dim ndiastotales As Integer


            ' Each listed payment-form code adds a fixed number of days to the first due date, and
            ' any other code adds none. For example, with "003" and nDias of 10, the first cuota
            ' falls 40 days after emission.
            If CBFormaPago.EditValue = "003" Then DiasxRestar = 30
            If CBFormaPago.EditValue = "007" Then DiasxRestar = 60
            If CBFormaPago.EditValue = "008" Then DiasxRestar = 40
            If CBFormaPago.EditValue = "009" Then DiasxRestar = 90
            If CBFormaPago.EditValue = "011" Then DiasxRestar = 45
            If CBFormaPago.EditValue = "012" Then DiasxRestar = 7
            If CBFormaPago.EditValue = "013" Then DiasxRestar = 15
            If CBFormaPago.EditValue = "014" Then DiasxRestar = 5
            If CBFormaPago.EditValue = "015" Then DiasxRestar = 10
            If CBFormaPago.EditValue = "016" Then DiasxRestar = 36

            ' Growing rebuilds the whole table, so existing importes are replaced by zeros and
            ' recomputed below. Asking for fewer cuotas only removes rows.
            If nCuotas > TB_Cuota.Rows.Count Then


                N_Cuota = 0

                If General.CredencialSistema = 38 Then
                    ' When CredencialSistema is 38, documento numbers start from this returned
                    ' number. The final pass below still renumbers them 1..n.
                    N_Cuota = TelviZo.BusinessLogic.Credito_BL.Obtener_Numero_Documento(0)
                End If
                Fecha_Inicial = Convert.ToDateTime(deFechaEmision.DateTime.AddDays(nDias + DiasxRestar))
                deFechaVencimiento.EditValue = Fecha_Inicial
                ndiastotales = nCuotas

                Dim row2 As DataRow
                TB_Cuota.Rows.Clear()
                For i = 0 To nCuotas - 1

                    row2 = TB_Cuota.NewRow
                    row2("cuota") = i + 1
                    If (i = 0) Then
                        row2("fecha_vence") = Convert.ToDateTime(Fecha_Inicial)
                    Else
                        ' Each later cuota is dated nFrecuencia days before the previous one. With
                        ' a frequency of 30, cuota 2 falls 30 days before cuota 1, and the
                        ' ascending sort at the end puts it first.
                        row2("fecha_vence") = Convert.ToDateTime(TB_Cuota.Rows(i - 1)("fecha_vence")).AddDays(-(nFrecuencia))
                    End If

                    If General.CredencialSistema = 38 Then
                        row2("documento") = N_Cuota + i
                    Else
                        row2("documento") = row2("cuota")
                    End If

                    row2("importe") = 0.0
                    row2("dias") = 0
                    row2("dia_nombre") = ""

                    TB_Cuota.Rows.Add(row2)
                Next
                TB_Cuota.AcceptChanges()
            ElseIf nCuotas < TB_Cuota.Rows.Count Then
                ' Each pass deletes only the row with the highest cuota number, so the loop
                ' removes exactly the surplus rows, starting from the top.
                For j = 1 To TB_Cuota.Rows.Count - nCuotas
                    Dim filasEncontradas() As DataRow = TB_Cuota.Select("cuota > 0", "cuota DESC")
                    For Each fila As DataRow In filasEncontradas
                        fila.Delete()
                        Exit For
                    Next
                Next
            End If

            ' AcceptChanges removes the rows marked deleted, so the loops below see only the
            ' remaining cuotas.
            TB_Cuota.AcceptChanges()

            If nCuotas >= 1 Then

                Dim Total_Cuotas As Decimal = 0
                Dim Detener As Boolean = False
                For Each r As DataRow In TB_Cuota.Rows
                    Total_Cuotas += r.Item("importe")
                    ' dias is the whole-day distance from the emission date to this cuota's due
                    ' date.
                    r.Item("dias") = DateDiff(DateInterval.Day, deFechaEmision.EditValue, CDate(r.Item("fecha_vence")))
                    r.Item("dia_nombre") = Format(r.Item("fecha_vence"), "dddd")
                    If r.Item("importe") = 0 Then
                        Detener = True
                    End If
                Next

                ' The split is redone when the rounded cuota sum differs from the rounded total or
                ' any cuota is still zero, so amounts that already add up are kept.
                If CDec(Strings.Format(total, "n")) <> CDec(Strings.Format(Total_Cuotas, "n")) Or Detener Then

                    Dim acum_importe As Decimal = 0
                    Dim cuenta As Integer = 0

                    For Each r As DataRow In TB_Cuota.Rows
                        cuenta += 1
                        If cuenta = TB_Cuota.Rows.Count Then
                            ' The last cuota takes the remainder, so the rounding difference lands
                            ' there. For example, 100 over 3 cuotas gives 33.33, 33.33 and 100 -
                            ' 66.66 = 33.34.
                            r.Item("importe") = total - acum_importe
                        Else

                            r.Item("importe") = CDec(Strings.Format((total / nCuotas), "n"))
                        End If

                        acum_importe += CDec(Strings.Format((total / nCuotas), "n"))

                    Next

                End If
            End If

            ' The rows are sorted by due date into a new table, and cuota and documento are
            ' renumbered by position. If TB_Cuota has no rows, CopyToDataTable throws and the
            ' catch shows the alert.
            Dim nuevatabla As DataTable = TB_Cuota.Select("", "fecha_vence Asc").CopyToDataTable
            For i As Integer = 0 To nuevatabla.Rows.Count - 1
                nuevatabla.Rows(i)("cuota") = i + 1
                ' The weekend shift runs after sorting, so a moved date can now fall on the same
                ' day as the next cuota.
                nuevatabla.Rows(i)("fecha_vence") = fxVerificaDia(Convert.ToDateTime(nuevatabla.Rows(i)("fecha_vence")))
                nuevatabla.Rows(i)("dia_nombre") = Format(nuevatabla.Rows(i)("fecha_vence"), "dddd")
                nuevatabla.Rows(i)("documento") = i + 1
            Next
            nuevatabla.AcceptChanges()
            TB_Cuota = Nothing
            TB_Cuota = nuevatabla
            TB_Cuota.AcceptChanges()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' With Monday as day 1, Saturday (6) moves two days and Sunday (7) moves one day, so both land
    ''' on the following Monday. Other days come back unchanged.
    ''' </summary>
    Function fxVerificaDia(ByVal dDate As Date) As Date
        Dim dAux As Date = dDate
        Dim nDiaSemana As Integer = Weekday(dDate, FirstDayOfWeek.Monday)

        If nDiaSemana = 6 Then

            dAux = dDate.AddDays(2)
        End If

        If nDiaSemana = 7 Then

            dAux = dDate.AddDays(1)
        End If

        Return dAux
    End Function


    ''' <summary>
    ''' Runs on the UI thread after the worker finishes. It re-enables the form, then either shows
    ''' and clears the stored error or refreshes the labels.
    ''' </summary>
    Sub verdetalleFin()
        btnNuevo.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        gcPrincipal.Enabled = True
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            actualizaLabels()
        End If

    End Sub

    Private Sub BackgroundWorker1_DoWork1(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        verDetalleInicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        verdetalleFin()
    End Sub

    Private Sub cbFormaPago_EditValueChanged(sender As Object, e As EventArgs) Handles cbFormaPago.EditValueChanged
        ' Only acts after init is set and when the value really changed, so loading the form does
        ' not reset the due date.
        If init Then
            If (cbFormaPago.EditValue <> cbFormaPago.OldEditValue) Then
                Foma_Pago()
            End If
        End If

    End Sub

    Sub Foma_Pago()
        Try
            ' The due date is the emission date plus the number of days Varios_BL returns for the
            ' selected payment form.
            deFechaVencimiento.EditValue = DateAdd(DateInterval.Day, Varios_BL.ObenerDiasPago(cbFormaPago.EditValue), deFechaEmision.EditValue)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' Fills the shared BE_Kardex from the form and the document's lines only when
    ''' chAfectaInventario is "S". Otherwise BE_Kardex keeps whatever it held before.
    ''' </summary>
    Sub Grabar_Kardex(BEx As Documento_Transaccion_BE)

        If chAfectaInventario.EditValue = "S" Then

            BE_Kardex.IdKardex = 0
            BE_Kardex.idempresa = cboEmpresas.EditValue
            BE_Kardex.IdAlmacen = busAlmacen.EditValue
            BE_Kardex.Numero_Serie = cboSeries.EditValue
            BE_Kardex.Numero_Documento = txtNumero_documento.EditValue
            BE_Kardex.IdAuditoria = 0
            BE_Kardex.Codigo_Documento = Me.rgDocumentoAlmacen.EditValue
            BE_Kardex.Fecha = deFechaEmision.EditValue
            BE_Kardex.Tipo_Cambio_Almacen = txtTipoCambio.EditValue
            BE_Kardex.Tipo_Persona = 1
            BE_Kardex.IdPersona = busCliente.Codigo
            BE_Kardex.Nombre = ""
            BE_Kardex.Glosa = txtObs.EditValue
            BE_Kardex.IdMovimiento = cbMovimiento.EditValue
            BE_Kardex.Codigo_Moneda = cbMoneda.EditValue
            BE_Kardex.Codigo_Documento_Factura = ""
            BE_Kardex.Numero_Documento_Factura = ""
            BE_Kardex.Codigo_Transportista = 0
            BE_Kardex.Fecha_traslado = deFechaEmision.EditValue
            ' The delivery address comes from the first row of the customer lookup's table, so
            ' that table must contain a row.
            BE_Kardex.Direccion_entrega = busCliente.Tabla.Rows(0)("direccion_entrega_cliente")

            Dim Secuencia As Integer = 0
            Dim Lista_Detalles As New List(Of Kardex_BE.DetalleBE)
            Dim Det_Bus As New Documento_Transaccion_BE.DetalleBE
            Dim B_Det As Kardex_BE.DetalleBE

            For Each Det_Bus In BEx.Detalles

                B_Det = New Kardex_BE.DetalleBE
                Secuencia = Secuencia + 1
                B_Det.Secuencia = Secuencia
                B_Det.Codigo_Producto = Det_Bus.Codigo_Producto
                B_Det.Cantidad = Det_Bus.Cantidad
                B_Det.Precio_Unitario = Det_Bus.Precio_Unitario
                B_Det.Costo_Movimiento = 0
                B_Det.Codigo_UniMed = Det_Bus.Codigo_UniMed
                B_Det.Partida = ""
                B_Det.IdOrden = 0
                B_Det.Cantidad_Atendida_Orden_Compra = 0
                B_Det.IdRequerimiento = 0
                B_Det.Cantidad_Atendida_Requerimiento = 0

                Lista_Detalles.Add(B_Det)
            Next

            BE_Kardex.Detalles = Lista_Detalles

        End If

    End Sub

    Sub movimientoDocumento(BEx As Documento_Transaccion_BE)

        Dim movimiento_Entity As New Documento_Transaccion_BE.MovimientoBE()

        ' BEmovimiento is replaced on every call, so it holds at most one entity, and it stays
        ' empty when Tabla_FPV has no rows.
        BEmovimiento = New List(Of Documento_Transaccion_BE.MovimientoBE)

        If Tabla_FPV.Rows.Count > 0 Then
            For Each row As DataRow In Tabla_FPV.Rows
                ' The id columns are reset to 0 before the table is copied into the entity.
                row("idtransaccion") = 0
                row("iddistribucion") = 0
                row("idauditoria") = 0
            Next
            Tabla_FPV.AcceptChanges()
            Util.llenaEntidad(movimiento_Entity, Tabla_FPV)
            BEmovimiento.Add(movimiento_Entity)
        End If

    End Sub

    Public Sub SerieGuias()

        'Solo para cargar las guias
        TBSeries = TelviZo.BusinessLogic.Documento_Serie_BL.Lista_CB("005",
                                                                     "a.idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'",
                                                                     cboEmpresas.EditValue)
        ' The first series is selected, and the proposed number is its numero_actual plus one. If
        ' there are no series, the number is set to 0 and an alert is shown.
        If TBSeries.Rows.Count > 0 Then
            cboSeries.Properties.DataSource = TBSeries
            cboSeries.ItemIndex = 0
            TXTNumero_Documento.EditValue = (Val(TBSeries.Rows(0).Item("numero_actual")) + 1)

        Else
            cboSeries.Properties.DataSource = Nothing
            TXTNumero_Documento.EditValue = 0
            AlertControl1.Show(Me, "Proceso denegado", "Debes ingresar una serie para generar este documento.", "", My.Resources.problema)
        End If

    End Sub

    Public Sub buscaCorrelativo()

        ' Document "005" takes its next number from the selected series and empresa, and "008"
        ' asks Almacen_BL for the warehouse's next number. Any other code, or "005" with no
        ' matching row, leaves the number unchanged.
        Select Case rgDocumentoAlmacen.EditValue
            Case "005"

                TBDocumento = TelviZo.BusinessLogic.SeriesDocumento_BL.buscaCorrelativoPorDocumentoPorSerie(
                    "005",
                    cboSeries.EditValue,
                    cboEmpresas.EditValue
                    )

                If TBDocumento.Rows.Count > 0 Then

                    txtNumero_documento.EditValue = Val(TBDocumento.Rows(0).Item("numero_actual")) + 1

                End If

            Case "008"
                txtNumero_documento.EditValue = TelviZo.BusinessLogic.Almacen_BL.Obtener_Numero_Documento("S", Val(busAlmacen.EditValue))
        End Select

    End Sub

    Private Sub cboSeries_EditValueChanged(sender As Object, e As EventArgs) Handles cboSeries.EditValueChanged

        ' The correlative is recomputed on series changes only after init is set.
        If init Then
            buscaCorrelativo()
        End If

    End Sub

End Class
