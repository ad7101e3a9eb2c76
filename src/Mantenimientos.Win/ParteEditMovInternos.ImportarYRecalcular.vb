' Imports spreadsheet rows into the document's item table TB and fills in stock and costs for each
' row. It also runs a two-stage Kardex recalculation on background workers: BackgroundWorker1's
' completion starts BackgroundWorker2, and BackgroundWorker2 then restarts once per row of TB,
' using the shared Posicion index. The stages pass their results through the form fields
' Msje_Error, Recalcular_Kardex_Inicio, Posicion and Recalcular_Kardex. The remaining handlers
' react to changes of warehouse, movement, branch, quantity cell and currency.
Imports DevExpress.XtraGrid.Views
Imports System.ComponentModel
Imports TelviZo
Imports TelviZo.BusinessLogic

Partial Public Class ParteEditMovInternos
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables Globales"
#End Region

    ''' <summary>
    ''' Import runs only when no TB row carries an idorden above zero and Validar_Cabecera returns
    ''' False. It then opens Importar_Excel and, on acceptance, appends the prepared rows to TB.
    ''' </summary>
    Private Sub btnImportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Try

            ' One row linked to an order blocks the whole import, while an empty TB passes this
            ' check.
            For Each fila As DataRow In TB.Rows
                If fila.Item("idorden") > 0 Then
                    AlertControl1.Show(Me, "Denegado", "No puede agregar items a un PE con una OC relacionda, intentelo desde la opción Entrada con OC", "", My.Resources.problema)
                    Exit Sub

                End If
            Next
            If Validar_Cabecera() = True Then
                Exit Sub
            End If

            Dim Importar_Excel As New Importar_Excel

            ' A null flag_cambio_codigo counts as "N", so the dialog is told to sum quantities
            ' ("S") unless the movement allows code changes.
            If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_cambio_codigo")), "N", cbMovimiento.GetColumnValue("flag_cambio_codigo")) = "S" Then
                Importar_Excel.flag_suma_cantidades = "N"
            Else
                Importar_Excel.flag_suma_cantidades = "S"
            End If

            Importar_Excel.ShowDialog()

            ' A Tag of 1 means the dialog was accepted; any other value leaves TB untouched.
            If Importar_Excel.Tag = 1 Then

                Dim tabla2 As New DataTable
                Dim Tabla As New DataTable
                Dim CantidadFiltrada As Integer
                Dim CantidadTotal As Decimal
                Dim itemRow As DataRow = Nothing

                Tabla = Importar_Excel.Tabla.Clone  'Copio la misma estructura de la tabla Original
                Tabla = Importar_Excel.Tabla.Copy   'Copio los datos de la tabla original en la tabla Respaldo

                ' Duplicate product codes are merged into their first row, which takes the total
                ' quantity. For example, rows A 2, B 1, A 3 become A 5, B 1, because the second A
                ' is skipped once tabla2 already holds an A. A null code is looked up as an empty
                ' code.
                If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_cambio_codigo")), "N", cbMovimiento.GetColumnValue("flag_cambio_codigo")) = "N" Then

                    tabla2 = Tabla.Clone
                    For Each row As DataRow In Tabla.Rows
                        CantidadFiltrada = tabla2.Select("codigo_producto='" & IIf(IsDBNull(row("codigo_producto")), "", row("codigo_producto")) & "'").Count()
                        If CantidadFiltrada = 0 Then
                            ' Compute sums over every row of Tabla with this code, including rows
                            ' not yet visited.
                            CantidadTotal = Tabla.Compute("sum(cantidad)", "codigo_producto='" & IIf(IsDBNull(row("codigo_producto")), "", row("codigo_producto")) & "'")
                            row("cantidad") = CantidadTotal
                            tabla2.ImportRow(row)
                        End If
                    Next
                    Tabla = tabla2.Copy
                End If

                For Each row As DataRow In Tabla.Rows
                    ' Stock and costs are filled only when a warehouse is selected; otherwise the
                    ' row is imported as it came.
                    If Val(cbAlmacen.EditValue) > 0 Then
                        row("stock_fecha") = BusinessLogic.Kardex_BL.buscarStock(row("codigo_producto"), cbAlmacen.EditValue)

                        If Codigo_Documento <> "007" Then
                            If System.Configuration.ConfigurationManager.AppSettings("flag_salidaSinStock") = "N" Then
                                If row("cantidad") > row("stock_fecha") Then
                                End If
                            End If
                        End If


                        ' For a costed movement with a positive unit price, costs come from that
                        ' price in the selected currency. Otherwise they come from the Kardex unit
                        ' cost for the product, warehouse and currency.
                        If cbMovimiento.GetColumnValue("flag_requiere_costo") = "S" Then

                            If Not IsDBNull(row("precio_unitario")) AndAlso row("precio_unitario") > 0 Then

                                Select Case cbMoneda.EditValue
                                    Case "01" 'Soles
                                        ' A quantity of zero counts as 1, so the cost equals the
                                        ' unit price. For example, quantity 4 at 2.5 with exchange
                                        ' rate 3.5 gives 10 in soles and about 2.857 in dollars.
                                        row("costo_movimiento") = IIf(row("cantidad") = 0, 1, row("cantidad")) * row("precio_unitario")
                                        row("costo_movimientod") = (IIf(row("cantidad") = 0, 1, row("cantidad")) * row("precio_unitario")) / txtTipoCambio.EditValue
                                    Case "02"
                                        ' In dollars the price is the dollar cost and is
                                        ' multiplied by the exchange rate for soles; any other
                                        ' currency code leaves both costs unset.
                                        row("costo_movimiento") = (IIf(row("cantidad") = 0, 1, row("cantidad")) * row("precio_unitario")) * txtTipoCambio.EditValue
                                        row("costo_movimientod") = IIf(row("cantidad") = 0, 1, row("cantidad")) * row("precio_unitario")
                                End Select

                            Else

                                If cbMovimiento.GetColumnValue("flag_requiere_costo") = "S" Then
                                    ' The looked-up unit cost is multiplied by the quantity, and
                                    ' the dollar figure divides that unit cost by the exchange
                                    ' rate first.
                                    row("costo_movimiento") = BusinessLogic.Kardex_BL.buscarCostoPorProductoMoneda(row("codigo_producto"), cbAlmacen.EditValue, cbMoneda.EditValue) * row("cantidad")
                                    row("costo_movimientod") = (BusinessLogic.Kardex_BL.buscarCostoPorProductoMoneda(row("codigo_producto"), cbAlmacen.EditValue, cbMoneda.EditValue) / txtTipoCambio.EditValue) * row("cantidad")
                                End If

                            End If

                        Else
                            row("costo_movimiento") = BusinessLogic.Kardex_BL.buscarCostoPorProductoMoneda(row("codigo_producto"), cbAlmacen.EditValue, cbMoneda.EditValue) * row("cantidad")
                            row("costo_movimientod") = (BusinessLogic.Kardex_BL.buscarCostoPorProductoMoneda(row("codigo_producto"), cbAlmacen.EditValue, cbMoneda.EditValue) / txtTipoCambio.EditValue) * row("cantidad")
                        End If

                    End If

                    ' ImportRow appends a copy of the row to TB, and AcceptChanges then marks
                    ' every TB row as unchanged.
                    TB.ImportRow(row)
                Next
                TB.AcceptChanges()
                GridControl1.DataSource = TB
                GridView1.BestFitColumns()
            End If

        Catch ex As Exception
            ' An exception stops the remaining rows, but rows already appended to TB stay there.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnRecalcular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecalcular.ItemClick
        Recalcular()
    End Sub

    ''' <summary>
    ''' Recalculation needs a non-empty TB, two idle workers and confirmation, which is a Tag of "1"
    ''' plus a Respuesta of True. Only procesoFin2 turns the disabled buttons back on, after the
    ''' last row.
    ''' </summary>
    Sub Recalcular()
        Dim Mensaje_Confirmacion As Mensaje_Confirmacion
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
        Mensaje_Confirmacion = New Mensaje_Confirmacion
        Mensaje_Confirmacion.Titulo = "Recalcula Ingreso"
        Mensaje_Confirmacion.Mensaje = "¿Esta seguro de Recalcular todos códigos del documento actual?"
        Mensaje_Confirmacion.ShowDialog()

        If Mensaje_Confirmacion.Tag = "1" Then
            If Mensaje_Confirmacion.Respuesta = True Then
                ' Editing stays blocked while the workers read TB rows by Posicion.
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
    ''' Runs on BackgroundWorker1's thread and only raises the Recalcular_Kardex_Inicio flag;
    ''' clearing Msje_Error first means Kardex_Fin sees only this run's error.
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
    ''' Runs on the UI thread when stage one completes. An error ends here before stage two starts;
    ''' otherwise Posicion is reset to the first row and BackgroundWorker2 starts.
    ''' </summary>
    Sub Kardex_Fin()
        Try
            If Msje_Error <> "" Then
                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
                Exit Sub
            End If
            If Recalcular_Kardex_Inicio = True Then
                Posicion = 0
                BackgroundWorker2.RunWorkerAsync()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Recalculates the Kardex of the product at Posicion for the warehouse over the current
    ''' calendar year, on the worker thread. Any exception is kept in Msje_Error instead of being
    ''' thrown.
    ''' </summary>
    Sub procesoInicio2()
        Msje_Error = ""
        Try
            Recalcular_Kardex = ConsultasStock_BL.Kardex_Producto_Recalculo(TB.Rows(Posicion)("codigo_producto"), cbAlmacen.EditValue, CDate("01/01/" & Now.Year), CDate("31/12/" & Now.Year))
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' An error is shown but the loop still moves to the next row. With three rows, Posicion goes
    ''' 0→1 and restarts, 1→2 and restarts, then 2→3, which ends the run.
    ''' </summary>
    Sub procesoFin2()
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        End If
        Posicion = Posicion + 1
        If Posicion >= TB.Rows.Count Then
            AlertControl1.Show(Me, "Exito", "El proceso de Reclaculo de Kardex se realizo con exito", "", My.Resources.ok)
            btnAgregarVarios.Enabled = True
            btnImportar.Enabled = True
            btnNuevo.Enabled = True
            btnGrabar.Enabled = True
            btnSalir.Enabled = True
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Else
            ' Restarting here works because the worker is no longer busy once its
            ' RunWorkerCompleted event is raised.
            BackgroundWorker2.RunWorkerAsync()
        End If
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Kardex_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Kardex_Fin()
    End Sub
    Private Sub BackgroundWorker2_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        procesoInicio2()
    End Sub
    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        procesoFin2()
    End Sub


    Private Sub cbAlmacen_EditValueChanged(sender As Object, e As EventArgs) Handles cbAlmacen.EditValueChanged

        ' An origin warehouse equal to the destination is rejected and reset to 0, which raises
        ' this handler again with the new value.
        If cbAlmacen.EditValue = cboAlmacenDestino.EditValue Then
            AlertControl1.Show(Me, "Error", "El almacén origen no debe ser igual al almacén destino", "Comercial Ejemplo S.A.", My.Resources.problema)
            cbAlmacen.EditValue = 0
            Exit Sub
        End If

        Try
            TBCategoriasAlmacen = Almacen_BL.categoriasPorAlmacen(cbAlmacen.EditValue)

            ' Document codes 005 and 008 load movements of type "S", and 007 and 040 load type
            ' "E". Other codes keep the current movement list.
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

            ' The correlative and the frentes are reloaded for the new warehouse after the
            ' movement list.
            buscaCorrelativo()

            traerFrentes()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Private Sub cbMovimiento_EditValueChanged(sender As Object, e As EventArgs) Handles cbMovimiento.EditValueChanged

        configuracionMovimientos()

    End Sub

    Private Sub cboSucursal_Actualizado(ByVal Valor As String) Handles cboSucursal.Actualizado
        If cboSucursal.Codigo <> Nothing Then
            txtObs.EditValue = cboSucursal.Descripcion
            ' The delivery address is taken from the first row of the branch control's table.
            txtDireccionEntrega.EditValue = Me.cboSucursal.Tabla.Rows(0)("direccion_almacen")
        End If
    End Sub

    ''' <summary>
    ''' CellValueChanging fires before the edit is committed, so the focused row still returns the
    ''' old quantity, which is kept in cantidad_old.
    ''' </summary>
    Private Sub GridView1_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        Select Case e.Column.FieldName
            Case "cantidad"
                cantidad_old = GridView1.GetFocusedRowCellValue("cantidad")
        End Select
    End Sub

    ''' <summary>
    ''' Acts only when the movement requires cost, with a null flag counting as "N". It shows the
    ''' unit price column and the total column of the chosen currency, then converts existing
    ''' prices. For example, with a rate of 3.5, a price of 2 becomes 7 on switching to soles, and 7
    ''' becomes 2 on switching back to dollars.
    ''' </summary>
    Private Sub cbMoneda_EditValueChanged(sender As Object, e As EventArgs)

        Dim fila As DataRow

        If IIf(IsDBNull(cbMovimiento.GetColumnValue("flag_requiere_costo")), "N", cbMovimiento.GetColumnValue("flag_requiere_costo")) = "S" Then

            requiere_costo = True
            colPU.Visible = True
            colPU.VisibleIndex = 5

            Select Case cbMoneda.EditValue

                Case "01"
                    colTotalDolares.Visible = False
                    colTotalSoles.Visible = True
                    colTotalSoles.VisibleIndex = 6

                    ' Rows with a zero, negative or null price are left out by the filter and keep
                    ' their value.
                    Dim filtros() As DataRow = TB.Select("precio_unitario>0")

                    For item = 0 To filtros.Length - 1
                        fila = filtros(item)
                        fila("precio_unitario") = fila("precio_unitario") * txtTipoCambio.EditValue
                    Next item

                Case "02"
                    colTotalSoles.Visible = False
                    colTotalDolares.Visible = True
                    colTotalDolares.VisibleIndex = 6

                    Dim filtros() As DataRow = TB.Select("precio_unitario>0")

                    For item = 0 To filtros.Length - 1
                        fila = filtros(item)
                        fila("precio_unitario") = fila("precio_unitario") / txtTipoCambio.EditValue
                    Next item

            End Select
            ' The converted prices are accepted, so they no longer show as pending changes in TB.
            TB.AcceptChanges()
            GridView1.BestFitColumns()

        End If
    End Sub
End Class
