' Builds and previews a cash liquidation report for a date range and an optional seller. The print
' button starts a background worker that loads the distribution orders into the shared TBx table
' off the UI thread. When the load finishes without error, imprimir runs on the UI thread, turns
' each order into a report row with its settlement totals, and shows a preview. The filtro field
' is shared: the worker sets it for the seller, and imprimir later overwrites it for each order.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration
Imports DevExpress.XtraReports.UI

Public Class ReporteLiquidacionCaja
    Dim TBx As New DataTable
    Dim filtro As String

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        ' A click while a load is running is ignored, so TBx is not reloaded during printing.
        If BackgroundWorker1.IsBusy Then Exit Sub
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Sub hilo_inicio()
        filtro = Nothing
        ' Val returns 0 for an empty or non-numeric code, so those cases leave filtro as Nothing
        ' and apply no seller filter.
        If Val(cboVendedor.Codigo) > 0 Then
            filtro = "a.idvendedor='" + Replace(cboVendedor.Codigo, "'", "''") + "'"
        End If
        TBx = OrdenDistribucion_BL.traerODLiquidacionCaja(deDesde.EditValue, deHasta.EditValue, filtro)
    End Sub

    Sub hilo_fin()
        imprimir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' An exception thrown in hilo_inicio arrives here as e.Error, and exiting skips printing
        ' from a stale or empty TBx.
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message, MsgBoxStyle.Critical)
            Exit Sub
        End If
        hilo_fin()
    End Sub
    Public Sub imprimir()
        Try
            Dim nuevo_row As DataRow
            Dim dsx As New DataSet
            Dim SimboloMoneda, moneda As String
            Dim TB, TBx_FormPag, TBx_Liquidacion As New DataTable
            Dim TotalLiquidacion As Decimal
            dsx = OrdenDistribucion_BL.RPTHistorialLiquidacionCaja

            For Each ROWIT As DataRow In TBx.Rows
                nuevo_row = dsx.Tables(0).NewRow
                nuevo_row("empresa") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                nuevo_row("empresa_ruc") = ConfigurationManager.AppSettings("ruc_empresa")
                nuevo_row("vendedor") = ROWIT("vendedor")
                nuevo_row("od") = ROWIT("iddistribucion")

                nuevo_row("efectivo") = ROWIT("total_efectivo")
                nuevo_row("cheque") = ROWIT("total_noefectivo")
                nuevo_row("anticipo") = ROWIT("importe_anticipo")
                nuevo_row("por_rendir") = ROWIT("por_rendir")

                ' The total is reset for each order so that sums do not carry over between rows.
                TotalLiquidacion = 0
                filtro = " a.iddistribucion=" & ROWIT("iddistribucion")

                TBx_Liquidacion = Documento_Transaccion_BL.liquidacionVentas(filtro)
                TBx_FormPag = FormaPagoBL.listarTodos
                Dim rowsFp As DataRow() = TBx_FormPag.Select("flag_credito='S'")
                For Each formaPagoRow As DataRow In rowsFp
                    moneda = formaPagoRow("codigo_forpag")
                Next

                ' Only rows with payment codes '001' and '003' count toward the total. For
                ' example, rows of 100 ('001'), 50 ('003') and 30 (another code) give 150.
                Dim rowsP As DataRow() = TBx_Liquidacion.Select("codigo_forpag='001'")
                For Each formaPagoRow As DataRow In rowsP
                    TotalLiquidacion = TotalLiquidacion + formaPagoRow("importe_total_soles")
                Next

                Dim rows As DataRow() = TBx_Liquidacion.Select("codigo_forpag='003'")
                For Each formaPagoRow As DataRow In rows
                    TotalLiquidacion = TotalLiquidacion + formaPagoRow("importe_total_soles")
                Next

                nuevo_row("total_liquidacion") = TotalLiquidacion
                ' This total adds the order's advance, cash and non-cash amounts, and it is
                ' independent of TotalLiquidacion.
                nuevo_row("total") = ROWIT("importe_anticipo") + ROWIT("total_efectivo") + ROWIT("total_noefectivo")

                dsx.Tables(0).Rows.Add(nuevo_row)

            Next
            dsx.Tables(0).AcceptChanges()

            Dim Reporte As New Reportes.Win.RPTHistorialLiquidacionCaja

            ' The report's connection string is set before the DataSet is bound.
            Reporte.SqlConnection1.ConnectionString = General.Conexion
            Reporte.DataSource = dsx
            Reporte.ShowPreview()

        Catch ex As Exception
            ' Any failure while building or showing the report is shown as a message and is not
            ' rethrown.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
