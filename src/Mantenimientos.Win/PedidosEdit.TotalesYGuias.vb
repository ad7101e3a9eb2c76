' Keeps an order form's line amounts and totals in step with the grid, and turns the pending lines
' into warehouse exit documents, payment entry, a printed report and an Excel export.
' actualizaLabels is the hub: the IGV check, the global discount box and grid cell edits all call
' it. It rewrites each row of the shared TB table and then fills the header totals. On
' liquidation, generarGuias runs once for each company that has rows in TB and builds its document
' from the quantities still pending. cobranza opens the payment dialog from the total that
' actualizaLabels last computed.
Imports System.Configuration
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic


Partial Public Class PedidosEdit
    Inherits XtraForm

    ''' <summary>
    ''' Recomputes every row of TB in place and then the header boxes. Example with cantidad 2,
    ''' precio_publico 100 and 10% discount: Bruto 200, descuento 20, net 180. In the "N" branch
    ''' this gives importe 212.4 and IMPORTE_IMPUESTO 32.4. Neto adds 212.4 for that row, and
    ''' dividing by 1.18 after the loop brings it back to 180.
    ''' </summary>
    Sub actualizaLabels()
        Dim Bruto As Decimal = 0, _Bruto As Decimal
        Dim Neto As Decimal = 0
        Dim Impuesto As Decimal = 0
        Dim Total As Decimal = 0
        Dim Importe As Decimal = 0
        Dim monto As Decimal = 0
        Dim DBruto As Decimal = 0
        For Each fila As DataRow In TB.Rows
            Bruto = 0
            _Bruto = 0
            ' "N" means the entered prices carry tax, so precio_publico is stored without it.
            If chIncluyeIGV.EditValue = "N" Then
                ' The equality guard strips tax only once. For precio_unitario 118, precio_publico
                ' becomes 100. On the next call the two values differ, so the price is not divided
                ' again.
                If (fila.Item("precio_publico") = fila.Item("precio_unitario")) Then
                    fila.Item("precio_publico") = (fila.Item("precio_unitario") / 1.18)
                End If
                Bruto = fila.Item("cantidad") * fila.Item("precio_publico")
                _Bruto = Bruto * (fila.Item("porcentaje_descuento") / 100)
                fila.Item("descuento") = _Bruto

                Bruto = Bruto - _Bruto
                fila.Item("importe") = Bruto * 1.18
                fila.Item("importes") = Bruto
                fila.Item("IMPORTE_IMPUESTO") = Bruto * 0.18
                fila.Item("IMPORTE_TOTAL") = Bruto * 1.18
            Else
                ' A zero price stays zero here, so lines flagged as free transfer (flag_titulo)
                ' keep no charge. Any other price is reset to precio_unitario, which undoes the
                ' earlier division when the check is toggled back.
                If fila.Item("precio_publico") <> 0 Then
                    fila.Item("precio_publico") = fila.Item("precio_unitario")
                End If
                Bruto = fila.Item("cantidad") * fila.Item("precio_publico")
                _Bruto = Bruto * (fila.Item("porcentaje_descuento") / 100)
                fila.Item("descuento") = _Bruto

                Bruto = Bruto - _Bruto
                fila.Item("importe") = Bruto
                fila.Item("importes") = Bruto
                fila.Item("IMPORTE_IMPUESTO") = Bruto * 0.18
                fila.Item("IMPORTE_TOTAL") = Bruto * 1.18
            End If

            ' DBruto adds up only the per-line discounts. The global discount is applied
            ' separately after the loop.
            DBruto = DBruto + _Bruto
            ' Rows with flag_inafecto "S" are kept out of Neto, so they add nothing to Impuesto or
            ' Total.
            If fila.Item("flag_inafecto") = "S" Then
                monto = monto + Bruto
            Else
                Neto = Neto + (Bruto * 1.18)
            End If
        Next

        ' Marks the recalculated values as unchanged and redraws the grid so it shows them.
        TB.AcceptChanges()
        gvPedido.RefreshData()


        If chIncluyeIGV.EditValue = "N" Then
            ' Header tax is taken from the IGV percentage, while the row amounts above use the
            ' fixed 1.18 and 0.18 factors.
            Neto = (Neto / 1.18) - txtDescuentoGlobal.EditValue
            Impuesto = Neto * (IGV / 100)
            Total = Neto + Impuesto
        Else
            ' Total is taken after the global discount is subtracted, so in this branch the
            ' discount changes Neto, Impuesto and Total.
            Neto = (Neto / 1.18) - txtDescuentoGlobal.EditValue
            Impuesto = Neto * (IGV / 100)
            Total = Neto + Impuesto
        End If

        txtImporteDescuento.EditValue = DBruto
        txtImporteNeto.EditValue = Neto
        txtImporteImpuesto.EditValue = Impuesto

        txtImporteTotal.EditValue = Total
    End Sub

    Private Sub txtDescuentoGlobal_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtDescuentoGlobal.EditValueChanged
        ' Recalculates only while init is True.
        If init = True Then
            actualizaLabels()
        End If
    End Sub

    ''' <summary>
    ''' Free-transfer and offer flags change the focused row's price and obs text before everything
    ''' is recalculated.
    ''' </summary>
    Private Sub gvPedido_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvPedido.CellValueChanged

        If init = True Then
            If e.Column.FieldName = "flag_titulo" Then
                ' Moves the price into precio_titulo and zeroes precio_publico, so unflagging can
                ' restore it. actualizaLabels keeps a zero price at zero.
                If e.Value = "S" Then
                    gvPedido.SetFocusedRowCellValue("precio_titulo", gvPedido.GetFocusedRowCellValue("precio_publico"))
                    gvPedido.SetFocusedRowCellValue("obs", "TRANSF. GRATUITA(" & gvPedido.GetFocusedRowCellValue("precio_publico") & ")")

                    gvPedido.SetFocusedRowCellValue("precio_publico", 0)
                Else

                    ' Restores the price only if one was saved. A row never flagged keeps its
                    ' current price.
                    If gvPedido.GetFocusedRowCellValue("precio_titulo") > 0 Then
                        gvPedido.SetFocusedRowCellValue("precio_publico", gvPedido.GetFocusedRowCellValue("precio_titulo"))
                        gvPedido.SetFocusedRowCellValue("precio_titulo", 0)
                        gvPedido.SetFocusedRowCellValue("obs", "")
                    End If
                End If
            ElseIf e.Column.FieldName = "idoferta" Then
                If e.Value = 1 Then
                    gvPedido.SetFocusedRowCellValue("obs", "")
                Else
                    gvPedido.SetFocusedRowCellValue("obs", "OFERTA")

                End If
            End If


            ' Commits the focused row's edits into TB before actualizaLabels reads the table's
            ' rows.
            txtObs.Focus()
            gvPedido.UpdateCurrentRow()
            txtObs.Focus()
            actualizaLabels()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other handlers, this one recalculates without checking init.
    ''' </summary>
    Private Sub chIncluyeIGV_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chIncluyeIGV.CheckedChanged
        actualizaLabels()
    End Sub
    Private Sub btnLiquidar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiquidar.ItemClick
        Try

            If Util.confirmacion("Pegunta", "¿Esta seguro de Liquidar el Pedido?") Then
                Dim idempresa As Integer = 0
                ' Pairs each company in TBEmpresas with its rows in TB. idempresa remembers the
                ' last company processed, so each company gets one generarGuias call however many
                ' rows it has. Companies with no rows get none.
                For Each fila As DataRow In TBEmpresas.Rows
                    Dim rows() As DataRow = TB.Select("idempresa=" & fila("idempresa"))
                    For i As Integer = 0 To rows.Length - 1
                        Dim fila_ As DataRow = rows(i)
                        If idempresa = fila("idempresa") Then

                        Else
                            'comenzar generar documentos
                            generarGuias(fila("idempresa"))
                            idempresa = fila("idempresa")
                        End If
                    Next
                Next

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds and saves one warehouse exit document for the given company from the quantities still
    ''' pending on its rows. When the setting flag_salidaSinStock is "N", stock is checked first.
    ''' </summary>
    Sub generarGuias(ByVal idempresa As Integer)
        Try
            Dim Kardex As New Kardex_BE
            Dim detalles As Kardex_BE.DetalleBE
            Dim Persona As Persona_BE
            Dim objDespachos As Despachos_BL
            Dim ctrlSerie As Documento_Serie_BE
            Dim contador As Integer
            Dim TB As New DataTable
            Persona = New Persona_BE
            objDespachos = New Despachos_BL
            ctrlSerie = New Documento_Serie_BE

            If ConfigurationManager.AppSettings("flag_salidaSinStock") = "N" Then
                ' The rows of this company still to be dispatched are checked against the quantity
                ' dispatched below. The first shortfall leaves without creating any document for
                ' this company.
                Dim rows() As DataRow = Me.TB.Select("idempresa=" & idempresa & " and cantidad>(cantidad_atendida+atendido_almacen)")
                For i = 0 To rows.Length - 1
                    Dim fila As DataRow = rows(i)
                    Dim stock As Decimal = Kardex_BL.buscarStock(fila("codigo_producto"), cbAlmacen.EditValue)

                    ' Example: cantidad 10, cantidad_atendida 3, atendido_almacen 2 gives 5
                    ' pending. A stock of 4 is refused.
                    If stock < fila("cantidad") - (fila("cantidad_atendida") + fila("atendido_almacen")) Then
                        AlertControl1.Show(Me, "Denegado", "La cantidad del código: " & fila("codigo_producto") & " supero el stock disponible en el almacén.", "", My.Resources.problema)
                        Exit Sub
                    Else
                        stock = 0
                    End If
                Next
            End If

            ' The delivery address comes from the stored person. A missing address is turned into
            ' an empty string below.
            Persona = Persona_BL.Obtener(cboAuxiliar.Codigo)

            Kardex.IdPersona = cboAuxiliar.Codigo
            Kardex.Direccion_entrega = Persona.Direccion_entrega
            Kardex.Nombre = cboAuxiliar.Descripcion
            Kardex.Codigo_Moneda = "01"
            Kardex.Codigo_Estado = "09"
            If Kardex.Direccion_entrega Is Nothing Then Kardex.Direccion_entrega = ""
            Kardex.idempresa = idempresa
            Kardex.Codigo_Documento = "008"
            ' The next number is one past the last number that Almacen_BL returns for "E" in the
            ' chosen warehouse.
            Kardex.Numero_Documento = Almacen_BL.Obtener_Numero_Documento("E", cbAlmacen.EditValue) + 1
            Kardex.IdMovimiento = Almacen_Movimiento_BL.buscaMovimento("flag_venta", "S", "S")
            Kardex.Flag_consignacion = "N"
            Kardex.IdAlmacen = cbAlmacen.EditValue
            Kardex.Fecha = Now
            Kardex.Idtransaccion = 0
            Kardex.Codigo_Transportista = 0
            Kardex.Tipo_Cambio_Almacen = Tipo_Cambio_BL.Obtener_TC_Venta("01", Now)
            Kardex.idlocal = 0
            Kardex.Idsucursal_referencia = 0
            Kardex.Glosa = txtObs.EditValue
            contador = 0
            Dim Detalles_lis As New List(Of Kardex_BE.DetalleBE)
            Dim IdKardex As Integer = 0
            Dim numeroDetalle As Integer = 0
            ' Uses the same filter as the stock check, so only rows with a pending quantity become
            ' detail lines.
            For Each fila As DataRow In Me.TB.Select("idempresa=" & idempresa & " and cantidad>(cantidad_atendida+atendido_almacen)")
                numeroDetalle = numeroDetalle + 1
                detalles = New Kardex_BE.DetalleBE
                contador = contador + 1
                detalles.Secuencia = contador
                detalles.Codigo_Producto = fila("codigo_producto")
                ' Each detail quantity is the pending balance, not the ordered quantity.
                detalles.Cantidad = (fila("cantidad") - (fila("cantidad_atendida") + fila("atendido_almacen")))
                detalles.Porc_descuento = 0
                detalles.Costo_Movimiento = 0
                detalles.Codigo_UniMed = Trim(IIf(IsDBNull(fila("codigo_unimed")), "01", fila("codigo_unimed")))
                detalles.Partida = ""
                detalles.IdOrden = 0
                detalles.Cantidad_Atendida_Orden_Compra = 0
                detalles.IdRequerimiento = 0
                detalles.Cantidad_Atendida_Requerimiento = 0
                detalles.idpedido = fila("idpedido")
                Detalles_lis.Add(detalles)

                ' numeroDetalle is compared with the count of all rows in TB, not with the
                ' filtered rows. The save inside the loop happens only when every row in TB is
                ' pending for this company. Example: with 5 rows in TB and 3 pending, the count
                ' reaches 3, and the save happens after the loop instead.
                If numeroDetalle = Me.TB.Rows.Count Then
                    Kardex.Detalles = Detalles_lis

                    IdKardex = Kardex_BL.Nuevo(Kardex, Nothing, Nothing, Nothing, Nothing)
                    Kardex.Numero_Documento = Kardex.Numero_Documento + 1
                    contador = 0
                    Detalles_lis = New List(Of Kardex_BE.DetalleBE)
                End If

            Next
            Kardex.Detalles = Detalles_lis
            ' Saves whatever the loop did not save. Either way, a call saves at most one document,
            ' and a company with no pending rows gets none.
            If Kardex.Detalles.Count > 0 Then
                IdKardex = Kardex_BL.Nuevo(Kardex, Nothing, Nothing, Nothing, Nothing)
            End If
            If IdKardex > 0 Then
                AlertControl1.Show(Me, "Éxito", "Se generaron los documentos de salida en el Almacén.", "", My.Resources.ok)
            End If
        Catch ex As Exception
            ' Any failure while building or saving shows a support alert that includes the
            ' exception text.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnCobranza_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCobranza.ItemClick
        cobranza()
    End Sub

    ''' <summary>
    ''' Gives the payment dialog the order total in both amount fields. validar_cabecera returning
    ''' True stops the dialog from opening.
    ''' </summary>
    Sub cobranza()

        If Me.validar_cabecera() Then Exit Sub
        Dim obj As PedidoCobranza = New PedidoCobranza
        Dim varSelect As Object = cbMoneda.EditValue

        ' Example with total 100 and exchange rate 3.5: "01" gives S_Total 100 and D_Total about
        ' 28.57. "02" gives S_Total 350 and D_Total 100. Any other code leaves both amounts unset.
        Select Case varSelect
            Case "01"
                obj.S_Total = txtImporteTotal.EditValue
                obj.D_Total = txtImporteTotal.EditValue / txtTipoCambio.EditValue
                Exit Select
            Case "02"

                obj.S_Total = txtImporteTotal.EditValue * txtTipoCambio.EditValue
                obj.D_Total = txtImporteTotal.EditValue

                Exit Select
        End Select

        obj.Tabla_FPV = Me.Tabla_FPV
        obj.TBMonedas = Me.TBMonedas
        obj.ShowDialog()

    End Sub

    ''' <summary>
    ''' Turns each payment row of Tabla_FPV into a MovimientoBE numbered 1, 2, 3 and so on, and
    ''' stores the list in BE.MOVIMIENTOS. That property stays Nothing when the table has no rows.
    ''' </summary>
    Sub movimientoDocumento()
        Dim le_MovimientoBE As New Pedidos_BE.MovimientoBE
        Dim lst_Movimientos As New List(Of Pedidos_BE.MovimientoBE)
        Dim Nmovimiento As Integer = 0
        BE.MOVIMIENTOS = Nothing
        If Me.Tabla_FPV.Rows.Count > 0 Then
            Dim dt As New DataTable
            ' Clone copies only the schema. dt is cleared on each pass, so llenaEntidad always
            ' sees exactly the current row.
            dt = Me.Tabla_FPV.Clone
            For Each fila As DataRow In Me.Tabla_FPV.Rows
                le_MovimientoBE = New Pedidos_BE.MovimientoBE
                Nmovimiento = Nmovimiento + 1
                dt.Clear()
                fila("idpedido") = Me.Idpedido
                fila("iddistribucion") = 0
                fila("idauditoria") = BE.IDAUDITORIA
                fila("movimiento") = Nmovimiento
                ' The row is accepted after the order, audit and sequence values are written, and
                ' before it is copied into dt.
                Me.Tabla_FPV.AcceptChanges()
                dt.ImportRow(fila)
                Util.llenaEntidad(le_MovimientoBE, dt)
                lst_Movimientos.Add(le_MovimientoBE)
            Next
            BE.MOVIMIENTOS = lst_Movimientos
        End If

    End Sub
    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        imprimir()
    End Sub
    Sub imprimir()
        ' Stops only when TB is Nothing and Idpedido is 0 as well.
        If IsNothing(Me.TB) And Idpedido = 0 Then Exit Sub

        Dim criterio As String
        Dim report As New Reportes.Win.RPTPedido
        Dim oData As New Hashtable
        report.SqlConnection1.ConnectionString = General.Conexion
        oData.Add("moneda", cbMoneda.Text)
        oData.Add("vendedor", cboVendedor.Descripcion)
        oData.Add("cajero", cboCajero.Descripcion)
        oData.Add("persona", cboAuxiliar.Descripcion)
        oData.Add("forma_pago", cbFormaPago.Text)
        oData.Add("almacen", cbAlmacen.Text)
        oData.Add("numero_pedido", BE.NUMERO_PEDIDO)
        oData.Add("fecha", deFechaInicio.EditValue)


        ' A non-empty string returned by launchReport is shown as a denial message.
        criterio = Util.launchReport(oData, Me.TB, 5026, "PEDIDO", report, "")
        If Not criterio = "" Then AlertControl1.Show(Me, "Denegado", criterio, "", My.Resources.problema)

    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        If Util.SalirFormulario Then Me.Close()
    End Sub

    ''' <summary>
    ''' Picks the warehouse from a named system parameter based on the transfer type and order type.
    ''' EnviarRabbit is set to True only for transfer 1 with order type 1. Combinations not listed
    ''' leave the warehouse and the flag as they were.
    ''' </summary>
    Private Sub cboTRF_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTRF.EditValueChanged

        If cboTRF.EditValue = 1 And cbPedidoTipo.EditValue = 1 Then
            cbAlmacen.EditValue = Varios_BL.sysParametroNet("ALMACEN CENTRO DE DISTRIBUCION MAYORISTA")
            EnviarRabbit = True
        ElseIf cboTRF.EditValue = 1 And cbPedidoTipo.EditValue = 2 Then
            cbAlmacen.EditValue = Varios_BL.sysParametroNet("ALMACEN CENTRO DE DISTRIBUCION")
            EnviarRabbit = False
        ElseIf cboTRF.EditValue = 3 Then
            cbAlmacen.EditValue = Varios_BL.sysParametroNet("ALMACEN CENTRO DE DISTRIBUCION SUMINISTROS")
            EnviarRabbit = False
        End If


        ' The selector is disabled after any change, even when no branch matched.
        cboTRF.Enabled = False
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Sub Exportar()
        ' Adds a suffix to a temporary file name, so the export goes to a new .xls path next to
        ' the temp file.
        Dim Filtemp As String = My.Computer.FileSystem.GetTempFileName + "_Ordenes_Compra.xls"
        gcPedido.ExportToXls(Filtemp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with the program Windows associates with it.
        System.Diagnostics.Process.Start(Filtemp)
    End Sub

    Private Sub cbPedidoTipo_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPedidoTipo.EditValueChanged

        ' For order types 4, 6 and 7 with ClienteP 0, the second client option is chosen and IGV
        ' is unchecked. Unchecking raises CheckedChanged, which recalculates the totals.
        If (cbPedidoTipo.EditValue = 4 Or cbPedidoTipo.EditValue = 6 Or cbPedidoTipo.EditValue = 7) And ClienteP = 0 Then
            rgCliente.SelectedIndex = 1
            OrdenaCampos(False)
            chIncluyeIGV.Checked = False
        End If

        If cbPedidoTipo.EditValue = 1 Or (cbPedidoTipo.EditValue = 2 And ClienteP = 0) Then
            OrdenaCampos(True)
            cbPedidoTipo.Enabled = False
            rgCliente.SelectedIndex = 0
        End If

        ' Type 1 with ClienteP 0 forces IGV on and locks the check.
        If cbPedidoTipo.EditValue = 1 And ClienteP = 0 Then
            chIncluyeIGV.Checked = True
            chIncluyeIGV.Enabled = False


        End If
        If cbPedidoTipo.EditValue = 6 Or cbPedidoTipo.EditValue = 4 Then
            Me.lblAlmacen.Text = "Destino :"
        Else
            Me.lblAlmacen.Text = "Almacén :"
        End If
    End Sub

End Class
