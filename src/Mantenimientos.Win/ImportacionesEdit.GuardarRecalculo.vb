' Saves an import record from this edit form and recalculates its cost figures. guardar runs
' validar, then preparar, which copies the form controls into BE, takes the exchange rate from the
' first purchase row and drops the concept columns from TBDet. It then sends BE, TBCompras, TBDet
' and TBGastos to BLImportaciones. recalculaDetalle fills each detail line's FOB totals from its
' purchase order's rate and refreshes the estimated, real and factor boxes. recalculo writes unit
' costs into kardex entry details and, when that succeeds, moves the import to state "15", which
' recalculaDetalle checks for.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration

Partial Public Class ImportacionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Compares the "moneda" value of each row with the row before it and returns False at the
    ''' first difference. An empty TBCompras or a single row returns True.
    ''' </summary>
    Public Function validar() As Boolean
        Dim hayAnterior As Boolean
        Dim monedaAnterior As String
        Dim valido As Boolean = True
        monedaAnterior = ""
        hayAnterior = False

        For Each Fila In TBCompras.Rows
            If CBool(hayAnterior And (monedaAnterior <> Fila("moneda"))) Then
                Return False
            End If
            monedaAnterior = Fila("moneda")
            hayAnterior = True
        Next
        Return valido
    End Function

    Public Sub guardar()
        Try
            If validar() Then

                If preparar() Then
                    ' The column is removed from the form's own TBDet, not from a copy, so it is
                    ' gone for the rest of the form's life.
                    If TBDet.Columns.Contains("documento") Then

                        TBDet.Columns.Remove("documento")

                    End If
                    ' An Id of zero means the record is new, so nuevo is called; any other Id goes
                    ' to actualizar. The form closes only if the business call returns without
                    ' throwing.
                    If (Id = 0) Then
                        BLImportaciones.nuevo(BE, TBCompras, TBDet, TBGastos, TBGastos)

                        Close()
                    Else
                        BLImportaciones.actualizar(BE, TBCompras, TBDet, TBGastos)

                        Close()
                    End If
                End If
            Else
                AlertControl1.Show(Me, "Denegado", "Las OCs tienen diferente tipo de moneda", "", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Function preparar() As Boolean
        BE.anio = txtAnio.EditValue
        BE.fecha_Embarque = deFechaEmbarque.EditValue
        BE.numero_dua = txtNumeroDua.EditValue
        BE.fecha_numeracion = deFechaNumeracion.EditValue
        BE.fecha_cancelacion = deFechaCancelacion.EditValue
        BE.agente_aduana = cboAgente.Codigo
        BE.glosa = txtGlosa.EditValue
        BE.codigo_moneda = rgMoneda.EditValue
        BE.fecha_puerto = deFechaPuerto.EditValue
        BE.fecha_vencimiento_almacenaje = deVemcimeintoAlmacenaje.EditValue
        BE.numero_hbl = txtNumeroHBL.EditValue
        BE.numero_contenedor = txtNumeroContenedor.EditValue

        ' Because of Exit For, only the first purchase row sets tc_dua. If TBCompras is empty,
        ' tc_dua and txtTCDua keep their previous values.
        For Each Fila In TBCompras.Rows
            If Fila("codigo_moneda") = "02" Then
                BE.tc_dua = 1.0
            Else
                BE.tc_dua = Tipo_Cambio_BL.Obtener_TC_Venta(Fila("codigo_moneda"), deFechaCancelacion.EditValue)
                ' A zero rate stops the save, since guardar then skips the business call. The
                ' alert appears only for code "03"; other codes fail with no message.
                If BE.tc_dua = 0 Then
                    If Fila("codigo_moneda") = "03" Then
                        AlertControl1.Show(Me, "Error", "Debe ingresar tipo cambio euros", My.Resources.problema)
                    End If
                    Return False
                End If
            End If
            txtTCDua.EditValue = BE.tc_dua
            Exit For
        Next
        BE.importe_fob_dua = txtImporteFobDua.EditValue
        Dim colname As String
        For Each fila As DataRow In TBConceptos.Rows
            ' Concept names are matched to TBDet columns with spaces replaced, so "A B" removes
            ' the column "A_B".
            colname = Replace(fila("concepto"), " ", "_")
            If TBDet.Columns.Contains(colname) Then
                TBDet.Columns.Remove(colname)
            End If
        Next


        ' Marks every TBDet row Unchanged before the tables reach the business layer.
        TBDet.AcceptChanges()

        Return True
    End Function

    Public Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub recalculaDetalle()


        ' When the state is "15", the per-line amounts are left alone and only the summary boxes
        ' are refreshed.
        If BE.Codigo_estado <> "15" Then

            For Each FilaC As DataRow In TBCompras.Rows

                ' The filter compares idorden as a value without quotes, so it finds the detail
                ' lines of this purchase order.
                For Each FilaD As DataRow In TBDet.Select("idorden=" & FilaC("idorden"))
                    Select Case FilaC("codigo_moneda")

                        Case "01"

                        Case "02"

                            ' Continue For skips only this detail line, which keeps its earlier
                            ' values, when the rate is null, not numeric or zero.
                            If IsDBNull(FilaC("tipo_cambio_dolares")) Then Continue For
                            If Not IsNumeric(FilaC("tipo_cambio_dolares")) Then Continue For
                            If FilaC("tipo_cambio_dolares") = 0 Then Continue For

                            'parsear datos para dolar
                            FilaD("valor_fob_total_me") = FilaD("valor_fob")
                            ' A null importe_fob_dolares counts as 0. For example, 500 × 3.7 gives
                            ' a valor_fob_total_mn of 1850.
                            FilaD("valor_fob_total_mn") = IIf(IsDBNull(FilaD("importe_fob_dolares")), 0, FilaD("importe_fob_dolares")) * FilaC("tipo_cambio_dolares")
                            FilaD("tipo_cambio") = FilaC("tipo_cambio_dolares")

                        Case "03"

                            If IsDBNull(FilaC("tipo_cambio")) Then Continue For
                            If Not IsNumeric(FilaC("tipo_cambio")) Then Continue For
                            If FilaC("tipo_cambio") = 0 Then Continue For

                            'parsear datos para euros
                            FilaD("valor_fob_total_me") = FilaD("valor_fob")
                            FilaD("valor_fob_total_mn") = IIf(IsDBNull(FilaD("importe_fob_dolares")), 0, FilaD("importe_fob_dolares")) * FilaC("tipo_cambio")
                            FilaD("tipo_cambio") = FilaC("tipo_cambio")

                    End Select

                Next

                ' Any setting value other than "1" shows the factor and the totals. Because this
                ' runs once per purchase row, the label ends up with the last row's porcentaje.
                If Not ConfigurationManager.AppSettings("idTipo_Costeo_importacion") = "1" Then
                    If Not FilaC("porcentaje").ToString = "" Then
                        lblPorcentaje.Text = "Factor : " & FilaC("porcentaje").ToString & " %"
                        lblPorcentaje.Visible = True
                        txtTotalEstimado.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(txtTotalRecepcion.EditValue))
                        txtTotalEstimadoME.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(txtTotalRecepcionME.EditValue))
                        ' Sum over an empty TBGastos returns DBNull, whose ToString is "", so 0 is
                        ' formatted instead. "{0:#,###.00}" turns 1234.5 into "1,234.50".
                        txtGastoReal.EditValue = String.Format("{0:#,###.00}", IIf(TBGastos.Compute("Sum(importe_total_mn)", "").ToString = "", 0, TBGastos.Compute("Sum(importe_total_mn)", "")))
                        txtGastoRealME.EditValue = String.Format("{0:#,###.00}", IIf(TBGastos.Compute("Sum(importe_total_me)", "").ToString = "", 0, TBGastos.Compute("Sum(importe_total_me)", "")))

                        txtTotalReal.EditValue = String.Format("{0:#,###.00}", (Decimal.Parse(txtTotalPedido.EditValue) + (Decimal.Parse(IIf(txtGastoReal.EditValue = "", 0, txtGastoReal.EditValue)))))

                        txtTotalRealME.EditValue = String.Format("{0:#,###.00}", (Decimal.Parse(txtTotalPedidoME.EditValue) + (Decimal.Parse(IIf(txtGastoRealME.EditValue = "", 0, txtGastoRealME.EditValue)))))

                        ' The factor is the percentage of real total over ordered total. A real
                        ' total of 1150 against an order total of 1000 gives (1150/1000 − 1) × 100
                        ' = "15.00 %".
                        If Not txtTotalPedido.EditValue.ToString = "0" Then
                            txtFactorReal.EditValue = String.Format("{0:#,###.00}", ((((Decimal.Parse(txtTotalReal.EditValue.ToString) / (Decimal.Parse(IIf(txtTotalPedido.EditValue.ToString = "", 0, txtTotalPedido.EditValue)))) - 1)) * 100)) & " %"
                            txtFactorRealME.EditValue = String.Format("{0:#,###.00}", ((((Decimal.Parse(txtTotalRealME.EditValue.ToString) / (Decimal.Parse(IIf(txtTotalPedidoME.EditValue.ToString = "", 0, txtTotalPedidoME.EditValue)))) - 1)) * 100)) & " %"
                        End If
                    End If
                Else
                    lblPorcentaje.Visible = False
                End If
            Next

            TBDet.AcceptChanges()
            ' TBResultado receives an independent copy of the recalculated lines before Resultado
            ' is called.
            TBResultado = TBDet.Copy
            Resultado()

        Else

            If Not ConfigurationManager.AppSettings("idTipo_Costeo_importacion") = "1" Then
                ' Only the first purchase row is read here, so TBCompras needs at least one row or
                ' Rows(0) throws.
                If Not TBCompras.Rows(0)("porcentaje").ToString = "" Then
                    lblPorcentaje.Text = "Factor : " & TBCompras.Rows(0)("porcentaje").ToString & " %"
                    lblPorcentaje.Visible = True
                End If
                txtTotalEstimado.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(txtTotalRecepcion.EditValue))
                txtTotalEstimadoME.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(txtTotalRecepcionME.EditValue))

                txtGastoReal.EditValue = String.Format("{0:#,###.00}", IIf(TBGastos.Compute("Sum(importe_total_mn)", "").ToString = "", 0, TBGastos.Compute("Sum(importe_total_mn)", "")))
                txtGastoRealME.EditValue = String.Format("{0:#,###.00}", IIf(TBGastos.Compute("Sum(importe_total_me)", "").ToString = "", 0, TBGastos.Compute("Sum(importe_total_me)", "")))

                txtTotalReal.EditValue = String.Format("{0:#,###.00}", (Decimal.Parse(txtTotalPedido.EditValue) + (Decimal.Parse(IIf(txtGastoReal.EditValue = "", 0, txtGastoReal.EditValue)))))

                txtTotalRealME.EditValue = String.Format("{0:#,###.00}", (Decimal.Parse(txtTotalPedidoME.EditValue) + (Decimal.Parse(IIf(txtGastoRealME.EditValue = "", 0, txtGastoRealME.EditValue)))))

                If Not txtTotalPedido.EditValue.ToString = "0" Then
                    txtFactorReal.EditValue = String.Format("{0:#,###.00}", ((((Decimal.Parse(txtTotalReal.EditValue.ToString) / (Decimal.Parse(IIf(txtTotalPedido.EditValue.ToString = "", 0, txtTotalPedido.EditValue)))) - 1)) * 100)) & " %"
                    txtFactorRealME.EditValue = String.Format("{0:#,###.00}", ((((Decimal.Parse(txtTotalRealME.EditValue.ToString) / (Decimal.Parse(IIf(txtTotalPedidoME.EditValue.ToString = "", 0, txtTotalPedidoME.EditValue)))) - 1)) * 100)) & " %"
                End If
            Else
                lblPorcentaje.Visible = False
            End If
        End If
    End Sub

    Public Sub recalcular()
        Try


            ' Any exception from CalcularCostos is shown in the support alert and is not rethrown.
            CalcularCostos()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub recalculo(ByVal fila As DataRow)

        ' Loads the entry-type kardex details for import costing, and these become the rows that
        ' are updated and sent back.
        Dim TBDetalleParte = Kardex_BL.Listar_Todos_Detalles(TipoKardexDirecta.Entrada, CodigoTipoCosteo.PorImportacion)


        ' Each call focuses the next row of gvParteEntrada, because contadorPA advances by one
        ' each time.
        gvParteEntrada.FocusedRowHandle = contadorPA
        contadorPA = contadorPA + 1
        Dim det As DataRow()
        For Each filapa As DataRow In TBDetalleParte.Rows
            det = TBDet.Select("codigo_producto='" & filapa("codigo_producto") & "'")

            ' Products with no matching TBDet line are left untouched. When there are several
            ' matches, only the first is used.
            If det.Length = 0 Then Continue For

            ' The movement cost is the unit cost times the quantity, so 2.5 × 4 gives 10, in both
            ' soles and dollars.
            filapa("costo_movimiento") = det(0)("costo_unitario_soles") * filapa("cantidad")
            filapa("costo_movimientod") = det(0)("costo_unitario_dolares") * filapa("cantidad")

            ' Code "01" takes the soles unit cost, and "02" and "03" take the dollar cost. Any
            ' other code leaves precio_unitario as it was.
            Select Case fila("codigo_moneda")
                Case "01"
                    filapa("precio_unitario") = det(0)("costo_unitario_soles")
                Case "02", "03"
                    filapa("precio_unitario") = det(0)("costo_unitario_dolares")
            End Select

            ' CalcularCostos reads id_Almacen and _codigo_producto, so both are set before each
            ' product's call.
            id_Almacen = fila("idalmacen")
            _codigo_producto = filapa("codigo_producto")
            CalcularCostos()

        Next
        TBDetalleParte.AcceptChanges()
        ' The state changes to "15" only when the kardex recalculation reports True. On False
        ' nothing is shown.
        If Kardex_BL.recalculaCostosPorImportacion(TBDetalleParte, (fila("idauditoria"))) = True Then
            AlertControl1.Show(Me, "Éxito", "se recalcularon todos los ingresos.", "OK", My.Resources.ok)
            BLImportaciones.cambiarEstado(Id, CInt(BE.idauditoria), "15", "CAMBIO AL ESTADO CERRADO")
        End If

    End Sub

    Private Sub plantilla_editar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' inicio does all of the form's setup when it loads.
        inicio()


    End Sub
End Class
