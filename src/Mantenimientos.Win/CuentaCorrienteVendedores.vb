' Shows a salesperson's account statement for a date range in a grid, and can export it to Excel
' or print it as a report. actualizar starts BackgroundWorker1, whose DoWork runs hilo_inicio off
' the UI thread to fill TBDocumentos or msg_error. RunWorkerCompleted then calls hilo_fin, which
' shows the error or binds the table to the grid. Printing copies the grid's current rows into a
' report dataset instead of querying again.
Imports DevExpress.XtraReports.UI
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports Reportes.Win

Public Class CuentaCorrienteVendedores

    ''' <summary>
    ''' Written by the worker and read on the UI thread. It stays Nothing until a query succeeds,
    ''' and printing checks for that.
    ''' </summary>
    Dim TBDocumentos As DataTable
    Dim filtro As String
    ''' <summary>
    ''' Set only when the query throws, then read and cleared by hilo_fin. While it is still Nothing
    ''' it compares equal to "" in VB, so it counts as no error.
    ''' </summary>
    Dim msg_error As String

    Sub actualizar()
        ' RunWorkerAsync throws if the worker is still running, so a second request during a query
        ' is ignored.
        If BackgroundWorker1.IsBusy Then Exit Sub
        ' The progress item stays visible until hilo_fin hides it.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Sub hilo_inicio()
        Try
            ' With a code of 7 the filter becomes " a.idvendedor=7". With no code it is empty.
            If cboVendedores.Codigo <> Nothing Then
                filtro = " a.idvendedor=" & CInt(cboVendedores.Codigo)
            Else
                filtro = ""
            End If

            ' The vendor code goes to the call both directly and inside the filter text.
            TBDocumentos = Documento_Transaccion_BL.estadoCuentaPorVendedor(cboVendedores.Codigo, deFechaInicio.EditValue, deFechaFin.EditValue, filtro)

        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Sub hilo_fin()

        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' On error the grid keeps its previous data source.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            ' Cleared so the next run is not reported as failed.
            msg_error = ""
        Else
            gcCuentas.DataSource = TBDocumentos
            gvCuentas.BestFitColumns()
        End If
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        ' Val returns 0 for an empty or non-numeric code, so a vendor must be chosen. btnBuscar
        ' calls actualizar without this check.
        If Val(cboVendedores.Codigo) <> 0 Then
            actualizar()
        Else
            AlertControl1.Show(Me, "Proceso denegado", "Debe seleccionar a un Cliente para consultar los datos.", "", My.Resources.problema)
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub chkPendientes_CheckedChanged(sender As System.Object, e As System.EventArgs)
        actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Sub exportar()
        ' The suffix is added to a fresh temp file name, giving a new path for the export.
        Dim nombreArchivo As String = My.Computer.FileSystem.GetTempFileName & "_cuenta_corriente.xls"
        gcCuentas.ExportToXls(nombreArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with the program Windows associates with .xls.
        Process.Start(nombreArchivo)
    End Sub

    Private Sub btnImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Try


            If IsNothing(TBDocumentos) Then
                AlertControl1.Show(Me, "Denegado", "No se encontraron datos.", "", My.Resources.problema)
                Exit Sub
            End If

            Dim TBResultado As New DataSet
            Dim Registros As DataRow = Nothing

            TBResultado = Rpt_Logistica_BL.CuentaCorrienteCliente()

            ' Walks the grid view's rows, so it follows the grid's current rows rather than the
            ' raw table.
            For i As Integer = 0 To gvCuentas.RowCount - 1
                Registros = TBResultado.Tables(0).NewRow
                Registros("empresa_rs") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                Registros("empresa_ruc") = ConfigurationManager.AppSettings("ruc_empresa")

                Registros("vendedor") = gvCuentas.GetRowCellValue(i, "vendedor")
                Registros("cliente") = gvCuentas.GetRowCellValue(i, "persona")
                ' A null saldo goes into the report as 0.
                Registros("saldo") = IIf(IsDBNull(gvCuentas.GetRowCellValue(i, "saldo")), 0, gvCuentas.GetRowCellValue(i, "saldo"))
                Registros("fecha_desde") = deFechaInicio.EditValue
                Registros("fecha_hasta") = deFechaFin.EditValue

                TBResultado.Tables(0).Rows.Add(Registros)
            Next

            ' Marks the added rows as unchanged before the dataset is handed to the report.
            TBResultado.Tables(0).AcceptChanges()

            Dim reporte As New RPTCuentaCorrienteVendedores

            reporte.SqlConnection1.ConnectionString = General.Conexion
            reporte.DataSource = TBResultado
            reporte.ShowRibbonPreview()


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub CuentaCorriente_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Sub inicio()
        ' Default range runs from the first day of the current month to now.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now
    End Sub
End Class
