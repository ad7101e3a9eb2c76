' Works out a seller's commissions for a date range from per-product sales rows plus collections
' received in that range. actualizar validates the seller and starts BackgroundWorker1, whose
' DoWork runs hilo_inicio to load TB and add box, bottle and commission columns.
' RunWorkerCompleted then calls hilo_fin on the form's thread, which drops zero-total rows, binds
' the grid and seeds the minimum commission. actualiza_labels turns TB and the collections into
' the summary totals, and it runs again whenever the price, minimum commission or helper
' percentage editors change. Printing and export both read TB as it was left by hilo_fin.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports System.Configuration
Imports System.Math
Public Class Comisiones
    ''' <summary>
    ''' Per-product commission rows: filled by hilo_inicio, pruned and bound in hilo_fin, summed by
    ''' actualiza_labels and copied into the report by imprimir.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Price list detail, used only to find the highest price for txtPVP.
    ''' </summary>
    Dim TBPrecios As New DataTable
    Dim TBCobranza As New DataTable
    ''' <summary>
    ''' Reloaded for each sales row with the presentations of that row's unit.
    ''' </summary>
    Dim TBPresentaciones As New DataTable
    ''' <summary>
    ''' Carries an exception message from the worker thread to hilo_fin, which shows it instead of
    ''' binding results.
    ''' </summary>
    Dim msj_error As String
    ''' <summary>
    ''' Sets the range from the first day of the current month to now and seeds the PVP with the
    ''' highest nonzero list price.
    ''' </summary>
    Public Sub inicio()
        Try
            deDesde.EditValue = New Date(Now.Year, Now.Month, 1)
            deHasta.EditValue = Now
            TBPrecios = ListaPrecio_BL.traerListaPreciosDetalleItem(1, 0, "")
            ' Convert.ToInt32 rounds rather than truncates, so a top price of 31.60 becomes 32; if
            ' no price is nonzero, Compute returns DBNull, the conversion fails and the alert
            ' shows.
            txtPVP.EditValue = Convert.ToInt32(TBPrecios.Compute("max(precio)", "precio<>0"))
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Exit Sub
        End Try
    End Sub
    Private Sub Comisiones_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Runs inside DoWork, so it reports failures through msj_error rather than showing an alert.
    ''' </summary>
    Sub hilo_inicio()
        Try

            msj_error = ""
            ' Returns one row per product for the chosen seller and dates, with quantity columns
            ' split into cash, credit, promotion and total.
            TB = Documento_Transaccion_BL.ComisionesPorVendedorPorFechas(Me.cboVendedor.Codigo, deDesde.EditValue, deHasta.EditValue)

            'la comision se paga por cobranza posterior, los que no cobraron no se comisionan
            If General.CredencialSistema = General.eCredencial.TALRATRO_CASTILLA Then
                TB.Columns.Add("contado_cajas", GetType(Integer))
                TB.Columns.Add("contado_botellas", GetType(Integer))
                TB.Columns.Add("credito_cajas", GetType(Integer))
                TB.Columns.Add("credito_botellas", GetType(Integer))
                TB.Columns.Add("promocion_cajas", GetType(Integer))
                TB.Columns.Add("promocion_botellas", GetType(Integer))
                TB.Columns.Add("total_cajas", GetType(Integer))
                TB.Columns.Add("total_botellas", GetType(Integer))
                TB.Columns.Add("cajas", GetType(Integer))
                TB.Columns.Add("botellas", GetType(Integer))
                TB.Columns.Add("importe_comision", GetType(Decimal))
                TB.AcceptChanges()
                For Each r As DataRow In TB.Rows
                    ' Reset for every row, so a quantity that is null or has no matching
                    ' presentation stays 0.
                    Dim contado_cajas As Decimal = 0
                    Dim contado_botellas As Decimal = 0
                    Dim credito_cajas As Decimal = 0
                    Dim credito_botellas As Decimal = 0
                    Dim promocion_cajas As Decimal = 0
                    Dim promocion_botellas As Decimal = 0
                    Dim total_cajas As Decimal = 0
                    Dim total_botellas As Decimal = 0

                    ' Rows with unit code "04" skip the conversion and keep empty values in every
                    ' added column, as do rows whose unit has no presentations.
                    If r("codigo_unimed") <> "04" Then
                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(r("codigo_unimed"))
                        If TBPresentaciones.Rows.Count > 0 Then
                            For Each RP As DataRow In TBPresentaciones.Rows
                                ' Only non-default presentations count, and boxes and bottles
                                ' both take the last such presentation.
                                If RP("flag_predeterminado") <> "S" Then
                                    If Not IsDBNull(r("cantidad_contado")) Then
                                        ' The / operator divides as floating point and Mod keeps
                                        ' the remainder. For 50 units with a factor of 12, boxes
                                        ' become 4.1667 and bottles 2.
                                        contado_cajas = r("cantidad_contado") / RP("factor_alm_multiplica_por")
                                        contado_botellas = r("cantidad_contado") Mod RP("factor_alm_multiplica_por")
                                    End If
                                    If Not IsDBNull(r("cantidad_credito")) Then
                                        credito_cajas = r("cantidad_credito") / RP("factor_alm_multiplica_por")
                                        credito_botellas = r("cantidad_credito") Mod RP("factor_alm_multiplica_por")
                                    End If
                                    If Not IsDBNull(r("cantidad_promocion")) Then
                                        promocion_cajas = r("cantidad_promocion") / RP("factor_alm_multiplica_por")
                                        promocion_botellas = r("cantidad_promocion") Mod RP("factor_alm_multiplica_por")
                                    End If
                                    If Not IsDBNull(r("cantidad_total")) Then
                                        total_cajas = r("cantidad_total") / RP("factor_alm_multiplica_por")
                                        total_botellas = r("cantidad_total") Mod RP("factor_alm_multiplica_por")
                                    End If
                                End If
                            Next
                            ' Fix truncates after the loop. For example, 4.1667 becomes 4.
                            r("contado_cajas") = Fix(contado_cajas)
                            r("contado_botellas") = contado_botellas
                            r("credito_cajas") = Fix(credito_cajas)
                            r("credito_botellas") = credito_botellas
                            r("promocion_cajas") = Fix(promocion_cajas)
                            r("promocion_botellas") = promocion_botellas
                            r("total_cajas") = Fix(total_cajas)
                            r("total_botellas") = total_botellas
                            ' Multiplies the already truncated box count, so only whole boxes sold
                            ' for cash earn commission: 4 boxes at a commission of 1.50 give 6.00.
                            r("importe_comision") = r("contado_cajas") * r("comision")
                        End If
                    Else

                    End If
                Next
            Else
                ' Other businesses count units: the total that keeps a row, and the commission of the units sold cash.
                TB.Columns.Add("total_cajas", GetType(Decimal), "cantidad_total")
                ' Expression columns recompute from each row, so a null cash quantity or
                ' commission leaves importe_comision null and it drops out of the later sums.
                TB.Columns.Add("importe_comision", GetType(Decimal), "cantidad_contado * comision")
            End If

            TB.AcceptChanges()
        Catch ex As Exception
            msj_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Also fired by the editors' change events, including while inicio fills them before any
    ''' seller is chosen.
    ''' </summary>
    Sub actualiza_labels()
        Try

            ' Without a seller there is nothing to total and no collections to query.
            If Val(cboVendedor.Codigo) = 0 Then Exit Sub
            ' IIf evaluates both branches, so Compute runs twice; the DBNull test turns "no
            ' nonzero commission" into 0.
            txtComisionVentaContado.EditValue = IIf(IsDBNull(TB.Compute("sum(importe_comision)", "importe_comision<>0")), 0, TB.Compute("sum(importe_comision)", "importe_comision<>0"))
            'consultar tambien los movimientos de las cajas de una cobranza
            'calcular la comision en un campo neto
            TBCobranza = Documento_Transaccion_BL.ListaTodosMovimientosPorFechas(deDesde.EditValue, deHasta.EditValue, cboVendedor.Codigo)
            txtTotalCobranza.EditValue = IIf(IsDBNull(TBCobranza.Compute("sum(importe_soles)", "importe_soles<>0")), 0, TBCobranza.Compute("sum(importe_soles)", "importe_soles<>0"))
            ' Collections are divided by the highest price, which gives a unit count. For example,
            ' 3,100 / 31 = 100, and 100 × 1.50 = 150. The division is done in Decimal, so a PVP of
            ' 0 raises an error that lands in the Catch.
            txtComisionCreditoBruto.EditValue = CDec(Val(txtTotalCobranza.EditValue)) / CDec(Val(txtPVP.EditValue))
            ' The unit count from collections is paid at the minimum commission found in TB, which
            ' hilo_fin puts in txtComisionMinima.
            txtComisionCredito.EditValue = Val(txtComisionCreditoBruto.EditValue) * Val(txtComisionMinima.EditValue)

            ' With 6.00 cash and 150.00 credit, the total is 156.00; a 10 percent helper share is
            ' 15.60, leaving 140.40 net.
            txtTotalComision.EditValue = Val(txtComisionVentaContado.EditValue) + Val(txtComisionCredito.EditValue)
            txtComisionAuxiliar.EditValue = Val(txtTotalComision.EditValue) * (Val(txtPorcentajeComisionAuxiliar.EditValue) / 100)
            txtComisionNeta.EditValue = Val(txtTotalComision.EditValue) - Val(txtComisionAuxiliar.EditValue)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the form's thread after the worker ends, so it can touch controls; buttons are
    ''' re-enabled before any error check so the user can retry.
    ''' </summary>
    Sub hilo_fin()
        Me.btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        Me.btnExportar.Enabled = True

        If msj_error <> "" Then
            AlertControl1.Show(Me, "Denegado", msj_error, "", My.Resources.problema)
            ' On error the grid keeps whatever it showed before.
            Exit Sub
        End If
        Dim RFileSinCliente As DataRow
        ' Select returns an array, so removing rows during the loop does not disturb it; rows
        ' whose presentations were all defaults end with total 0 and are removed here.
        For Each RFileSinCliente In TB.Select("total_cajas=0")
            TB.Rows.Remove(RFileSinCliente)
        Next
        TB.AcceptChanges()

        gcComisiones.DataSource = TB
        gvComisiones.BestFitColumns()
        ' Lowest positive commission among the kept rows; when this changes the editor's event
        ' recalculates, and the call below recalculates again regardless.
        txtComisionMinima.EditValue = IIf(IsDBNull(TB.Compute("min(comision)", "comision>0")), 0, TB.Compute("min(comision)", "comision>0"))
        actualiza_labels()
    End Sub
    Sub actualizar()
        ' validar returns True when the input is invalid, so True means stop.
        If validar() Then Exit Sub

        ' A second run would replace TB while the first is still filling it.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando una consulta previa, primero debe cancelarla", "", My.Resources.problema)
            Exit Sub
        End If
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        Me.btnExportar.Enabled = False

        BackgroundWorker1.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Returns True on failure after showing the reason.
    ''' </summary>
    Function validar()
        Dim ret As Boolean = False

        If Val(Me.cboVendedor.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Vendedor.", "", My.Resources.problema)
            ret = True
        End If
        Return ret
    End Function

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Sub exportar()
        ' Builds on a temp file name, replacing spaces in the seller description with hyphens and
        ' dropping asterisks.
        Dim _filename As String = My.Computer.FileSystem.GetTempFileName() & "_comision_" & Replace(Replace(cboVendedor.Descripcion, " ", "-"), "*", "") & ".xls"
        gcComisiones.ExportToXls(_filename)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "", My.Resources.ok)
        ' Opens the file with whatever program the system associates with .xls.
        Process.Start(_filename)
    End Sub
    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", System.Windows.Forms.MessageBoxButtons.YesNoCancel, System.Windows.Forms.MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                ' CancelAsync only raises CancellationPending; the query already running in
                ' hilo_inicio still completes.
                BackgroundWorker1.WorkerSupportsCancellation = True
                BackgroundWorker1.CancelAsync()
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
        ' Checked only after hilo_inicio returns, marking the result cancelled so the completed
        ' handler skips it.
        If BackgroundWorker1.CancellationPending Then e.Cancel = True
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' hilo_fin touches controls, so it must not run after cancelling or once the form is gone.
        If e.Cancelled OrElse Me.IsDisposed Then Exit Sub
        hilo_fin()
    End Sub

    ''' <summary>
    ''' Each summary input recalculates the totals immediately.
    ''' </summary>
    Private Sub txtPVP_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtPVP.EditValueChanged
        actualiza_labels()
    End Sub

    Private Sub txtComisionMinima_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtComisionMinima.EditValueChanged
        actualiza_labels()
    End Sub
    Private Sub txtPorcentajeComisionAuxiliar_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtPorcentajeComisionAuxiliar.EditValueChanged
        actualiza_labels()
    End Sub
    ''' <summary>
    ''' Builds one report row per TB row, repeating the seller, range and summary totals in every
    ''' row.
    ''' </summary>
    Sub imprimir()
        Dim ds As New DataSet
        Dim item_imprimir As Integer = 0
        Dim item As String = ""
        Dim UnidadVenta As Boolean = False
        ' Supplies an empty dataset whose first table has the columns the report layout binds to.
        ds = Rpt_Logistica_BL.ComisionesTalratro()
        Dim BE_Item As New Producto_BE
        For Each RimpRow As DataRow In TB.Rows
            Dim rowDiario As DataRow
            rowDiario = ds.Tables(0).NewRow
            rowDiario("empresa_rs") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
            rowDiario("empresa_ruc") = ConfigurationManager.AppSettings("ruc_empresa")
            rowDiario("vendedor") = cboVendedor.Descripcion

            rowDiario("codigo_producto") = RimpRow("codigo_producto")
            rowDiario("fecha_inicio") = deDesde.EditValue
            rowDiario("fecha_fin") = deHasta.EditValue
            ' One product lookup per row, to print the product's second description.
            BE_Item = Producto_BL.Obtener(RimpRow("codigo_producto"))
            rowDiario("descripcion") = BE_Item.Producto2
            rowDiario("valor_comision") = RimpRow("comision")
            rowDiario("unidad_medida") = RimpRow("unidad_medida")
            rowDiario("cajas_contado") = RimpRow("contado_cajas")
            rowDiario("botellas_contado") = RimpRow("contado_botellas")
            rowDiario("importe_contado") = RimpRow("importe_contado")
            rowDiario("cajas_credito") = RimpRow("credito_cajas")
            rowDiario("botellas_credito") = RimpRow("credito_botellas")
            rowDiario("importe_credito") = RimpRow("importe_credito")
            rowDiario("cajas_promocion") = RimpRow("promocion_cajas")
            rowDiario("botellas_promocion") = RimpRow("promocion_botellas")
            rowDiario("importe_promocion") = RimpRow("importe_promocion")
            rowDiario("cajas_total") = RimpRow("total_cajas")
            rowDiario("botellas_total") = RimpRow("total_botellas")
            rowDiario("importe_total") = RimpRow("importe_total")
            rowDiario("comision_total") = RimpRow("importe_comision")
            ' The summary totals come from the editors as last computed by actualiza_labels.
            rowDiario("comision_venta_contado") = txtComisionVentaContado.EditValue
            rowDiario("comision_credito") = txtComisionCredito.EditValue
            rowDiario("comision_bruta") = txtTotalComision.EditValue
            rowDiario("comision_auxiliar") = txtComisionAuxiliar.EditValue
            rowDiario("comision_neta") = txtComisionNeta.EditValue

            ds.Tables(0).Rows.Add(rowDiario)

        Next


        ds.Tables(0).AcceptChanges()
        Dim L_Comisiones As New Reportes.Win.RPTComisiones
        L_Comisiones.SqlConnection1.ConnectionString = General.Conexion
        L_Comisiones.DataSource = ds
        L_Comisiones.ShowPreview()
    End Sub
    Private Sub btnImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        ' Printing needs at least one row, which also means a search has completed.
        If IsNothing(TB) Then Exit Sub
        If TB.Rows.Count = 0 Then Exit Sub
        imprimir()
    End Sub
End Class
