' Loads the sales commissions of one seller over a date range and shows them in a grid, with
' options to export them to a spreadsheet or print them as a report. actualizar validates the
' seller, disables the buttons and starts BackgroundWorker1. Its DoWork runs hilo_inicio, which
' fills the shared table TB and, only under the Demo credential, adds and computes box, bottle,
' unit and share columns. RunWorkerCompleted then runs hilo_fin on the UI thread, which either
' shows msj_error or drops zero-box rows and binds TB. imprimir rebuilds the report from that same
' TB and reads the columns that the Demo branch adds.
Imports TelviZo.BusinessEntities
Imports System.ComponentModel
Imports TelviZo.BusinessLogic

Public Class RercordVendedores

    ''' <summary>
    ''' Result of the last query, shared between the worker thread and the UI thread; hilo_inicio
    ''' replaces it on every run.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBPrecios As New DataTable
    Dim TBCobranza As New DataTable
    ''' <summary>
    ''' Overwritten for each product row with the presentations of that row's unit of measure.
    ''' </summary>
    Dim TBPresentaciones As New DataTable
    ''' <summary>
    ''' Set by the worker and read by hilo_fin; an empty string means the last query succeeded.
    ''' </summary>
    Dim msj_error As String
    ''' <summary>
    ''' The default range runs from the first day of the current month to the current moment.
    ''' </summary>
    Public Sub inicio()
        Try
            Me.deDesde.EditValue = New Date(Now.Year, Now.Month, 1)
            Me.deHasta.EditValue = Now
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub Comisiones_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so exceptions are not shown here; their message goes into
    ''' msj_error for hilo_fin to report.
    ''' </summary>
    Public Sub hilo_inicio()
        Try
            ' Cleared first so that an error from an earlier run does not block a later successful
            ' one.
            msj_error = ""
            TB = Documento_Transaccion_BL.ComisionesPorVendedorPorFechas(CInt(Me.cboVendedor.Codigo), CDate(Me.deDesde.EditValue), CDate(Me.deHasta.EditValue))
            ' Sum of unidades_total over all processed rows; it is the denominator of porc_venta
            ' in the second pass.
            Dim kp_general As Decimal
            ' The derived columns exist only under this credential. Without them, hilo_fin removes
            ' no rows and TB keeps only the columns the query returned.
            If General.CredencialSistema = General.eCredencial.Demo Then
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
                TB.Columns.Add("unidades_contado", GetType(Decimal))
                TB.Columns.Add("unidades_credito", GetType(Decimal))
                TB.Columns.Add("unidades_promocion", GetType(Decimal))
                TB.Columns.Add("unidades_total", GetType(Decimal))
                TB.Columns.Add("porc_venta", GetType(Decimal))
                TB.AcceptChanges()
                For Each row As DataRow In TB.Rows
                    Dim cajas_contado, cajas_credito, cajas_promocion, cajas_total, unidades_contado, unidades_credito, unidades_promocion, unidades_total As Decimal
                    cajas_contado = 0 : cajas_credito = 0 : cajas_promocion = 0 : cajas_total = 0 : unidades_contado = 0 : unidades_credito = 0 : unidades_promocion = 0 : unidades_total = 0
                    ' Rows with unit code "04", and rows whose unit has no presentations, keep
                    ' DBNull in every derived column.
                    If row("codigo_unimed") <> "04" Then
                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(CStr(row("codigo_unimed")))
                        If TBPresentaciones.Rows.Count > 0 Then
                            For Each presentacion As DataRow In TBPresentaciones.Rows
                                ' Only non-default presentations count. Box counts accumulate
                                ' across them, while each remainder is overwritten, so the last
                                ' non-default presentation decides the loose units. Example:
                                ' cantidad_contado 50 with factor 12 gives 50/12 = 4.1667 boxes
                                ' and 50 Mod 12 = 2 units.
                                If presentacion("flag_predeterminado") <> "S" Then
                                    If Not IsDBNull(row("cantidad_contado")) Then
                                        cajas_contado = cajas_contado + (row("cantidad_contado") / presentacion("factor_alm_multiplica_por"))
                                        unidades_contado = (row("cantidad_contado") Mod presentacion("factor_alm_multiplica_por"))
                                    End If
                                    If Not IsDBNull(row("cantidad_credito")) Then
                                        cajas_credito = cajas_credito + (row("cantidad_credito") / presentacion("factor_alm_multiplica_por"))
                                        unidades_credito = (row("cantidad_credito") Mod presentacion("factor_alm_multiplica_por"))
                                    End If
                                    If Not IsDBNull(row("cantidad_promocion")) Then
                                        cajas_promocion = cajas_promocion + (row("cantidad_promocion") / presentacion("factor_alm_multiplica_por"))
                                        unidades_promocion = (row("cantidad_promocion") Mod presentacion("factor_alm_multiplica_por"))
                                    End If
                                    If Not IsDBNull(row("cantidad_total")) Then
                                        cajas_total = cajas_total + (row("cantidad_total") / presentacion("factor_alm_multiplica_por"))
                                        unidades_total = (row("cantidad_total") Mod presentacion("factor_alm_multiplica_por"))
                                    End If
                                End If
                            Next
                            ' Fix truncates toward zero, so 4.1667 is stored as 4 whole boxes; the
                            ' fraction shows up only as the remainder stored in the bottles
                            ' column.
                            row("contado_cajas") = Fix(cajas_contado)
                            row("contado_botellas") = unidades_contado
                            ' The unidades_* columns are whole boxes times the row's own factor,
                            ' not the remainder held in the local variable of the same name.
                            ' Example: 4 boxes × factor 12 = 48.
                            row("unidades_contado") = Fix(cajas_contado) * row("factor")
                            row("credito_cajas") = Fix(cajas_credito)
                            row("credito_botellas") = unidades_credito
                            row("unidades_credito") = Fix(cajas_credito) * row("factor")
                            row("promocion_cajas") = Fix(cajas_promocion)
                            row("promocion_botellas") = unidades_promocion
                            row("unidades_promocion") = Fix(cajas_promocion) * row("factor")
                            row("total_cajas") = Fix(cajas_total)
                            row("total_botellas") = unidades_total
                            ' The commission counts only cash boxes. Credit and promotion boxes do
                            ' not earn commission here.
                            row("importe_comision") = row("contado_cajas") * row("comision")
                            ' The total units are summed from the three parts rather than derived
                            ' from cantidad_total, whose result only feeds total_cajas and
                            ' total_botellas.
                            row("unidades_total") = row("unidades_contado") + row("unidades_credito") + row("unidades_promocion")
                            kp_general += row("unidades_total")
                        End If
                    End If
                Next
                TB.AcceptChanges()
                ' A second pass is needed because the grand total is only known after every row
                ' has been processed. Example: 48 units out of 200 gives 24. If kp_general is 0
                ' while some row has units, the Decimal division throws and the message ends up in
                ' msj_error.
                For Each row As DataRow In TB.Rows
                    If Not IsDBNull(row("unidades_total")) Then
                        row("porc_venta") = (row("unidades_total") * 100) / kp_general
                    End If
                Next
            End If
            TB.AcceptChanges()

        Catch ex As Exception
            msj_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the worker finishes. It re-enables the buttons that actualizar
    ''' disabled.
    ''' </summary>
    Public Sub hilo_fin()

        Me.btnBuscar.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.btnExportar.Enabled = True

        ' On failure the grid keeps whatever data source it had before.
        If msj_error <> "" Then
            Me.AlertControl1.Show(Me, "Denegado", msj_error, "", My.Resources.problema)
            Exit Sub
        Else
            Dim arrRowsEliminable() As DataRow
            ' Rows are removed only when the Demo columns exist. Rows whose total_cajas is DBNull
            ' do not match "=0" and stay in the table.
            arrRowsEliminable = If(TB.Columns.Contains("total_cajas"), TB.Select("total_cajas=0"), New DataRow() {})
            ' The rows are collected first and removed afterwards, because removing them while
            ' enumerating TB.Rows would break the enumeration.
            For i As Integer = 0 To arrRowsEliminable.Length - 1 Step 1
                Dim row As DataRow
                row = arrRowsEliminable(i)
                TB.Rows.Remove(row)
            Next
            TB.AcceptChanges()

            Me.gcComisiones.DataSource = TB
            Me.gvComisiones.BestFitColumns()
        End If

    End Sub
    ''' <summary>
    ''' validar returns True when the input is invalid, so True means stop here.
    ''' </summary>
    Public Sub actualizar()
        If validar() Then
            Exit Sub
        End If
        ' Only one query runs at a time, because the worker and hilo_fin share TB and msj_error.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando una consulta previa, primero debe cancelarla", "", My.Resources.problema)
            Exit Sub
        Else
            Me.btnActualizar.Enabled = False
            Me.btnBuscar.Enabled = False
            Me.btnActualizar.Enabled = False
            Me.btnExportar.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    Public Function validar()
        Dim rpta As Boolean = False
        ' Val gives 0 for an empty or non-numeric code, so it rejects both the case where no
        ' seller is chosen and a zero code.
        If Val(cboVendedor.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Vendedor.", "", My.Resources.problema)
            rpta = True
        End If
        Return rpta
    End Function
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
    Public Sub exportar()
        ' Asterisks are stripped from the seller name before it becomes part of the file name.
        Dim vendedor As String = Replace(cboVendedor.Descripcion, "*", "")
        ' GetTempFileName creates an empty temporary file; the spreadsheet is written to a
        ' separate path formed by appending a suffix to that name.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName + "_comision_" + vendedor + ".xls"
        Me.gcComisiones.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "", My.Resources.ok)
        ' Opens the exported file with whatever program the system associates with .xls.
        Process.Start(archivo)
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        If BackgroundWorker1.IsBusy Then
            ' Only "Yes" closes the form while a query is running; "No" and "Cancel" leave both
            ' the form and the query as they are.
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                ' CancelAsync only raises the worker's cancellation flag, and the form closes
                ' right after the request.
                BackgroundWorker1.CancelAsync()
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub
    ''' <summary>
    ''' Builds the report rows from TB. The empty dataset shape comes from
    ''' Rpt_Logistica_BL.ComisionesTalratro, the header values come from app settings, and each
    ''' product description is looked up through one Producto_BL.Obtener call per row.
    ''' </summary>
    Public Sub imprimir()
        Dim DSReporte As New DataSet
        Dim contador As Integer = 0
        Dim br As String = ""
        DSReporte = Rpt_Logistica_BL.ComisionesTalratro
        Dim entProducto As New Producto_BE

        For Each row As DataRow In TB.Rows
            Dim fila As DataRow
            fila = DSReporte.Tables(0).NewRow
            fila("empresa_rs") = System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
            fila("empresa_ruc") = System.Configuration.ConfigurationManager.AppSettings("ruc_empresa")
            fila("vendedor") = Me.cboVendedor.Descripcion
            fila("codigo_producto") = row("codigo_producto")
            fila("fecha_inicio") = Me.deDesde.EditValue
            fila("fecha_fin") = Me.deHasta.EditValue
            ' Producto2 of the looked-up entity supplies the printed description instead of a
            ' column already in TB.
            entProducto = Producto_BL.Obtener(CStr(row("codigo_producto")))
            fila("descripcion") = entProducto.Producto2
            fila("valor_comision") = row("comision")
            fila("unidad_medida") = row("unidad_medida")
            fila("cajas_contado") = row("contado_cajas")
            fila("botellas_contado") = row("contado_botellas")
            fila("importe_contado") = row("importe_contado")
            fila("cajas_credito") = row("credito_cajas")
            fila("botellas_credito") = row("credito_botellas")
            fila("importe_credito") = row("importe_credito")
            fila("cajas_promocion") = row("promocion_cajas")
            fila("botellas_promocion") = row("promocion_botellas")
            fila("importe_promocion") = row("importe_promocion")
            fila("cajas_total") = row("total_cajas")
            fila("botellas_total") = row("total_botellas")
            fila("importe_total") = row("importe_total")
            fila("comision_total") = row("importe_comision")
            DSReporte.Tables(0).Rows.Add(fila)
        Next
        ' The rows are committed before the dataset is handed to the report.
        DSReporte.Tables(0).AcceptChanges()

        Dim reporte As New Reportes.Win.RPTComisiones
        ' The report's own connection is pointed at the application's connection string before the
        ' preview opens.
        reporte.SqlConnection1.ConnectionString = General.Conexion
        reporte.DataSource = DSReporte
        reporte.ShowPreview()
    End Sub
    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        ' Printing is skipped while a query is running or when there are no rows, because imprimir
        ' reads TB directly.
        If IsNothing(TB) OrElse BackgroundWorker1.IsBusy Then
            Exit Sub
        Else
            If TB.Rows.Count = 0 Then
                Exit Sub
            End If
        End If

        imprimir()
    End Sub

    Private Sub rgTipoReporte_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles rgTipoReporte.EditValueChanged
        ' Option "1" shows the amount and commission columns and hides the unit columns; option
        ' "2" does the reverse. Any other value changes nothing.
        Dim opcion As String = rgTipoReporte.EditValue

        If opcion = "1" Then
            colFactor.Visible = False
            colUnidadesContado.Visible = False
            colUnidadesCredito.Visible = False
            colUnidadesPromocion.Visible = False
            colTotalUnidades.Visible = False
            colPorcVenta.Visible = False

            colImporteContado.Visible = True
            colImporteCredito.Visible = True
            colImportePromocion.Visible = True
            colImporteTotal.Visible = True
            colComision.Visible = True

        ElseIf opcion = "2" Then
            colFactor.Visible = True
            colUnidadesContado.Visible = True
            colUnidadesCredito.Visible = True
            colUnidadesPromocion.Visible = True
            colTotalUnidades.Visible = True
            colPorcVenta.Visible = True
            ' In the unit view, the share-of-sales column is moved to visible position 5.
            colPorcVenta.ColVIndex = 5

            colImporteContado.Visible = False
            colImporteCredito.Visible = False
            colImportePromocion.Visible = False
            colImporteTotal.Visible = False
            colComision.Visible = False
        End If
        
    End Sub
End Class
