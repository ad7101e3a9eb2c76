' Drives the import costing edit form from its events. A purchase order picked in a dialog is
' appended to TBCompras, and its product lines to TBDet. Expense entries from a second dialog go
' into TBGastos. Edits to the invoice number, invoice date and exchange rates are written into the
' focused row of the order grid named by the shared field sgvOrden, and then recalculaDetalle or
' Resultado refresh the derived figures. The AppSettings key idTipo_Costeo_importacion enables the
' extra order totals and the recalculation after expenses for any value other than "1".
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports validaciones
Partial Public Class ImportacionesEdit
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Orden de compra"
    ''' <summary>
    ''' The dialog is given TBCompras so it can see the orders already added. A Tag of "1" after it
    ''' closes means an order was chosen, and only then are rows built: one header row in TBCompras
    ''' and one row per order detail in TBDet. buscarPE runs last, so it sees the new lines.
    ''' </summary>
    Private Sub btnAgregarOrden_Click(sender As Object, e As EventArgs) Handles btnAgregarOrden.Click

        Dim frm As New ListaOrdenCabecera
        frm.dtCompras = TBCompras
        frm.ShowDialog()
        If frm.Tag = "1" Then
            Dim dt_datos As New DataTable
            ' Only the first returned row is read. When no rows come back, both received totals
            ' are set to 0 instead of being left as DBNull, so the later Sum columns stay numeric.
            dt_datos = Compra_Orden_BL.ObtenerCostoRecepcionadoSolesyDolaresPorOC(frm.Idorden)
            Dim dr_gasto_eliminar As DataRow = Nothing

            dr_gasto_eliminar = TBCompras.NewRow
            dr_gasto_eliminar("idorden") = frm.Idorden
            dr_gasto_eliminar("fecha_emision") = frm.Fecha_emision
            dr_gasto_eliminar("persona") = frm.Proveedor
            dr_gasto_eliminar("importe_soles") = frm.Importe_soles
            dr_gasto_eliminar("importe_dolares") = frm.Importe_dolares
            dr_gasto_eliminar("moneda") = frm.Moneda
            dr_gasto_eliminar("documento") = frm.Documento
            dr_gasto_eliminar("tipo_documento") = frm.TipoDocumento
            dr_gasto_eliminar("codigo_moneda") = frm.Codigo_moneda
            dr_gasto_eliminar("flag_complementaria") = frm.flag_complementaria
            dr_gasto_eliminar("porcentaje") = frm.porcentaje
            'Agregado 2015-08-10
            If dt_datos.Rows.Count > 0 Then
                dr_gasto_eliminar("total_soles_recepcionado") = dt_datos.Rows(0)("total_soles_recepcionado")
                dr_gasto_eliminar("total_dolares_recepcionado") = dt_datos.Rows(0)("total_dolares_recepcionado")
            Else
                dr_gasto_eliminar("total_soles_recepcionado") = 0
                dr_gasto_eliminar("total_dolares_recepcionado") = 0
            End If
            dr_gasto_eliminar("unidad_solicitada") = frm.unidad_solicitada
            dr_gasto_eliminar("unidad_recepcionada") = frm.unidad_recepcionada
            dr_gasto_eliminar("NroOrdenOrigen") = frm.DocumentoOrigen
            ' The rate starts at 0.0 and is filled in afterwards by the rate editors, which write
            ' into the focused order row.
            dr_gasto_eliminar("tipo_cambio") = 0.0

            TBCompras.Rows.Add(dr_gasto_eliminar)
            ' AcceptChanges stores the new row as Unchanged. The loop after it then clears the ok
            ' check on every row, so any selection made before the new order was added is dropped.
            TBCompras.AcceptChanges()

            For Each item As DataRow In TBCompras.Rows
                item("ok") = False
            Next
            gcOrden.DataSource = TBCompras
            gvOrden.BestFitColumns()

            ' In VB a missing key reads as Nothing, which compares equal to an empty string. A
            ' missing setting therefore also satisfies <> "1" and shows these totals.
            Select Case Configuration.ConfigurationManager.AppSettings("idTipo_Costeo_importacion")
                Case Is <> "1"
                    Dim dblImporteSOlPedido As Decimal
                    gcOrdenComplementaria.DataSource = TBCompras
                    gvOrdenComplementaria.BestFitColumns()
                    ' The ordered total counts only rows flagged N, while the received total
                    ' counts all rows. Compute over no matching rows gives DBNull, which formats
                    ' as an empty string, and that is why the parse below checks for "". Example:
                    ' 1,500.00 ordered and 1,200.00 received gives a difference of 300.00.
                    txtTotalPedido.EditValue = String.Format("{0:#,###.00}", TBCompras.Compute("Sum(importe_soles)", "flag_complementaria='N'"))
                    txtTotalRecepcion.EditValue = String.Format("{0:#,###.00}", TBCompras.Compute("Sum(total_soles_recepcionado)", ""))
                    dblImporteSOlPedido = Decimal.Parse(IIf(txtTotalPedido.EditValue = "", "0.0", txtTotalPedido.EditValue)) - Decimal.Parse(IIf(txtTotalRecepcion.EditValue = "", "0.0", txtTotalRecepcion.EditValue))
                    txtDiferencia.EditValue = String.Format("{0:#,###.00}", dblImporteSOlPedido)

                    ' This repeats the soles calculation in dollars, from importe_dolares and
                    ' total_dolares_recepcionado.
                    txtTotalPedidoME.EditValue = String.Format("{0:#,###.00}", TBCompras.Compute("Sum(importe_dolares)", "flag_complementaria='N'"))
                    txtTotalRecepcionME.EditValue = String.Format("{0:#,###.00}", TBCompras.Compute("Sum(total_dolares_recepcionado)", ""))
                    dblImporteSOlPedido = Decimal.Parse(IIf(txtTotalPedidoME.EditValue = "", "0.0", txtTotalPedidoME.EditValue)) - Decimal.Parse(IIf(txtTotalRecepcionME.EditValue = "", "0.0", txtTotalRecepcionME.EditValue))
                    txtDiferenciaME.EditValue = String.Format("{0:#,###.00}", dblImporteSOlPedido)
            End Select

            Dim dt_detalles As New DataTable

            dt_detalles = Compra_Orden_BL.Listar_Todos_Detalles(frm.Idorden)



            ' Each order line is copied with renamed fields: importe_total becomes valor_fob,
            ' precio_unitario becomes precio_fob_unitario, and numero_orden becomes documento.
            For Each item_det As DataRow In dt_detalles.Rows
                dr_gasto_eliminar = TBDet.NewRow
                dr_gasto_eliminar("codigo_producto") = item_det("codigo_producto")
                dr_gasto_eliminar("cantidad") = item_det("cantidad")
                dr_gasto_eliminar("valor_fob") = item_det("importe_total")
                dr_gasto_eliminar("codigo_unimed") = item_det("codigo_unimed")
                dr_gasto_eliminar("producto") = item_det("producto")
                dr_gasto_eliminar("precio_fob_unitario") = item_det("precio_unitario")
                dr_gasto_eliminar("idorden") = item_det("idorden")
                dr_gasto_eliminar("tipo_cambio") = item_det("tipo_cambio")
                dr_gasto_eliminar("documento") = item_det("numero_orden")
                dr_gasto_eliminar("cantidad_atendida") = item_det("cantidad_atendida") 'Agregado 2016-06-30
                ' The line's currency decides which rate columns appear: "01" shows none, "02"
                ' shows the dollar rate, and any other code shows both colTipoCambio and
                ' colTipoCambioSistema. Columns are only switched on here, never off.
                Select Case item_det("codigo_moneda")
                    Case "01"

                    Case "02"
                        colTipoCambioDolares.Visible = True
                    Case Else
                        colTipoCambio.Visible = True
                        colTipoCambioSistema.Visible = True
                End Select
                TBDet.Rows.Add(dr_gasto_eliminar)
            Next


            TBDet.AcceptChanges()
            gcProductos.DataSource = TBDet
            gvProductos.RefreshData()
            buscarPE()
        End If
    End Sub

    ''' <summary>
    ''' esvacio stays True only when no TBCompras row has ok set, so an empty selection is refused
    ''' before any confirmation is asked for.
    ''' </summary>
    Private Sub btnEliminarOrden_Click(sender As Object, e As EventArgs) Handles btnEliminarOrden.Click
        Dim esvacio As Boolean = True
        For Each dr_deta_item As DataRow In TBCompras.Select("ok='" & True & "'")
            esvacio = False
        Next
        If esvacio Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar al menos una OC.", "", My.Resources.problema)
        Else
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de eliminar los items seleccionados?"
            msg.ShowDialog()
            If msg.Respuesta Then
                ' For each checked order, its TBDet lines are matched by idorden and marked
                ' Deleted before the order row itself. TBDet is not accepted here, so those lines
                ' stay in the Deleted state until AcceptChanges runs on that table. TBCompras is
                ' accepted below, which removes its deleted rows outright.
                For Each dr_gasto_eliminar As DataRow In TBCompras.Select("ok=" & True & "")
                    Dim dr_detaBorrar As DataRow = Nothing
                    For Each dr_deta_item As DataRow In TBDet.Select("idorden='" & dr_gasto_eliminar("idorden") & "'")
                        dr_detaBorrar = dr_deta_item
                        dr_detaBorrar.Delete()
                    Next
                    gcProductos.DataSource = TBDet
                    gvProductos.RefreshData()
                    dr_gasto_eliminar.Delete()
                Next

                TBCompras.AcceptChanges()
                gvOrden.RefreshData()
                gvOrdenComplementaria.RefreshData()
            End If
        End If
    End Sub
#End Region

#Region "Opciones Adicional"
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub
#End Region

#Region "Parte de Entrada/Guias"
    ''' <summary>
    ''' A new expense row is added only when the dialog returns Tag "1". It starts unchecked with
    ''' state "01" and has no provision or audit id. The grid rebind and Resultado run even when the
    ''' dialog is cancelled, and recalculaDetalle runs only when the costing setting is not "1".
    ''' </summary>
    Private Sub btnRegistroCompras_Click(sender As Object, e As EventArgs) Handles btnRegistroCompras.Click

        Dim frm As New ImportacionesGastos
        frm.ShowDialog()

        Dim dr_gasto_eliminar As DataRow = Nothing
        If frm.Tag = "1" Then

            dr_gasto_eliminar = TBGastos.NewRow
            dr_gasto_eliminar("ok") = False
            dr_gasto_eliminar("idimportacion_concepto") = frm.Idconcepto
            dr_gasto_eliminar("codigo_moneda") = frm.Codigo_moneda
            dr_gasto_eliminar("persona") = frm.Proveedor
            dr_gasto_eliminar("flag_automatico") = frm.TipoProrrateo
            dr_gasto_eliminar("importe_total_mn") = frm.Importe_mn
            dr_gasto_eliminar("importe_total_me") = frm.Importe_me
            dr_gasto_eliminar("importe_total") = frm.Importe_total
            dr_gasto_eliminar("tipo_cambio") = frm.TC
            dr_gasto_eliminar("fecha") = frm.Fecha
            dr_gasto_eliminar("idpersona") = frm.Idpersona
            dr_gasto_eliminar("glosa") = frm.Glosa
            dr_gasto_eliminar("idprovision") = DBNull.Value
            dr_gasto_eliminar("idauditoria") = DBNull.Value
            dr_gasto_eliminar("codigo_estado") = "01"
            TBGastos.Rows.Add(dr_gasto_eliminar)
        End If
        gcGastos.DataSource = TBGastos
        gvGastos.BestFitColumns()
        Resultado()
        Select Case Configuration.ConfigurationManager.AppSettings("idTipo_Costeo_importacion")
            Case Is <> "1"
                recalculaDetalle()
        End Select
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub
#End Region

    ''' <summary>
    ''' Setting sgvOrden to "gvOrden" makes the invoice and rate editors write into gvOrden. Any
    ''' other value sends their edits to gvOrdenComplementaria. The check skips clicks when no row
    ''' has a documento value.
    ''' </summary>
    Private Sub gcOrden_Click(sender As Object, e As EventArgs) Handles gcOrden.Click

        If gvOrden.GetFocusedRowCellValue("documento") IsNot Nothing Then


            sgvOrden = "gvOrden"

            ClickOrden(gvOrden.GetFocusedRowCellValue("documento").ToString)
        End If
    End Sub

    ''' <summary>
    ''' The focused row is flagged as modified before the invoice number is copied into
    ''' factura_comercial of the grid chosen by sgvOrden.
    ''' </summary>
    Private Sub txtNroFactura_EditValueChanged(sender As Object, e As EventArgs) Handles txtNroFactura.EditValueChanged
        If sgvOrden = "gvOrden" Then
            gvOrden.SetFocusedRowModified()
            gvOrden.SetFocusedRowCellValue("factura_comercial", txtNroFactura.EditValue)
        Else
            gvOrdenComplementaria.SetFocusedRowModified()
            gvOrdenComplementaria.SetFocusedRowCellValue("factura_comercial", txtNroFactura.EditValue)
        End If
    End Sub

    Private Sub deFechaFactura_EditValueChanged(sender As Object, e As EventArgs) Handles deFechaFactura.EditValueChanged
        If IsInitializing = False Then


            ' Or evaluates all three tests. Once the form has finished initializing and any of
            ' currency, invoice number or order number is filled, the dollar ("02") selling rate
            ' for the invoice date is loaded. Assigning it raises
            ' txtTipoCambioDolares_EditValueChanged, which stores the rate and recalculates the
            ' detail.
            If txtMonedaOC.EditValue <> Nothing Or Convert.ToString(txtNroFactura.EditValue) <> "" Or txtNroOrden.EditValue <> Nothing Then
                txtTipoCambioDolares.EditValue = Tipo_Cambio_BL.Obtener_TC_Venta("02", deFechaFactura.EditValue)
                Resultado()
            End If

        End If
        ' The date is written into fecha_factura_comercial even while the form is initializing,
        ' because this step sits outside the IsInitializing check.
        If sgvOrden = "gvOrden" Then
            gvOrden.SetFocusedRowModified()
            gvOrden.SetFocusedRowCellValue("fecha_factura_comercial", deFechaFactura.EditValue)
        Else
            gvOrdenComplementaria.SetFocusedRowModified()
            gvOrdenComplementaria.SetFocusedRowCellValue("fecha_factura_comercial", deFechaFactura.EditValue)
        End If
    End Sub

    Private Sub txtTipoCambioDolares_EditValueChanged(sender As Object, e As EventArgs) Handles txtTipoCambioDolares.EditValueChanged
        If sgvOrden = "gvOrden" Then
            gvOrden.SetFocusedRowModified()
            ' The cell receives the rate entered in txtTipoCambioDolares, and then the detail is
            ' recalculated.
            gvOrden.SetFocusedRowCellValue("tipo_cambio_dolares", txtTipoCambioDolares.EditValue)
        Else
            gvOrdenComplementaria.SetFocusedRowModified()
            gvOrdenComplementaria.SetFocusedRowCellValue("tipo_cambio_dolares", txtTipoCambioDolares.EditValue)
        End If
        ' Unlike the expense handler, this recalculation runs whatever the costing setting is.
        recalculaDetalle()
    End Sub

    Private Sub txtTipoCambio_EditValueChanged(sender As Object, e As EventArgs) Handles txtTipoCambio.EditValueChanged
        If sgvOrden = "gvOrden" Then
            gvOrden.SetFocusedRowModified()
            ' The rate entered in txtTipoCambio goes into
            ' tipo_cambio.
            gvOrden.SetFocusedRowCellValue("tipo_cambio", txtTipoCambio.EditValue)

        Else
            gvOrdenComplementaria.SetFocusedRowModified()
            gvOrdenComplementaria.SetFocusedRowCellValue("tipo_cambio", txtTipoCambio.EditValue)

        End If
        ' The target grid is chosen by sgvOrden, in the same way as for the dollar rate, and the
        ' detail is always recalculated.
        recalculaDetalle()
    End Sub

    Private Sub txtTipoCambioSistema_EditValueChanged(sender As Object, e As EventArgs) Handles txtTipoCambioSistema.EditValueChanged
        If sgvOrden = "gvOrden" Then
            gvOrden.SetFocusedRowModified()
            ' The rate entered in txtTipoCambioSistema, stored in tipo_cambio_sistema.
            gvOrden.SetFocusedRowCellValue("tipo_cambio_sistema", txtTipoCambioSistema.EditValue)
        Else
            gvOrdenComplementaria.SetFocusedRowModified()
            gvOrdenComplementaria.SetFocusedRowCellValue("tipo_cambio_sistema", txtTipoCambioSistema.EditValue)
        End If
        ' The target grid is chosen by sgvOrden, and the detail is recalculated after every change
        ' to the system rate.
        recalculaDetalle()
    End Sub

    Private Sub btnExportarDetalle_Click(sender As Object, e As EventArgs) Handles btnExportarDetalle.Click
        Exportar(gcProductos)
    End Sub

    ''' <summary>
    ''' The temp file name gets a suffix appended, so each export writes a new .xls path.
    ''' Process.Start then opens that file with whatever program is registered for .xls.
    ''' </summary>
    Sub Exportar(Gv As DevExpress.XtraGrid.GridControl)
        Dim pathTemp As String = My.Computer.FileSystem.GetTempFileName & "_importacion.xls"
        Gv.ExportToXls(pathTemp)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(pathTemp)
    End Sub

    Private Sub btnExpotar_Click(sender As Object, e As EventArgs) Handles btnExpotar.Click
        Exportar(gcGastos)
    End Sub

    Private Sub btnQuitarGasto_Click(sender As Object, e As EventArgs) Handles btnQuitarGasto.Click

        ' This runs only when the focused expense row has an idpersona. Select returns an array,
        ' so removing the checked rows inside the loop does not disturb the enumeration, and
        ' Remove takes them out of the table at once.
        If gvGastos.GetFocusedRowCellValue("idpersona") <> Nothing Then
            For Each dr_gasto_eliminar As DataRow In TBGastos.Select("ok='" & True & "'")
                TBGastos.Rows.Remove(dr_gasto_eliminar)
            Next

            TBGastos.AcceptChanges()
            gvGastos.RefreshData()
            Resultado()
        End If
    End Sub

    ''' <summary>
    ''' Changing the currency choice reruns Resultado, so the result is shown in the selected
    ''' currency.
    ''' </summary>
    Private Sub rgMoneda_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgMoneda.SelectedIndexChanged
        Resultado()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles btnExpotarResultado.Click
        'Exportar resultado
        Exportar(gcResultado)
    End Sub

    ''' <summary>
    ''' Returns an empty string when the check passes, or a message when the entry grid has no rows
    ''' or an entry whose state is not "05" falls in a period that Util.validaPeriodo reports as
    ''' blocked. The document number is padded to seven digits, so 123 is shown as 0000123. The
    ''' grid's DataSource is read as a DataTable.
    ''' </summary>
    Private Function validar_Fecha_Parte_entrada() As String
        validar_Fecha_Parte_entrada = String.Empty
        Dim tblParteEntradas As New DataTable
        tblParteEntradas = gcParteEntrada.DataSource
        If tblParteEntradas.Rows.Count = 0 Then
            validar_Fecha_Parte_entrada = "Ingrese Parte de Entradas"
            Exit Function
        Else
            For Each item As DataRow In tblParteEntradas.Select("codigo_estado <> '05'")
                If Util.validaPeriodo(item("fecha")) Then
                    validar_Fecha_Parte_entrada = "El periodo se encuentra bloqueado para el documento " & (String.Format("{0:0000000}", item("numero_documento"))) & " , favor de coordinar con el Jefe del área."
                    Exit Function
                End If
            Next
        End If
    End Function

    ''' <summary>
    ''' recalcular runs only after the period check returns an empty string and the user confirms.
    ''' </summary>
    Private Sub btnRecalcular_Click(sender As Object, e As EventArgs) Handles btnRecalcular.Click
        Dim msgPE As String = validar_Fecha_Parte_entrada()
        If msgPE <> "" Then
            AlertControl1.Show(Me, "Denegado", msgPE, "", My.Resources.warning)
            Exit Sub
        End If
        Dim mg As New Mensaje_Confirmacion
        mg.Titulo = "Pregunta"
        mg.Mensaje = "¿Esta seguro de recalcular el costo de todos Partes de Entrada?"
        mg.ShowDialog()
        If mg.Respuesta Then
            recalcular()
        End If
    End Sub

    Private Sub btnExportarPE_Click(sender As Object, e As EventArgs) Handles btnExportarPE.Click
        'Exportar PE
        Exportar(gcParteEntrada)

    End Sub

    ''' <summary>
    ''' Selecting either of these two tab pages refreshes the result and the detail costs before
    ''' they are shown.
    ''' </summary>
    Private Sub XtraTabControl1_Click(sender As Object, e As EventArgs) Handles XtraTabControl1.Click
        If XtraTabControl1.SelectedTabPage Is XtraTabPage4 Or XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            Resultado()
            recalculaDetalle()
        End If
    End Sub

    Private Sub deFechaCancelacion_EditValueChanged(sender As Object, e As EventArgs) Handles deFechaCancelacion.EditValueChanged
    End Sub

    ''' <summary>
    ''' Editing importe_total fills in the other currency from the row's tipo_cambio. For "01"
    ''' (soles), 370 at a rate of 3.70 gives importe_total_me = 100. For "02" (dollars), 100 at 3.70
    ''' gives importe_total_mn = 370. Any other currency code leaves both amounts unchanged.
    ''' </summary>
    Private Sub gvGastos_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvGastos.CellValueChanged


        Dim accion As String = e.Column.FieldName
        Select Case accion
            Case "importe_total"

                Select Case gvGastos.GetFocusedRowCellValue("codigo_moneda")
                    Case "01"
                        gvGastos.SetFocusedRowCellValue("importe_total_mn", e.Value)
                        gvGastos.SetFocusedRowCellValue("importe_total_me", e.Value / gvGastos.GetFocusedRowCellValue("tipo_cambio"))

                    Case "02"
                        gvGastos.SetFocusedRowCellValue("importe_total_me", e.Value)
                        gvGastos.SetFocusedRowCellValue("importe_total_mn", e.Value * gvGastos.GetFocusedRowCellValue("tipo_cambio"))

                End Select

        End Select
    End Sub

    Private Sub gvGastos_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvGastos.CellValueChanging

    End Sub


    ''' <summary>
    ''' A change to the DUA exchange rate recalculates the detail costs straight away.
    ''' </summary>
    Private Sub txtTCDua_EditValueChanged(sender As Object, e As EventArgs) Handles txtTCDua.EditValueChanged
        recalculaDetalle()
    End Sub

    ''' <summary>
    ''' The progress bar is shown and the buttons are locked before the worker starts. The IsBusy
    ''' check is needed because RunWorkerAsync throws when the BackgroundWorker is already running.
    ''' </summary>
    Private Sub CalcularCostos()
        beProgreso.Visibility = BarItemVisibility.Always


        bloqueaBotones(False)

        If bwCalcularCostos.IsBusy <> True Then

            bwCalcularCostos.RunWorkerAsync()

        End If
    End Sub


End Class
