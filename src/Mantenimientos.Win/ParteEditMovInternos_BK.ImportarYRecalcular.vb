' Brings spreadsheet rows into the form's TB table and recalculates kardex for every product in
' TB. An import opens Importar_Excel and can merge rows that share a product code. When a
' warehouse is chosen, it fills stock and cost on each row before appending it to TB and rebinding
' the grid. The recalculation chains two background workers: BackgroundWorker1 runs once, then
' BackgroundWorker2 runs once per TB row, stepping through the rows with the shared Posicion
' index. Msje_Error carries errors from the worker threads to the completion handlers, which show
' them on the UI thread.
Imports System.Configuration
Imports DevExpress.XtraGrid.Views.Base
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Partial Public Class ParteEditMovInternos_BK
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnImportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Try
            ' An import is refused as soon as any row already in TB has idorden greater than zero.
            For Each fila As DataRow In TB.Rows
                If fila("idorden") > 0 Then
                    AlertControl1.Show(Me, "Denegado", "No puede agregar items a un PE con una OC relacionda, intentelo desde la opción Entrada con OC", "", My.Resources.problema)
                    Exit Sub
                End If
            Next
            Dim cantidad As Integer
            ' If Validar_Cabecera returns True, the import stops before the dialog opens.
            If Validar_Cabecera() = True Then Exit Sub
            Dim Form_Excel As New Importar_Excel
            ' A null flag_cambio_codigo counts as "N", so the dialog is told to sum quantities
            ' unless the movement is marked "S".
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_cambio_codigo")) = True, "N", cbMovimiento.GetColumnValue("flag_cambio_codigo")) = "S" Then
                Form_Excel.flag_suma_cantidades = "N"
            Else
                Form_Excel.flag_suma_cantidades = "S"
            End If
            Form_Excel.ShowDialog()
            If Form_Excel.Tag = 1 Then

                Dim tablasumas As New DataTable
                Dim tabla As New DataTable
                Dim nuevafila As DataRow = Nothing

                tabla = Form_Excel.Tabla.Clone()
                tabla = Form_Excel.Tabla.Copy
                ' With the flag "N", rows that share a product code become one row. The first row
                ' for each code is kept, and its quantity is replaced by the total for that code.
                ' For example, rows A 2, B 1, A 3 become A 5, B 1. A null code is matched as ''.
                If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_cambio_codigo")) = True, "N", cbMovimiento.GetColumnValue("flag_cambio_codigo")) = "N" Then
                    tablasumas = tabla.Clone
                    For Each fila As DataRow In tabla.Rows
                        ' A count of zero means this code is not yet in tablasumas, so this is its
                        ' first row.
                        cantidad = tablasumas.Select("codigo_producto='" & IIf(IsDBNull(fila("codigo_producto")) = True, "", fila("codigo_producto")) & "'").Count
                        If cantidad = 0 Then
                            Dim sumacantidades As Decimal = tabla.Compute("sum(cantidad)", "codigo_producto='" & IIf(IsDBNull(fila("codigo_producto")) = True, "", fila("codigo_producto")) & "'")
                            fila("cantidad") = sumacantidades
                            tablasumas.ImportRow(fila)
                        End If
                    Next
                    tabla = tablasumas.Copy
                End If
                For Each fila As DataRow In tabla.Rows
                    ' Stock and cost are filled only when the warehouse value is greater than
                    ' zero. Otherwise rows are appended exactly as imported.
                    If Val(cbAlmacen.EditValue) > 0 Then
                        fila("stock_fecha") = Kardex_BL.buscarStock(fila("codigo_producto"), cbAlmacen.EditValue)
                        If Codigo_Documento <> "007" Then
                            If ConfigurationManager.AppSettings("flag_salidaSinStock") = "N" Then
                                If fila("cantidad") > fila("stock_fecha") Then
                                End If
                            End If
                        End If

                        ' When the movement requires cost and the row has a positive unit price,
                        ' cost comes from that price, and a quantity of zero is counted as 1.
                        ' Example with qty 4, price 2.5 and rate 3.7: under "01", costo_movimiento
                        ' is 10 and costo_movimientod is 10/3.7 ≈ 2.70; under "02",
                        ' costo_movimiento is 37 and costo_movimientod is 10.
                        If cbMovimiento.GetColumnValue("flag_requiere_costo") = "S" Then
                            If Not IsDBNull(fila("precio_unitario")) AndAlso fila("precio_unitario") > 0 Then

                                Select Case cbMoneda.EditValue
                                    Case Is = "01"
                                        fila("costo_movimiento") = IIf(fila("cantidad") = 0, 1, fila("cantidad")) * fila("precio_unitario")
                                        fila("costo_movimientod") = (IIf(fila("cantidad") = 0, 1, fila("cantidad")) * fila("precio_unitario")) / txtTipoCambio.EditValue
                                    Case Is = "02"
                                        fila("costo_movimiento") = (IIf(fila("cantidad") = 0, 1, fila("cantidad")) * fila("precio_unitario")) * txtTipoCambio.EditValue
                                        fila("costo_movimientod") = (IIf(fila("cantidad") = 0, 1, fila("cantidad")) * fila("precio_unitario"))
                                End Select

                            ElseIf cbMovimiento.GetColumnValue("flag_requiere_costo") = "S" Then
                                ' With no usable price, the unit cost from Kardex_BL for this
                                ' product, warehouse and currency is multiplied by the quantity as
                                ' it stands. The d column first divides that unit cost by the
                                ' exchange rate.
                                fila("costo_movimiento") = Kardex_BL.buscarCostoPorProductoMoneda(fila("codigo_producto"), cbAlmacen.EditValue, cbMoneda.EditValue) * fila("cantidad")
                                fila("costo_movimientod") = (Kardex_BL.buscarCostoPorProductoMoneda(fila("codigo_producto"), cbAlmacen.EditValue, cbMoneda.EditValue) / txtTipoCambio.EditValue) * fila("cantidad")
                            End If
                        End If

                        ' Movements that do not require cost always take the looked-up cost, and
                        ' any imported price is ignored.
                        If cbMovimiento.GetColumnValue("flag_requiere_costo") <> "S" Then
                            fila("costo_movimiento") = Kardex_BL.buscarCostoPorProductoMoneda(fila("codigo_producto"), cbAlmacen.EditValue, cbMoneda.EditValue) * fila("cantidad")
                            fila("costo_movimientod") = (Kardex_BL.buscarCostoPorProductoMoneda(fila("codigo_producto"), cbAlmacen.EditValue, cbMoneda.EditValue) / txtTipoCambio.EditValue) * fila("cantidad")
                        End If
                    End If

                    TB.ImportRow(fila)
                Next
                ' AcceptChanges marks every TB row as unchanged, including rows that were there
                ' before the import.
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
    ''' Nothing happens if TB is missing or empty or if either worker is busy. The user must also
    ''' confirm (Tag "1" and Respuesta True). Editing and exit buttons stay disabled until
    ''' procesoFin2 has handled the last row.
    ''' </summary>
    Sub Recalcular()
        If IsNothing(TB) = True Then
            AlertControl1.Show(Me, "Denegado", "No se encontraron códigos para recalcular.", "", My.Resources.problema)
            Exit Sub
        ElseIf TB.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Denegado", "No se encontraron códigos para recalcular.", "", My.Resources.problema)
            Exit Sub
        ElseIf BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando una consulta previa, primero debe cancelarla", "", My.Resources.problema)
            Exit Sub
        ElseIf BackgroundWorker2.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando un recalculo de producto, primero debe cancelarlo", "", My.Resources.problema)
            Exit Sub
        End If
        Dim Mensaje_Conf As New Mensaje_Confirmacion
        Mensaje_Conf.Titulo = "Recalcula Ingreso"
        Mensaje_Conf.Mensaje = "¿Esta seguro de Recalcular todos códigos del documento actual?"
        Mensaje_Conf.ShowDialog()
        If Mensaje_Conf.Tag = "1" Then
            If Mensaje_Conf.Respuesta = True Then
                btnAgregarVarios.Enabled = False
                btnImportar.Enabled = False
                btnNuevo.Enabled = False
                btnGrabar.Enabled = False
                btnSalir.Enabled = False
                beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                BackgroundWorker1.RunWorkerAsync()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on BackgroundWorker1's thread. It clears Msje_Error and sets Recalcular_Kardex_Inicio.
    ''' Exceptions are stored instead of thrown, so Kardex_Fin can report them.
    ''' </summary>
    Sub Kardex_Inicio()
        Msje_Error = ""
        Try
            Recalcular_Kardex_Inicio = True
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs when BackgroundWorker1 completes. With no error, it resets Posicion to 0 and starts the
    ''' per-row pass on BackgroundWorker2.
    ''' </summary>
    Sub Kardex_Fin()
        Try
            If Msje_Error <> "" Then
                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            ElseIf Recalcular_Kardex_Inicio = True Then
                Posicion = 0
                BackgroundWorker2.RunWorkerAsync()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    ''' <summary>
    ''' Recalculates the product in row Posicion for the selected warehouse, from 1 January to 31
    ''' December of the current year. Both date strings are parsed using the current culture's date
    ''' format.
    ''' </summary>
    Sub procesoInicio2()
        Msje_Error = ""
        Try
            Recalcular_Kardex = ConsultasStock_BL.Kardex_Producto_Recalculo(TB.Rows(Posicion).Item("codigo_producto"), cbAlmacen.EditValue, CDate("01/01/" & Now.Year), CDate("31/12/" & Now.Year))
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' An error for one row is shown, but the loop still moves on to the next row. With 3 rows, the
    ''' worker runs for Posicion 0, 1 and 2. After the third run Posicion is 3, so the success alert
    ''' appears and the buttons come back. Until then, the worker is restarted from its own
    ''' completion handler.
    ''' </summary>
    Sub procesoFin2()
        If Msje_Error <> "" Then AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Posicion += 1
        If Posicion >= TB.Rows.Count Then
            AlertControl1.Show(Me, "Exito", "El proceso de Reclaculo de Kardex se realizo con exito", "", My.Resources.ok)
            btnAgregarVarios.Enabled = True
            btnImportar.Enabled = True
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

    ''' <summary>
    ''' Reloads the warehouse categories and then the movement list. Codigo_Documento "005", "008"
    ''' and "007,008" request "S"; "007" and "040" request "E". Any other code leaves the current
    ''' list unchanged.
    ''' </summary>
    Private Sub cbAlmacen_EditValueChanged(sender As Object, e As EventArgs) Handles cbAlmacen.EditValueChanged
        Try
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
                Case "007,008"
                    cbMovimiento.Properties.DataSource = Almacen_Movimiento_BL.traerMovimientosPorAlmacen(cbAlmacen.EditValue, "S")
            End Select
            ' Both calls run after the movement source is updated, even when Codigo_Documento
            ' matched no case.
            buscaCorrelativo()
            traerFrentes()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub cbMovimiento_EditValueChanged(sender As Object, e As EventArgs) Handles cbMovimiento.EditValueChanged
        configuracionMovimientos()
    End Sub

    Private Sub GridView1_CellValueChanging(sender As Object, e As CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        Select Case e.Column.FieldName
            Case Is = "cantidad"
                ' CellValueChanging fires before the edit is committed, so the focused row still
                ' holds the previous quantity, which is saved in cantidad_old.
                cantidad_old = GridView1.GetFocusedRowCellValue("cantidad")

        End Select
    End Sub

    ''' <summary>
    ''' Acts only when flag_requiere_costo is "S"; null counts as "N". It shows the unit price
    ''' column at index 5 and one total column at index 6.
    ''' </summary>
    Private Sub cbMoneda_EditValueChanged(sender As Object, e As EventArgs)
        If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_requiere_costo")) = True, "N", cbMovimiento.GetColumnValue("flag_requiere_costo")) = "S" Then
            requiere_costo = True
            colPU.Visible = True
            colPU.VisibleIndex = 5
            Select Case cbMoneda.EditValue
                Case Is = "01"
                    colTotalDolares.Visible = False
                    colTotalSoles.Visible = True
                    colTotalSoles.VisibleIndex = 6
                    ' Rows with a positive price are multiplied by the exchange rate, and "02"
                    ' divides them. With rate 3.7, a price of 10 becomes 37 under "01" and returns
                    ' to 10 under "02". Rows with a zero or null price are left as they are.
                    For Each fila As DataRow In TB.Select("precio_unitario>0")
                        fila("precio_unitario") = fila("precio_unitario") * txtTipoCambio.EditValue
                    Next
                Case Is = "02"
                    colTotalSoles.Visible = False
                    colTotalDolares.Visible = True
                    colTotalDolares.VisibleIndex = 6
                    For Each fila As DataRow In TB.Select("precio_unitario>0")
                        fila("precio_unitario") = fila("precio_unitario") / txtTipoCambio.EditValue
                    Next
            End Select
            ' AcceptChanges marks the converted prices as unchanged.
            TB.AcceptChanges()
            GridView1.BestFitColumns()
        End If
    End Sub
End Class
