' Loads one import record into the edit form and derives its cost summary. inicio fills the
' lookups, then either prepares empty tables for a new record (Id = 0) or loads expenses, purchase
' orders, product details and the header entity for an existing one. It then adds an unchecked
' "ok" column to orders and expenses, stamps each detail row with its order's document, and copies
' the details into TBResultado. When the costing-type app setting is not "1", it fills ordered,
' received, difference, estimated and real totals in soles and dollars. Finally it binds the grids
' and calls Resultado and buscarPE, which gathers the kardex entry headers linked to each order.
Imports DevExpress.XtraGrid.Columns
Imports System.Configuration
Imports TelviZo
Partial Public Class ImportacionesEdit
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Any exception stops the remaining setup and is shown through AlertControl1 instead of being
    ''' rethrown, so grids after the failing step may stay unbound.
    ''' </summary>
    Sub inicio()
        Try
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            lblMensaje.Text = ""

            cboUM.DataSource = BusinessLogic.Unidad_Medida_BL.ListaCB
            ' Adding a column whose name already exists raises an exception, so this and the other
            ' Columns.Add calls succeed only on the first run of inicio.
            TBOC.Columns.Add("ok", Type.GetType("System.Boolean"))
            cboMoneda.DataSource = BusinessLogic.Varios_BL.ListaCBMonedas("", "")
            TBConceptos = BLImportaciones.traerConceptos()
            cboConceptos.DataSource = TBConceptos


            ' Id = 0 is a new record: dates default to now, the tables are loaded with key 0, and
            ' the close button stays hidden.
            If Id = 0 Then

                deFechaEmbarque.EditValue = Now
                deFechaNumeracion.EditValue = Now
                deFechaCancelacion.EditValue = Now
                txtAnio.EditValue = Now.Year

                TBGastos = BLImportaciones.traerDetalleGastos(0)
                TBCompras = BLImportaciones.traerCompras(0)
                TBDet = BLImportaciones.traerDetalles(0)
                TBDet.Columns.Add("costo_unitario_soles", Type.GetType("System.Decimal"))
                TBDet.Columns.Add("costo_unitario_dolares", Type.GetType("System.Decimal"))
                TBDet.Columns.Add("importe_fob_dolares", Type.GetType("System.Decimal"))
                ' AcceptChanges leaves every loaded row Unchanged, so only later edits count as
                ' modifications.
                TBDet.AcceptChanges()

                btnCerrar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            Else

                Me.TBGastos = BLImportaciones.traerDetalleGastos(Id)
                Me.TBCompras = BLImportaciones.traerCompras(Id)

                Me.TBDet = BLImportaciones.traerDetalles(Id)
                TBDet.Columns.Add("costo_unitario_soles", Type.GetType("System.Decimal"))
                TBDet.Columns.Add("costo_unitario_dolares", Type.GetType("System.Decimal"))
                TBDet.Columns.Add("importe_fob_dolares", Type.GetType("System.Decimal"))
                TBDet.AcceptChanges()
                Me.BE = BLImportaciones.traerImportacionPoriD(Id)

                ' Compute's sum gives DBNull on an empty table, so the header totals are filled
                ' only when expense rows exist.
                If TBGastos.Rows.Count > 0 Then
                    txtTotalMN.EditValue = TBGastos.Compute("sum(importe_total_mn)", "")
                    txtTotalME.EditValue = TBGastos.Compute("sum(importe_total_me)", "")
                End If


                txtNumeroImportacion.EditValue = Me.BE.Numero_importacion
                deFechaEmbarque.EditValue = Me.BE.fecha_Embarque
                rgMoneda.EditValue = Me.BE.codigo_moneda
                txtGlosa.EditValue = Me.BE.glosa
                txtAnio.EditValue = Me.BE.anio
                txtNumeroDua.EditValue = Me.BE.numero_dua

                deFechaNumeracion.EditValue = Me.BE.fecha_numeracion
                deFechaCancelacion.EditValue = Me.BE.fecha_cancelacion
                cboAgente.Codigo = Me.BE.agente_aduana
                ' A stored port date equal to the parsed midnight literal counts as unset and
                ' leaves the editor empty.
                deFechaPuerto.EditValue = IIf(Me.BE.fecha_puerto = CDate("#12:00:00 AM#"), Nothing, Me.BE.fecha_puerto)
                deVemcimeintoAlmacenaje.EditValue = IIf(Me.BE.fecha_vencimiento_almacenaje = CDate("#12:00:00 AM#"), Nothing, Me.BE.fecha_vencimiento_almacenaje)
                txtNumeroContenedor.EditValue = Me.BE.numero_contenedor
                txtNumeroHBL.EditValue = Me.BE.numero_hbl
                txtTCDua.EditValue = Me.BE.tc_dua
                txtImporteFobDua.EditValue = Me.BE.importe_fob_dua

                ' State "03" only titles the form as active; "15" also hides save and close and
                ' disables recalculation; any other code leaves the title unchanged.
                Select Case Me.BE.Codigo_estado
                    Case "03"
                        Me.Text = Me.BE.Numero_importacion & "- Activo"

                    Case "15"
                        Me.Text = Me.BE.Numero_importacion & "- Cerrado"
                        btnGuardar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                        btnCerrar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                        btnRecalcular.Enabled = False
                End Select

            End If

            ' The check column is added after loading and every row set to False, then committed,
            ' so selections start clear and unmodified.
            TBCompras.Columns.Add("ok", Type.GetType("System.Boolean"))

            For Each Row As DataRow In TBCompras.Rows
                Row("ok") = False
            Next
            TBCompras.AcceptChanges()

            TBGastos.Columns.Add("ok", Type.GetType("System.Boolean"))

            For Each Row As DataRow In TBGastos.Rows
                Row("ok") = False
            Next
            TBGastos.AcceptChanges()


            ' The document column is added only when the detail query did not already return one.
            If Not TBDet.Columns.Contains("documento") Then
                TBDet.Columns.Add("documento", Type.GetType("System.String"))

            End If

            ' Each order copies its document onto the detail rows whose idorden matches; an order
            ' without details changes nothing.
            For Each orden As DataRow In TBCompras.Rows
                Dim detalles = TBDet.Select("idorden=" & orden.Item("idorden"))
                For Each det In detalles
                    det.Item("documento") = orden.Item("documento")
                Next

            Next

            TBDet.AcceptChanges()

            ' TBResultado is a separate copy, so later edits to TBDet do not reach it.
            TBResultado = TBDet.Copy
            ' Integer.Parse throws if the setting is missing or not numeric, which ends setup in
            ' the Catch.
            rgCosteoImportacion.EditValue = Integer.Parse(System.Configuration.ConfigurationManager.AppSettings("idTipo_Costeo_importacion"))

            gcOrden.DataSource = TBCompras
            ' Any costing type other than "1" shows the costing section and the split view with
            ' the complementary orders.
            If System.Configuration.ConfigurationManager.AppSettings("idTipo_Costeo_importacion") <> "1" Then

                lblTipoCosteoImportacion.Visible = True
                rgCosteoImportacion.Visible = True
                gcResumenCosteo.Visible = True


                ' The close button is offered only while the import is in state "03".
                If BE.Codigo_estado = "03" Then
                    btnCerrar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Else
                    btnCerrar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                End If



                ' One table feeds two grids: this one shows only orders flagged 'N', the
                ' complementary grid below only those flagged 'S'.
                gvOrden.Columns("flag_complementaria").FilterInfo = New ColumnFilterInfo("[flag_complementaria]='N'")

                ' Ordered totals add only non-complementary rows, while received totals add every
                ' row. A sum with no matching rows is DBNull and formats as an empty string, which
                ' the empty-string checks below turn into zero.
                txtTotalPedido.EditValue = String.Format("{0:#,###.00}", TBCompras.Compute("Sum(importe_soles)", "flag_complementaria='N'"))
                txtTotalPedidoME.EditValue = String.Format("{0:#,###.00}", TBCompras.Compute("Sum(importe_dolares)", "flag_complementaria='N'"))

                txtTotalRecepcion.EditValue = String.Format("{0:#,###.00}", TBCompras.Compute("Sum(total_soles_recepcionado)", ""))
                txtTotalRecepcionME.EditValue = String.Format("{0:#,###.00}", TBCompras.Compute("Sum(total_dolares_recepcionado)", ""))

                If gvOrden.RowCount > 0 Then

                    ' The estimated factor is the porcentaje of whichever order row has focus.
                    txtFactorEstimado.EditValue = gvOrden.GetFocusedRowCellValue("porcentaje").ToString & " %"
                    txtFactorEstimadoME.EditValue = gvOrden.GetFocusedRowCellValue("porcentaje").ToString & " %"

                    txtTotalEstimado.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(txtTotalRecepcion.EditValue))
                    txtTotalEstimadoME.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(txtTotalRecepcionME.EditValue))

                    ' Estimated expense is the ordered total times porcentaje / 100. Example:
                    ' 10,000.00 ordered at 12 gives 1,200.00.
                    txtGastoEstimado.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(txtTotalPedido.EditValue) * (Decimal.Parse(gvOrden.GetFocusedRowCellValue("porcentaje").ToString) / 100))
                    txtGastoEstimadoME.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(txtTotalPedidoME.EditValue) * (Decimal.Parse(gvOrden.GetFocusedRowCellValue("porcentaje").ToString) / 100))


                End If

                ' Difference is ordered minus received. Example: 10,000.00 − 9,200.00 gives
                ' 800.00.
                Dim diferencia As Decimal = Decimal.Subtract(Decimal.Parse(IIf(txtTotalPedido.EditValue = "", "0.0", txtTotalPedido.EditValue)), Decimal.Parse(IIf(txtTotalRecepcion.EditValue = "", "0.0", txtTotalRecepcion.EditValue)))
                txtDiferencia.EditValue = String.Format("{0:#,###.00}", diferencia)

                txtTotalPedidoME.EditValue = String.Format("{0:#,###.00}", TBCompras.Compute("Sum(importe_dolares)", "flag_complementaria='N'"))
                txtTotalRecepcionME.EditValue = String.Format("{0:#,###.00}", TBCompras.Compute("Sum(total_dolares_recepcionado)", ""))

                Dim diferenciaME As Decimal = Decimal.Subtract(Decimal.Parse(IIf(txtTotalPedidoME.EditValue = "", "0.0", txtTotalPedidoME.EditValue)), Decimal.Parse(IIf(txtTotalRecepcionME.EditValue = "", "0.0", txtTotalRecepcionME.EditValue)))
                txtDiferenciaME.EditValue = String.Format("{0:#,###.00}", diferenciaME)

                gcOrdenComplementaria.DataSource = TBCompras

                gvOrdenComplementaria.Columns("flag_complementaria").FilterInfo = New ColumnFilterInfo("[flag_complementaria]='S'")
                gvOrdenComplementaria.BestFitColumns()

                SplitContainerControl1.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
                ' The column check below depends on what recalculaDetalle leaves in TBResultado.
                recalculaDetalle()

                If TBResultado.Columns.Contains("totalcostounitariosoles") Then

                    txtTotalEstimado.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(IIf(txtTotalRecepcion.EditValue = "", "0.0", txtTotalRecepcion.EditValue)))
                    txtTotalEstimadoME.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(IIf(txtTotalRecepcionME.EditValue = "", "0.0", txtTotalRecepcionME.EditValue)))
                    ' Real expense is the sum of all expense rows in each currency; an empty sum
                    ' counts as 0.
                    txtGastoReal.EditValue = String.Format("{0:#,###.00}", IIf(TBGastos.Compute("Sum(importe_total_mn)", "").ToString = "", 0, TBGastos.Compute("Sum(importe_total_mn)", "")))
                    txtGastoRealME.EditValue = String.Format("{0:#,###.00}", IIf(TBGastos.Compute("Sum(importe_total_me)", "").ToString = "", 0, TBGastos.Compute("Sum(importe_total_me)", "")))
                    ' Real total is the ordered total plus real expense, parsed back from the
                    ' formatted text boxes. Example: 10,000.00 plus 1,500.00 gives 11,500.00.
                    txtTotalReal.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(IIf(txtTotalPedido.EditValue = "", 0, txtTotalPedido.EditValue)) + Decimal.Parse(IIf(txtGastoReal.EditValue = "", 0, txtGastoReal.EditValue)))
                    txtTotalRealME.EditValue = String.Format("{0:#,###.00}", Decimal.Parse(IIf(txtTotalPedidoME.EditValue = "", 0, txtTotalPedidoME.EditValue)) + Decimal.Parse(IIf(txtGastoRealME.EditValue = "", 0, txtGastoRealME.EditValue)))

                    ' Real factor = (real total / ordered total − 1) × 100. Example: ordered
                    ' 10,000.00 plus expenses 1,500.00 gives a real total of 11,500.00, and 11,500
                    ' / 10,000 − 1 = 0.15, shown as 15.00 %. An ordered total of zero leaves the
                    ' real factor as it was.
                    Dim totalPedido As Decimal = Decimal.Parse(IIf(txtTotalPedido.EditValue.ToString = "", 0, txtTotalPedido.EditValue))
                    Dim totalPedidoME As Decimal = Decimal.Parse(IIf(txtTotalPedidoME.EditValue.ToString = "", 0, txtTotalPedidoME.EditValue))
                    If totalPedido <> 0 Then txtFactorReal.EditValue = String.Format("{0:#,###.00}", (Decimal.Parse(txtTotalReal.EditValue.ToString) / totalPedido - 1) * 100) & " %"
                    If totalPedidoME <> 0 Then txtFactorRealME.EditValue = String.Format("{0:#,###.00}", (Decimal.Parse(txtTotalRealME.EditValue.ToString) / totalPedidoME - 1) * 100) & " %"

                End If
                lblPorcentaje.Visible = True

            Else
                ' Costing type "1" keeps only the first panel and hides the close button and
                ' percentage label.
                SplitContainerControl1.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1
                btnCerrar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                lblPorcentaje.Visible = False
            End If

            gvOrden.BestFitColumns()
            gcGastos.DataSource = TBGastos
            gvGastos.BestFitColumns()

            gcProductos.DataSource = TBDet
            gvProductos.BestFitColumns()

            gcResultado.DataSource = TBResultado
            gvResultado.BestFitColumns()

            gcParteEntrada.DataSource = TBParteEntrada
            gvParteEntrada.BestFitColumns()

            ' Resultado and buscarPE run after all grids are bound; buscarPE rebinds the entry
            ' grid with a freshly built table.
            Resultado()
            buscarPE()

        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try


    End Sub

    ''' <summary>
    ''' Builds a new table on each call and, for every purchase order, queries the kardex headers
    ''' whose detail lines reference that order, merging each result in. Exceptions are not caught
    ''' here; from inicio they reach its Catch.
    ''' </summary>
    Sub buscarPE()
        Dim TBPE As DataTable
        TBParteEntrada = New DataTable
        For Each orden As DataRow In TBCompras.Rows
            TBPE = New DataTable
            ' The filter text is built from CLng of idorden, so an order id that cannot convert to
            ' Long throws.
            TBPE = BusinessLogic.Kardex_BL.Listar_Todos_Cabecera(0, Nothing, Nothing, "a.idkardex in (select  idkardex from detalle_kardex where idorden=" & CLng(orden.Item("idorden")) & ")")
            ' Merge appends the rows of each query, and when the tables carry a primary key it
            ' combines rows that share that key.
            TBParteEntrada.Merge(TBPE)
        Next

        gcParteEntrada.DataSource = TBParteEntrada
        gvParteEntrada.BestFitColumns()

    End Sub
End Class
