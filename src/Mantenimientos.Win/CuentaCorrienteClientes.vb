' Shows a customer's account statement for a date range in a grid, and lets the user export it to
' Excel, print it as a report, or open the document behind a row. actualizar starts the background
' worker. DoWork runs hilo_inicio off the UI thread, which only fills the TBDocumentos or
' msg_error fields. RunWorkerCompleted then runs hilo_fin, which either shows the error or binds
' the table to the grid. Printing reads the grid's rows in their displayed order rather than
' TBDocumentos, so sorting or filtering in the grid changes the report.
Imports System.Configuration
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraReports.UI
Imports TelviZo.BusinessLogic

Public Class CuentaCorrienteClientes
    ''' <summary>
    ''' Result of the last successful load, written by the worker and read on the UI thread; it
    ''' stays Nothing until a load succeeds, and printing is refused in that case.
    ''' </summary>
    Dim TBDocumentos As DataTable
    Dim filtro As String
    ''' <summary>
    ''' Error text handed from the worker to hilo_fin; VB treats Nothing and "" as equal here, so
    ''' the initial value counts as no error.
    ''' </summary>
    Dim msg_error As String
    Public Sub actualizar()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' A request made while a load is running is dropped, not queued, so only the progress item
        ' is shown again.
        If BackgroundWorker1.IsBusy Then
        Else
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Public Sub hilo_inicio()
        Try
            ' Restricts the query to rows still owing money; for example a total of 100 with 40
            ' paid on account gives 60 and is kept, while a fully paid row gives 0 and is dropped.
            If chkPendientes.EditValue Then
                filtro = "  (importe_total-importe_acuenta)>0 "
            Else
                filtro = ""
            End If

            ' If this call throws, TBDocumentos keeps its previous value and only msg_error is
            ' set.
            TBDocumentos = Documento_Transaccion_BL.estadoCuentaPorPersona(cboPersonas.Codigo, deFechaInicio.EditValue, deFechaFin.EditValue, filtro)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub hilo_fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' On error the grid is left bound to its earlier data, and the message is cleared so the
        ' next run starts clean.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If
        gcCuentaCorriente.DataSource = TBDocumentos
        gvCuentaCorriente.BestFitColumns()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        ' A code whose Val is 0 means no customer is selected.
        If Val(cboPersonas.Codigo) <> 0 Then
            actualizar()
        Else
            AlertControl1.Show(Me, "Proceso denegado", "Debe seleccionar a un Cliente para consultar los datos.", "", My.Resources.problema)
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub chkPendientes_CheckedChanged(sender As System.Object, e As System.EventArgs)
        actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Public Sub exportar()
        ' GetTempFileName creates an empty placeholder file; a suffix is appended to get an .xls
        ' name, and the placeholder is deleted. Process.Start then opens the file with whatever
        ' program is associated with .xls.
        Dim tmp = My.Computer.FileSystem.GetTempFileName()
        Dim file = tmp + "_cuenta_corriente.xls"
        My.Computer.FileSystem.DeleteFile(tmp)
        gcCuentaCorriente.ExportToXls(file)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(file)
    End Sub

    Private Sub btnImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick

        Try
            If IsNothing(TBDocumentos) Then
                AlertControl1.Show(Me, "Denegado", "No se encontraron datos.", "", My.Resources.problema)
                Exit Sub
            End If


            Dim DSRecepcion As New DataSet
            ' The data set from the business layer supplies the schema; its first table receives
            ' the report rows built below.
            DSRecepcion = Rpt_Logistica_BL.CuentaCorrienteCliente

            Dim ncd As Integer = 0
            Dim table As New DataTable

            Dim amortizacion As Decimal = 0
            Dim saldo As Decimal = 0
            Dim acumulado As Decimal = 0

            ' First pass over CREDITO rows only. Rows of one transaction are expected to be
            ' adjacent, and ncd holds the previous row's id. Each row's payment is added to saldo,
            ' but the total is added to amortizacion only once per run of the same id. Example: id
            ' 5 with total 100 and payment 30, then id 5 with total 100 and payment 20, gives
            ' amortizacion 100 and saldo 50.
            For i As Integer = 0 To gvCuentaCorriente.RowCount - 1
                If gvCuentaCorriente.GetRowCellValue(i, "forma_pago") = "CREDITO" Then
                    If ncd = gvCuentaCorriente.GetRowCellValue(i, "idtransaccion") Then
                        saldo += IIf(IsDBNull(gvCuentaCorriente.GetRowCellValue(i, "importe_acuenta")), 0, gvCuentaCorriente.GetRowCellValue(i, "importe_acuenta"))
                    Else
                        saldo += IIf(IsDBNull(gvCuentaCorriente.GetRowCellValue(i, "importe_acuenta")), 0, gvCuentaCorriente.GetRowCellValue(i, "importe_acuenta"))
                        amortizacion += IIf(IsDBNull(gvCuentaCorriente.GetRowCellValue(i, "importe_total")), 0, gvCuentaCorriente.GetRowCellValue(i, "importe_total"))
                    End If
                    ncd = gvCuentaCorriente.GetRowCellValue(i, "idtransaccion")
                End If

            Next

            ' Reset so the first row of the second pass is treated as a new transaction.
            ncd = 0

            For i As Integer = 0 To gvCuentaCorriente.RowCount - 1
                ' Rows with an empty transaction id produce no report row.
                If gvCuentaCorriente.GetRowCellValue(i, "idtransaccion") = Nothing Then

                Else
                    Dim Rowcd As DataRow

                    Rowcd = DSRecepcion.Tables(0).NewRow
                    ' The same overall balance is written to every row, such as 100 - 50 = 50 in
                    ' the example above.
                    Rowcd("saldo_final") = amortizacion - saldo
                    Rowcd("idtransaccion") = gvCuentaCorriente.GetRowCellValue(i, "idtransaccion")
                    Rowcd("fecha_documento") = gvCuentaCorriente.GetRowCellValue(i, "fecha_documento")
                    Rowcd("fecha_cobranza") = gvCuentaCorriente.GetRowCellValue(i, "fecha_cobranza")
                    Rowcd("fecha_desde") = deFechaInicio.EditValue
                    Rowcd("fecha_hasta") = deFechaFin.EditValue
                    Rowcd("empresa_rs") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                    Rowcd("empresa_ruc") = ConfigurationManager.AppSettings("ruc_empresa")
                    Rowcd("documento") = gvCuentaCorriente.GetRowCellValue(i, "documento")
                    Rowcd("recibo_cobranza") = gvCuentaCorriente.GetRowCellValue(i, "recibo_cobranza")
                    Rowcd("tipo_documento") = gvCuentaCorriente.GetRowCellValue(i, "tipo_documento")
                    Rowcd("cliente") = cboPersonas.Descripcion
                    Rowcd("forma_pago") = gvCuentaCorriente.GetRowCellValue(i, "forma_pago")

                    ' The amount goes to a column chosen by payment form, and only on the first
                    ' row of each transaction, so repeated rows do not count the total twice.
                    If ncd <> gvCuentaCorriente.GetRowCellValue(i, "idtransaccion") Then
                        If gvCuentaCorriente.GetRowCellValue(i, "forma_pago") = "CONTADO" Then
                            Rowcd("importe_contado") = gvCuentaCorriente.GetRowCellValue(i, "importe_total")
                        ElseIf gvCuentaCorriente.GetRowCellValue(i, "forma_pago") = "PROMOCION" Then
                            Rowcd("importe_promocion") = gvCuentaCorriente.GetRowCellValue(i, "importe_total")
                        Else
                            Rowcd("importe_total") = gvCuentaCorriente.GetRowCellValue(i, "importe_total")
                        End If
                    End If
                    Rowcd("importe_acuenta") = gvCuentaCorriente.GetRowCellValue(i, "importe_acuenta")

                    ' acumulado is a running sum of payments within one transaction, restarted
                    ' whenever the id changes.
                    If ncd = gvCuentaCorriente.GetRowCellValue(i, "idtransaccion") Then
                        acumulado += IIf(IsDBNull(gvCuentaCorriente.GetRowCellValue(i, "importe_acuenta")), 0, gvCuentaCorriente.GetRowCellValue(i, "importe_acuenta"))
                    Else
                        acumulado = 0
                        acumulado += IIf(IsDBNull(gvCuentaCorriente.GetRowCellValue(i, "importe_acuenta")), 0, gvCuentaCorriente.GetRowCellValue(i, "importe_acuenta"))
                    End If

                    ncd = gvCuentaCorriente.GetRowCellValue(i, "idtransaccion")

                    If gvCuentaCorriente.GetRowCellValue(i, "forma_pago") = "CREDITO" Then
                        ' Balance after this row's payment. With a total of 100 and payments of 30
                        ' then 20, the rows show 70 and then 50.
                        Rowcd("saldo") = gvCuentaCorriente.GetRowCellValue(i, "importe_total") - acumulado
                    End If

                    DSRecepcion.Tables(0).Rows.Add(Rowcd)
                End If


            Next
            ' Marks the added rows as unchanged before the table is handed to the report.
            DSRecepcion.Tables(0).AcceptChanges()

            Dim rpt As New Reportes.Win.RPTCuentaCorrienteClientes
            ' The report's own connection is pointed at the application's connection string before
            ' it is previewed.
            rpt.SqlConnection1.ConnectionString = TelviZo.BusinessEntities.General.Conexion
            rpt.DataSource = DSRecepcion
            rpt.ShowRibbonPreview()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema.", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub CuentaCorriente_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Public Sub inicio()
        ' Default range runs from the first day of the current month to now.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now()
    End Sub

    Private Sub btnVerDocumento_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerDocumento.ItemClick
        Editar()
    End Sub

    Public Sub Editar()
        ' Requires a focused row with a positive transaction id.
        If gvCuentaCorriente.GetFocusedRowCellValue("idtransaccion") > 0 Then
            Dim frms() As Form = Me.MdiParent.MdiChildren
            For Each f As Form In frms
                ' The Tag "DOCUMENTO-<id>" identifies the open window for a transaction, so an
                ' existing window is focused instead of opening a duplicate.
                If f.Tag = "DOCUMENTO-" & gvCuentaCorriente.GetFocusedRowCellValue("idtransaccion") Then
                    f.Focus()
                    Exit Sub
                End If
            Next
            Dim frm As New Tran_Documento_Venta_Edit
            frm.Id_Registro = gvCuentaCorriente.GetFocusedRowCellValue("idtransaccion")
            frm.Tag = "DOCUMENTO-" & gvCuentaCorriente.GetFocusedRowCellValue("idtransaccion")
            ' Opened as a sibling MDI child, which lets the Tag search above find it later.
            frm.MdiParent = Me.MdiParent
            frm.Show()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
