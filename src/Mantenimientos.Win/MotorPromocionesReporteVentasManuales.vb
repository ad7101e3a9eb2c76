' A Windows form that reports manual-discount sales for a chosen date range and, optionally, a set
' of branches. Loading the form fills in default filters. Refreshing runs the query on the
' hiloDatos background worker, and the completion handler then either shows the error or binds the
' results to the grid. The worker thread and the UI thread share the TB and msg_error fields; the
' UI reads them only after the worker has finished. From the grid, the user can export the rows to
' Excel or open a detail dialog for the focused row.
Imports DevExpress.XtraGrid
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraCharts
Imports DevExpress.Data.PivotGrid
Imports DevExpress.XtraPivotGrid
Imports Utilitarios

Imports System.Security
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevExpress.Utils

Public Class MotorPromocionesReporteVentasManuales
    Dim TB As New DataTable
    Dim TBMarcas As New DataTable
    Dim TBSucursal As New DataTable
    Dim msg_error As String
    Dim BL As New MotorPromociones_BL


    Sub Inicio()

        ' By default the range runs from the first of the current month to now. On the 17th, for
        ' example, it covers the 1st through today.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now
        cboSucursal.Properties.DataSource = Sucursal_BL.Lista_CB(False)

    End Sub

    Sub Exportar()

        ' GetTempFileName creates an empty .tmp file, so appending the suffix gives a new path
        ' that ExportToXls writes to.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName + "_MotorPromociones.xls"
        gvPrincipal.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(archivo)

    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Sub Actualizar()

        ' Calling RunWorkerAsync while the worker is busy throws InvalidOperationException, so
        ' repeated clicks are ignored until the running query finishes.
        If hiloDatos.IsBusy Then Exit Sub
        beProgreso.Visibility = BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()

    End Sub

    Sub Actualizar_inicio()

        Try
            Dim Cadena_Where As String = ""

            ' Style 23 reduces both sides to yyyy-mm-dd, so the time is ignored. A document at
            ' 23:59 on the end day still matches even though deFechaFin holds the current time.
            Cadena_Where &= " and CONVERT(CHAR(10), FECHA_DOCUMENTO, 23) between convert(date,'" & FechaLiteral(deFechaInicio.EditValue) & "') " & _
                             " and convert(date,CONVERT(CHAR(10),  '" & FechaLiteral(deFechaFin.EditValue) & "', 23)) "

            ' An empty branch selection adds no branch clause, so no branch filter is applied.
            If cboSucursal.EditValue <> "" Then
                Cadena_Where &= " and a.IDSUCURSAL in (" & ListaSucursalesLiteral(CStr(cboSucursal.EditValue)) & ")"
            End If

            ' TB is replaced only on success. On an exception, the previous table stays and
            ' msg_error carries the text to Actualizar_fin.
            TB = BL.TraerDatosReporteMotorVentasDescuentosManuales(Cadena_Where)

        Catch ex As Exception
            msg_error = ex.Message()
        End Try

    End Sub

    Private Function FechaLiteral(ByVal valor As Object) As String
        ' The invariant culture and a fixed yyyy-MM-dd pattern keep the literal independent of
        ' regional date settings.
        Return CDate(valor).ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Function ListaSucursalesLiteral(ByVal valor As String) As String
        Dim items As New List(Of String)
        ' With separator ',' the value "3, 7,," becomes '3','7'. Blank items are dropped, and
        ' single quotes are doubled so each id stays inside its literal.
        For Each item As String In valor.Split(cboSucursal.Properties.SeparatorChar)
            Dim id As String = item.Trim()
            If id <> "" Then
                items.Add("'" & id.Replace("'", "''") & "'")
            End If
        Next
        Return String.Join(",", items)
    End Function

    Sub Actualizar_fin()

        beProgreso.Visibility = BarItemVisibility.Never

        ' Clearing msg_error keeps the next run from reporting a stale error. The grid keeps its
        ' previous data.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If

        ' The detail button is shown only when there is at least one row to pick from.
        If TB.Rows.Count > 0 Then
            btnVerDetalle.Visible = True
        Else
            btnVerDetalle.Visible = False
        End If


        gcPrincipal.DataSource = TB
        gvPrincipal.BestFitColumns()
    End Sub


    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        Actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        Actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs)
        Actualizar()
    End Sub

    Private Sub MotorPromociones_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnBuscar_Click_1(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnVerDetalle_Click(sender As Object, e As EventArgs) Handles btnVerDetalle.Click
        Dim f = New MotorPromocionesReporteVentasManuales_Detalle
        ' The detail dialog receives the focused row's transaction id and a caption built from its
        ' document number and date.
        f.IdTransaccion = gvPrincipal.GetFocusedRowCellValue("IDTRANSACCION")
        f.Nombre_Producto = gvPrincipal.GetFocusedRowCellValue("NUMERO_DOCUMENTO") & " - " & gvPrincipal.GetFocusedRowCellValue("FECHA_DOCUMENTO")
        f.ShowDialog()

    End Sub

End Class
