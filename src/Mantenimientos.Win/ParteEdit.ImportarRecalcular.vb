' Imports product rows from an Excel dialog into the grid table TB and recalculates kardex for
' every product in it. The import can merge duplicate products, then fills in stock and costs for
' the chosen warehouse. Recalculation chains two BackgroundWorkers: the first sets
' Recalcular_Kardex_Inicio, and its completion starts the second, which handles one TB row per run
' and restarts itself while Posicion advances. Msje_Error is cleared in each DoWork and read in
' the matching completion handler. The other handlers reload movements, delivery data, the old
' quantity and price columns when header controls change.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class ParteEdit
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub btnImportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick

        Try
            'validando que ellista no tenga una OC con items
            For Each FilaTemp As DataRow In TB.Rows
                ' If any grid row has a positive idorden, the whole import is refused before the
                ' dialog opens.
                If FilaTemp("idorden") > 0 Then
                    AlertControl1.Show(Me, "Denegado", "No puede agregar items a un PE con una OC relacionda, intentelo desde la opción Entrada con OC", "", My.Resources.problema)
                    Exit Sub
                End If
            Next

            ' A True result from Validar_Cabecera stops the import.
            If Validar_Cabecera() = True Then Exit Sub
            Dim f As New Importar_Excel
            ' A DBNull flag counts as "N". With "S" the dialog is told not to sum quantities, and
            ' the merge below is skipped.
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_cambio_codigo")), "N", cbMovimiento.GetColumnValue("flag_cambio_codigo")) = "S" Then
                f.flag_suma_cantidades = "N"
            Else
                f.flag_suma_cantidades = "S"
            End If
            f.ShowDialog()
            ' A Tag of 1 means the dialog finished with data to import. Any other value leaves TB
            ' untouched.
            If f.Tag = 1 Then
                Dim tablatemp As New DataTable
                Dim tablatemp2 As New DataTable
                Dim item As DataRow = Nothing
                ' Clone copies only the schema, while Copy on the next line copies schema and
                ' rows. tablatemp therefore serves only as an empty template.
                tablatemp = f.Tabla.Clone
                tablatemp2 = f.Tabla.Copy
                If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_cambio_codigo")), "N", cbMovimiento.GetColumnValue("flag_cambio_codigo")) = "N" Then
                    'GROUP BY DE TABLA 
                    Dim tablatemp3 As DataTable
                    Dim contador As Integer = 0
                    ' Merges rows by codigo_producto: only the first row of each code is imported,
                    ' with its cantidad replaced by the total for that code. For example, A 2, A 3
                    ' and B 1 become A 5 and B 1. The sum is computed before that first row is
                    ' changed, so it covers every row.
                    tablatemp3 = tablatemp.Clone
                    For Each itemtemp As DataRow In tablatemp2.Rows
                        ' Single quotes in the code are doubled so the Select filter string stays
                        ' valid. A DBNull code is matched as an empty string.
                        contador = tablatemp3.Select("codigo_producto='" & CStr(IIf(IsDBNull(itemtemp("codigo_producto")), "", itemtemp("codigo_producto"))).Replace("'", "''") & "'").Count
                        If contador = 0 Then
                            'acumulando cantidad
                            Dim cantidadtemp As Decimal = tablatemp2.Compute("sum(cantidad)", "codigo_producto='" & CStr(IIf(IsDBNull(itemtemp("codigo_producto")), "", itemtemp("codigo_producto"))).Replace("'", "''") & "'")
                            itemtemp("cantidad") = cantidadtemp
                            tablatemp3.ImportRow(itemtemp)
                        End If
                    Next
                    tablatemp2 = tablatemp3.Copy
                End If
                For Each item In tablatemp2.Rows
                    ' Without a warehouse selected, stock and cost are not filled, but the row is
                    ' still imported.
                    If Val(cbAlmacen.EditValue) > 0 Then
                        item("stock_fecha") = Kardex_BL.buscarStock(item("codigo_producto"), cbAlmacen.EditValue)
                        If Codigo_Documento <> "007" Then
                            If System.Configuration.ConfigurationManager.AppSettings("flag_salidaSinStock") = "N" Then
                                If item("cantidad") > item("stock_fecha") Then
                                End If
                            End If

                        End If

                        ' With a positive precio_unitario, the cost comes from the price. A
                        ' cantidad of 0 counts as 1, so price 10 gives cost 10. With "01",
                        ' quantity 4, price 10 and exchange rate 3.5 give 40 and 40/3.5 ≈ 11.43.
                        ' With "02", the same values give 140 and 40.
                        If cbMovimiento.GetColumnValue("flag_requiere_costo") = "S" Then
                            If Not IsDBNull(item("precio_unitario")) AndAlso item("precio_unitario") > 0 Then
                                Select Case cbMoneda.EditValue
                                    Case "01"
                                        item("costo_movimiento") = IIf(item("cantidad") = 0, 1, item("cantidad")) * item("precio_unitario")
                                        item("costo_movimientod") = (IIf(item("cantidad") = 0, 1, item("cantidad")) * item("precio_unitario")) / txtTipoCambio.EditValue
                                    Case "02"
                                        item("costo_movimiento") = IIf(item("cantidad") = 0, 1, item("cantidad")) * item("precio_unitario") * txtTipoCambio.EditValue
                                        item("costo_movimientod") = (IIf(item("cantidad") = 0, 1, item("cantidad")) * item("precio_unitario"))
                                End Select
                            Else
                                If cbMovimiento.GetColumnValue("flag_requiere_costo") = "S" Then
                                    ' With no positive unit price, the cost falls back to the
                                    ' kardex cost for the product, warehouse and currency,
                                    ' multiplied by the quantity.
                                    item("costo_movimiento") = Kardex_BL.buscarCostoPorProductoMoneda(item("codigo_producto"), cbAlmacen.EditValue, cbMoneda.EditValue) * item("cantidad")
                                    item("costo_movimientod") = Kardex_BL.buscarCostoPorProductoMoneda(item("codigo_producto"), cbAlmacen.EditValue, cbMoneda.EditValue) / txtTipoCambio.EditValue * item("cantidad")
                                End If
                            End If
                        End If

                        ' Movements that do not require a cost always take the kardex cost,
                        ' whatever price the Excel row carried.
                        If cbMovimiento.GetColumnValue("flag_requiere_costo") <> "S" Then
                            item("costo_movimiento") = Kardex_BL.buscarCostoPorProductoMoneda(item("codigo_producto"), cbAlmacen.EditValue, cbMoneda.EditValue) * item("cantidad")
                            item("costo_movimientod") = Kardex_BL.buscarCostoPorProductoMoneda(item("codigo_producto"), cbAlmacen.EditValue, cbMoneda.EditValue) / txtTipoCambio.EditValue * item("cantidad")
                        End If
                    End If
                    ' ImportRow copies the row into TB together with its values and row state.
                    TB.ImportRow(item)
                Next
                ' AcceptChanges marks every TB row as unchanged after the import.
                TB.AcceptChanges()
                GridControl1.DataSource = TB
                GridView1.BestFitColumns()

            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Private Sub btnRecalcular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecalcular.ItemClick
        Recalcular()
    End Sub
    ''' <summary>
    ''' Refuses to run when TB is missing or empty, or when either worker is still busy. This keeps
    ''' a new run from overlapping Posicion-based processing.
    ''' </summary>
    Public Sub Recalcular()
        If IsNothing(TB) Then
            AlertControl1.Show(Me, "Denegado", "No se encontraron códigos para recalcular.", "", My.Resources.problema)
            Exit Sub
        End If
        If TB.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Denegado", "No se encontraron códigos para recalcular.", "", My.Resources.problema)
            Exit Sub
        End If
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando una consulta previa, primero debe cancelarla", "", My.Resources.problema)
            Exit Sub
        End If
        If BackgroundWorker2.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando un recalculo de producto, primero debe cancelarlo", "", My.Resources.problema)
            Exit Sub
        End If
        Dim msje As New Mensaje_Confirmacion
        msje.Titulo = "Recalcula Ingreso"
        msje.Mensaje = "¿Esta seguro de Recalcular todos códigos del documento actual?"
        msje.ShowDialog()
        ' Proceeds only when the dialog returns Tag "1" and a positive answer.
        If msje.Tag = "1" Then
            If msje.Respuesta Then
                ' These buttons stay disabled and the progress item stays visible until
                ' procesoFin2 reaches the last row.
                btnAgregarVarios.Enabled = False
                btnNuevo.Enabled = False
                btnGrabar.Enabled = False
                btnSalir.Enabled = False
                beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                BackgroundWorker1.RunWorkerAsync()
            End If
        End If
    End Sub

    Public Sub Kardex_Inicio()
        Msje_Error = ""
        Try
            ' Runs on the worker thread and only sets the flag that Kardex_Fin checks. Any error
            ' is kept in Msje_Error so it can be shown on the UI thread.
            Recalcular_Kardex_Inicio = True
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    Public Sub Kardex_Fin()
        Try
            If Not Msje_Error = "" Then
                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Else
                If Recalcular_Kardex_Inicio Then
                    ' Restarts from the first TB row. procesoInicio2 reads TB.Rows(Posicion), so
                    ' this must be set before the second worker runs.
                    Posicion = 0
                    BackgroundWorker2.RunWorkerAsync()
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub procesoInicio2()
        Msje_Error = ""
        Try
            ' Recalculates the kardex of the product in row Posicion for the selected warehouse.
            ' The date range is the current calendar year, built as "01/01" and "31/12" strings.
            Recalcular_Kardex = ConsultasStock_BL.Kardex_Producto_Recalculo(TB.Rows(Posicion)("codigo_producto"), cbAlmacen.EditValue, CDate("01/01/" & Now.Year), CDate("31/12/" & Now.Year))
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    Public Sub procesoFin2()
        If Not Msje_Error = "" Then
            ' An error on one product is shown, but processing still moves on to the next row.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        End If
        ' Advances to the next row and either finishes or runs the second worker again. For 3
        ' rows, the worker runs with Posicion 0, 1 and 2, and the success alert follows the third
        ' run.
        Posicion += 1
        If Posicion >= TB.Rows.Count Then
            AlertControl1.Show(Me, "Exito", "El proceso de Reclaculo de Kardex se realizo con exito", "", My.Resources.ok)
            btnAgregarVarios.Enabled = True
            btnNuevo.Enabled = True
            btnGrabar.Enabled = True
            btnSalir.Enabled = True
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Else
            BackgroundWorker2.RunWorkerAsync()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Kardex_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Kardex_Fin()
    End Sub

    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        procesoInicio2()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        procesoFin2()
    End Sub

    Private Sub cbAlmacen_EditValueChanged(sender As Object, e As System.EventArgs) Handles cbAlmacen.EditValueChanged
        Try
            ' Changing the warehouse reloads its categories and the movement list. Codes "005" and
            ' "008" request movements with "S", and "007" and "040" request them with "E". Other
            ' document codes keep the current list.
            TBCategoriasAlmacen = Almacen_BL.categoriasPorAlmacen(cbAlmacen.EditValue)
            Select Case Codigo_Documento
                Case "005"
                    cbMovimiento.Properties.DataSource = Almacen_Movimiento_BL.traerMovimientosPorAlmacen(cbAlmacen.EditValue, "S")
                Case "007"
                    cbMovimiento.Properties.DataSource = Almacen_Movimiento_BL.traerMovimientosPorAlmacen(cbAlmacen.EditValue, "E")
                Case "008"
                    cbMovimiento.Properties.DataSource = Almacen_Movimiento_BL.traerMovimientosPorAlmacen(cbAlmacen.EditValue, "S")
                Case "040"
                    cbMovimiento.Properties.DataSource = Almacen_Movimiento_BL.traerMovimientosPorAlmacen(cbAlmacen.EditValue, "E")
            End Select
            ' The correlativo and frentes are refreshed after the movement source is replaced.
            buscaCorrelativo()
            traerFrentes()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub cbMovimiento_EditValueChanged(sender As Object, e As System.EventArgs) Handles cbMovimiento.EditValueChanged
        configuracionMovimientos()
    End Sub

    Private Sub cboSucursal_Actualizado(Valor As String) Handles cboSucursal.Actualizado
        ' An empty branch code changes nothing. Otherwise the description fills the observation,
        ' and the first row of the branch table supplies the delivery address.
        If cboSucursal.Codigo = Nothing Then
        Else
            txtObs.EditValue = cboSucursal.Descripcion
            txtDireccionEntrega.EditValue = cboSucursal.Tabla.Rows(0)("direccion_almacen")
        End If
    End Sub

    Private Sub GridView1_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        Select Case e.Column.FieldName
            Case "cantidad"
                ' CellValueChanging fires before the new value is stored, so the focused cell
                ' still holds the previous quantity here.
                cantidad_old = GridView1.GetFocusedRowCellValue("cantidad")
        End Select
    End Sub

    Private Sub cbMoneda_EditValueChanged(sender As Object, e As System.EventArgs)
        ' Only movements that require a cost show the price column and convert prices. A DBNull
        ' flag counts as "N".
        If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_requiere_costo")), "N", cbMovimiento.GetColumnValue("flag_requiere_costo")) = "S" Then
            requiere_costo = True
            colPU.Visible = True
            colPU.VisibleIndex = 5
            Select Case cbMoneda.EditValue
                Case "01"
                    colTotalDolares.Visible = False
                    colTotalSoles.Visible = True
                    colTotalSoles.VisibleIndex = 6
                    ' For "01", positive prices are multiplied by the exchange rate and the
                    ' colTotalSoles column is shown. For "02", they are divided by it and
                    ' colTotalDolares is shown. For example, price 10 at rate 3.5 becomes 35 or ≈
                    ' 2.86.
                    For Each item As DataRow In TB.Select("precio_unitario>0")
                        item("precio_unitario") = item("precio_unitario") * txtTipoCambio.EditValue
                    Next
                Case "02"
                    colTotalSoles.Visible = False
                    colTotalDolares.Visible = True
                    colTotalDolares.VisibleIndex = 6
                    For Each item As DataRow In TB.Select("precio_unitario>0")
                        item("precio_unitario") = item("precio_unitario") / txtTipoCambio.EditValue
                    Next

            End Select
            ' Marks the converted prices as unchanged rows before the grid columns are resized.
            TB.AcceptChanges()
            GridView1.BestFitColumns()
        End If
    End Sub

End Class
