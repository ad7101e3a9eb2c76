' Drives stock receipt against purchase orders from the detail grid, plus product search, history
' loading, Excel export and bulk marking. `TBDet` is the shared detail table: it is edited in the
' grid, bulk-marked here, handed to the scanning and import dialogs, and filtered by
' `Grabar_Orden_Compra` into the order's detail list. Slow queries run on `BackgroundWorker1`
' (history) and `BackgroundWorker2` (product search). Each worker's completion handler updates the
' UI, so a worker must not be started again while it is busy. Grid editing is allowed only after
' `btnEditar` sets `editor`, and that permission lasts until the focused row changes.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports Reportes.Win
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraEditors
Imports System.Net.Mail
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class ProductosOC
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills `BE_OC` for one warehouse. With a nonzero order it reloads `TB_OC` from the stored
    ''' order details. With zero it clears the order and audit ids, so the loop below adds nothing
    ''' and `Detalles` ends up as an empty list.
    ''' </summary>
    Sub Grabar_Orden_Compra(_idorden As Integer, idalmacen As Integer)
        If _idorden = 0 Then
            If _idorden > 0 Then
                BE_OC.IdOrden = _idorden
                TB_OC = Compra_Orden_BL.Listar_Todos_Detalles(_idorden)
            Else
                BE_OC.IdOrden = 0
                BE_OC.IdAuditoria = 0
            End If
        Else
            BE_OC.IdOrden = _idorden
            TB_OC = Compra_Orden_BL.Listar_Todos_Detalles(_idorden)
        End If


        Dim deta As Compra_Orden_BE.DetalleBE
        Dim listdeta As New List(Of Compra_Orden_BE.DetalleBE)
        Dim rowDet() As DataRow
        Dim rowOC() As DataRow
        ' Only rows ticked `ok` in the requested warehouse are used; `True` concatenates to the
        ' text "True" inside the filter.
        rowDet = TBDet.Select("ok='" & True & "' and idalmacen=" & idalmacen)
        Dim j As Integer = 0
        For j = 0 To rowDet.Length - 1
            Dim fila As DataRow
            fila = rowDet(j)
            If BE_OC.IdOrden > 0 Then
                ' Rows whose product is not on the stored order are skipped.
                rowOC = TB_OC.Select("codigo_producto='" & fila!codigo_producto & "'")
                If rowOC.Length > 0 Then
                    deta = New Compra_Orden_BE.DetalleBE
                    deta.Codigo_Producto = fila!codigo_producto
                    If _IdRegistro > 0 Then
                        ' With a registered entry, the attended quantity is the smaller of the row
                        ' quantity and `cantidad_atendida_orden_compra`. For example, 10 against 6
                        ' gives 6. The result is formatted with four decimals.
                        deta.Cantidad_Atendida = Format(IIf(fila!cantidad > fila!cantidad_atendida_orden_compra, fila!cantidad_atendida_orden_compra, fila!cantidad), "n4")
                    Else
                        ' Otherwise it is capped at what the order still has pending. For example,
                        ' ordered 100 and attended 70 leaves 30, so a row quantity of 45 is
                        ' recorded as 30 and a quantity of 20 stays 20.
                        deta.Cantidad_Atendida = Format(IIf(fila!cantidad > rowOC(0)!cantidad - rowOC(0)!cantidad_atendida, rowOC(0)!cantidad - rowOC(0)!cantidad_atendida, fila!cantidad), "n4")
                    End If
                    listdeta.Add(deta)
                End If
            End If
        Next
        BE_OC.Detalles = listdeta

    End Sub

    ''' <summary>
    ''' Any row change revokes the edit permission granted by `btnEditar`, so editing one row does
    ''' not carry over to the next.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, _
                                            ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvDetalle.FocusedRowChanged
        editor = False
    End Sub

    ''' <summary>
    ''' Each check below cancels independently without exiting, so one focused row can raise more
    ''' than one alert.
    ''' </summary>
    Private Sub GridView1_ShowingEditor(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles gvDetalle.ShowingEditor
        If Not editor Then
            e.Cancel = True
            Exit Sub
        End If

        Dim _cantPoleada As Decimal = 0
        ' Ordered quantity plus its entry tolerance; for example, 100 with tolerance 0.05 gives
        ' 105.
        _cantPoleada = gvDetalle.GetFocusedRowCellValue("cantidad") + (gvDetalle.GetFocusedRowCellValue("cantidad") * gvDetalle.GetFocusedRowCellValue("tolerancia_ingreso"))

        ' Editing is refused when either pending amount is negative or the attended quantity
        ' already equals the tolerance-adjusted total exactly.
        If gvDetalle.GetFocusedRowCellValue("porRecepcionar") < 0 _
        Or Val(gvDetalle.GetFocusedRowCellValue("porRecepcionarBotellas")) < 0 _
        Or _cantPoleada = gvDetalle.GetFocusedRowCellValue("cantidad_atendida") Then
            e.Cancel = True
            editor = False
            AlertControl1.Show(Me, "Denegado", "No puede ingresar una cantidad mayor a lo comprado.", "", My.Resources.problema)
        End If

        ' Rows in state code "38" cannot be edited.
        If gvDetalle.GetFocusedRowCellValue("codigo_estado") = "38" Then
            e.Cancel = True
            editor = False
            AlertControl1.Show(Me, "Denegado", "No puede seleccionar un item en el estado Liquidado.", "", My.Resources.problema)
        End If

        ' Editing is also refused when the quantity or bottles already entered for receipt exceed
        ' what the order holds.
        If gvDetalle.GetFocusedRowCellValue("recepcionar") > gvDetalle.GetFocusedRowCellValue("cantidad") Or _
           gvDetalle.GetFocusedRowCellValue("recepcionarBotellas") > gvDetalle.GetFocusedRowCellValue("botellasOC") Then
            e.Cancel = True
            editor = False
            AlertControl1.Show(Me, "Denegado", "No puede ingresar una cantidad mayor a lo comprado.", "", My.Resources.problema)
        End If

        ' State code "40" is blocked the same way as "38".
        If gvDetalle.GetFocusedRowCellValue("codigo_estado") = "40" Then
            e.Cancel = True
            editor = False
            AlertControl1.Show(Me, "Denegado", "No puede seleccionar un item en el estado Liquidado.", "", My.Resources.problema)
        End If

    End Sub
    ''' <summary>
    ''' Sets the toolbar per tab. The first tab shows entry generation and editing, the second hides
    ''' all three buttons, and the third shows only export.
    ''' </summary>
    Private Sub XtraTabControl1_Click(sender As Object, e As EventArgs) Handles XtraTabControl1.Click

        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            btnGeneraIngreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            btnGeneraIngreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage3 Then
            btnGeneraIngreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If

    End Sub
    ''' <summary>
    ''' Refuses to start while the history worker is busy, because calling `RunWorkerAsync` again on
    ''' a busy worker throws. The detail grid is cleared so stale lines from the previous header are
    ''' not shown while loading.
    ''' </summary>
    Private Sub GridControl3_Click(sender As Object, e As EventArgs) Handles gcCabeceraH.Click
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync()
        gcDetalleH.DataSource = Nothing

    End Sub
    ''' <summary>
    ''' Runs on the worker thread, so `hilo_inicio` should not touch controls.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    ''' <summary>
    ''' Raised back on the UI thread once `DoWork` returns.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub
    ''' <summary>
    ''' Grants one edit and opens the editor on the focused cell at once; the `ShowingEditor` checks
    ''' still apply.
    ''' </summary>
    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editor = True
        gvDetalle.ShowEditor()
    End Sub

    Private Sub cbCategoria_EditValueChanged(sender As Object, e As EventArgs) Handles cbCategoria.EditValueChanged
        Cargar_Linea()
    End Sub
    ''' <summary>
    ''' Reloads the line combo for the chosen category; a failure is shown as an alert instead of
    ''' propagating.
    ''' </summary>
    Sub Cargar_Linea()
        Try
            cbLinea.Properties.DataSource = FamiliaLinea_BL.Lista_CB(Me.cbCategoria.EditValue, False)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnBuscarProductos_Click(sender As Object, e As EventArgs) Handles btnBuscarProductos.Click
        buscaProductos()
    End Sub

    ''' <summary>
    ''' Disabling the button prevents a second `RunWorkerAsync` while the search is still running.
    ''' </summary>
    Sub buscaProductos()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnBuscarProductos.Enabled = False
        BackgroundWorker2.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. Errors are stored in `msg_error_productos` rather than thrown, so
    ''' that `buscaProductos_fin` can report them on the UI thread. `Val` turns a non-numeric
    ''' supplier code into 0.
    ''' </summary>
    Sub buscaProductos_inicio()
        Try
            TBProductosPendientes = Compra_Orden_BL.busquedaProductoEnOC(txtFlitro.EditValue, rgFiltro.EditValue, Me.cbCategoria.EditValue, Me.cbLinea.EditValue, Val(cboProveedor.Codigo))
        Catch ex As Exception
            msg_error_productos = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' A non-empty message means the search failed. It is cleared after display so the next search
    ''' starts clean, and on failure the grid keeps its previous data.
    ''' </summary>
    Sub buscaProductos_fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnBuscarProductos.Enabled = True

        If Not msg_error_productos = "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error_productos, My.Resources.problema)
            msg_error_productos = ""
        Else
            gcProductos.DataSource = TBProductosPendientes
            gvProductos.BestFitColumns()
        End If

    End Sub
    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        buscaProductos_inicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        buscaProductos_fin()
    End Sub
    Private Sub btnBuscarHistoricos_Click(sender As Object, e As EventArgs) Handles btnBuscarHistoricos.Click
        buscarhistoricos()
    End Sub

    ''' <summary>
    ''' `GetTempFileName` creates a temp file, and the suffix appended here makes a different path
    ''' next to it. The first focused view is exported, falling back to the detail grid control. The
    ''' file is then opened with the program Windows associates with .xls.
    ''' </summary>
    Sub Exportar()
        Dim tempfilename As String = My.Computer.FileSystem.GetTempFileName & "EntregaConOC.xls"
        If gvCabecera.IsFocusedView Then
            gvCabecera.ExportToXls(tempfilename)
        ElseIf gvCabeceraH.IsFocusedView Then
            gvCabeceraH.ExportToXls(tempfilename)
        ElseIf gvDetalle.IsFocusedView Then
            gvDetalle.ExportToXls(tempfilename)
        ElseIf gvDetalleH.IsFocusedView Then
            gvDetalleH.ExportToXls(tempfilename)
        ElseIf gvProductos.IsFocusedView Then
            gvProductos.ExportToXls(tempfilename)
        Else
            gcDetalle.ExportToXls(tempfilename)
        End If
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(tempfilename)
    End Sub
    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    ''' <summary>
    ''' Toggles between marking and unmarking every detail row; the flag and caption flip after each
    ''' pass.
    ''' </summary>
    Private Sub btnMarca_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarca.ItemClick
        Dim row As DataRow
        Dim CantidadRestante As Decimal = 0
        Dim TotalRecepcionado As Decimal = 0

        If SW_MarcaDescarca Then
            For Each row In TBDet.Rows
                ' Received so far plus the amount entered now, rounded to 2 decimals before
                ' comparing with the order quantity.
                TotalRecepcionado = row("recepcionar") + row("cantidad_atendida")
                TotalRecepcionado = Math.Round(TotalRecepcionado, 2)
                If SW_MarcaDescarca Then
                    If TotalRecepcionado >= row("cantidad") Then
                        row("ok") = False
                    Else
                        row("ok") = True
                        CantidadRestante = 0
                        ' Marked rows are set to receive exactly what is still pending. For
                        ' example, ordered 50 and attended 20 gives a receipt of 30 with nothing
                        ' left pending.
                        row("recepcionar") = row("cantidad") - row("cantidad_atendida")
                        row("porRecepcionar") = 0
                    End If
                End If
            Next
            ' Commits the edits so the rows read as unchanged afterwards.
            TBDet.AcceptChanges()
            gvDetalle.RefreshData()


            SW_MarcaDescarca = False
            btnMarca.Caption = "Desmarcar Todo"
        Else
            For Each row In TBDet.Rows
                ' In this branch the flag is False, so every row is unticked and its whole
                ' remainder goes back to pending.
                row("ok") = SW_MarcaDescarca
                CantidadRestante = row("cantidad") - row("cantidad_atendida")
                row("recepcionar") = 0
                row("porRecepcionar") = CantidadRestante
            Next
            TBDet.AcceptChanges()
            gvDetalle.RefreshData()
            SW_MarcaDescarca = True
            btnMarca.Caption = "Marcar Todo"
        End If
    End Sub
    ''' <summary>
    ''' Opens the scanning dialog on the shared `TBDet`, so quantities scanned there land directly
    ''' in this form's rows.
    ''' </summary>
    Private Sub btnPistoleo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPistoleo.ItemClick
        Dim row As DataRow

        If Not gvCabecera.GetFocusedRowCellValue("idorden") > 0 Then
            AlertControl1.Show(Me, "Aviso", "Debe seleccionar un orden de compra", My.Resources.warning)
            Exit Sub
        End If

        Dim formu As New ProductosEntradaOC
        formu.TB = TBDet
        formu.Padre = Me
        ' Preset to "0"; the automatic entry below runs only if the dialog leaves it as "1".
        formu.Tag = "0"
        formu.ShowDialog()

        Dim hayproductosIngresados As Boolean = False
        Dim idalmacen As Integer = 0
        ' Only for the external inventory module: every row with a positive quantity to receive is
        ' ticked, and a warehouse entry is generated if at least one was found.
        If IdModulo = General.eModulo.Inventarios_Externo And formu.Tag = "1" Then
            For Each row In TBDet.Rows
                If row!recepcionar > 0 Then
                    row!Ok = True
                    hayproductosIngresados = True
                    idalmacen = row!idalmacen
                End If
            Next
            If hayproductosIngresados Then
                ingresoAlmacen()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Both a selected order and at least one detail line are required before the import dialog can
    ''' fill quantities into `TBDet`.
    ''' </summary>
    Private Sub btnImportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick

        If Not (gvCabecera.GetFocusedRowCellValue("idorden") > 0 And gvDetalle.RowCount > 0) Then
            AlertControl1.Show(Me, "Aviso", "Debe seleccionar un orden de compra", My.Resources.warning)
            Exit Sub
        End If

        Dim formu As New Importar_EntradaOC
        formu.TBDetalle = TBDet
        formu.Padre = Me
        formu.ShowDialog()

    End Sub
End Class
