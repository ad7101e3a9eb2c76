' Loads a table of rows for a chosen date range on a background worker and shows it in a grid.
' From the grid the form can open a product kardex window, export to Excel, or recalculate each
' listed warehouse/product pair on a second worker. Both workers share msg_error: each DoWork half
' catches exceptions and stores the message, and each completed half re-enables buttons, then
' either shows and clears that message or shows the result. A successful recalculation calls
' actualizar so the grid reloads.
Imports TelviZo.BusinessLogic

Public Class MovimientosConSaldoCero
    ''' <summary>
    ''' Replaced only when the load succeeds, so after a failed load it still holds the previous
    ''' result.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' An empty value means the last background run succeeded. It is written on a worker thread and
    ''' read and cleared on the UI thread by actualizar_fin or RecalculaFin.
    ''' </summary>
    Dim msg_error As String
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub inicio()
        ' The default range runs from the first day of the current month to today, e.g. if today
        ' is day 17, days 1 to 17.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub
    Dim BL As New TelviZo.BusinessLogic.AuditoriaInventarios_BL
    Public Sub nuevo()
        Dim frm As New Liquidaciones
        frm.ShowDialog()
        ' A Tag of "1" on the closed dialog is the signal to reload the grid.
        If frm.Tag = "1" Then actualizar()
    End Sub
    Public Sub editar()
        ' Editing by double click is allowed only while the kardex button is shown.
        If btnVerKardex.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If Not gvPrincipal.GetFocusedRowCellValue("") = Nothing Then
                Dim frm As New CriteriosExteriorEdit
                frm.Id = gvPrincipal.GetFocusedRowCellValue("")
                frm.ShowDialog()
                If frm.Tag = "1" Then actualizar()
            End If
        End If
    End Sub
    Public Sub exportar()
        ' GetTempFileName gives a unique base name, and the suffix adds the .xls extension that
        ' Process.Start uses to pick the program that opens the export.
        Dim FileName As String = My.Computer.FileSystem.GetTempFileName() & "_datos.xls"
        gvPrincipal.ExportToXls(FileName)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(FileName)
    End Sub
    Public Sub auditoria()
        ' A focused row with no value in this column, or no focused row, yields Nothing and leads
        ' to the alert.
        If Not gvPrincipal.GetFocusedRowCellValue("idauditoria") = Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub actualizar()
        ' The load buttons stay disabled until actualizar_fin, so the user cannot call
        ' RunWorkerAsync while the worker is busy, which would throw.
        btnVerKardex.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        lblProgreso.Visible = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()
    End Sub
    Public Sub actualizar_inicio()
        ' Runs on the worker thread. The exception is caught here rather than left in
        ' RunWorkerCompleted's e.Error, so the message reaches msg_error.
        Try
            TB = BL.movimientosConSaldoCero(deFechaInicio.EditValue, deFechaFin.EditValue)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub actualizar_fin()
        btnVerKardex.Enabled = True
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        lblProgreso.Visible = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' Clearing msg_error after the alert keeps the next run from reporting a stale failure.
        If Not msg_error = "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub


    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub


    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub btnVerKardex_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerKardex.ItemClick
        Kardex_Producto()
    End Sub


    Public Sub Kardex_Producto()
        Dim frm As New KardexProducto
        ' Opens the kardex only when the focused row has a product code.
        If gvPrincipal.GetFocusedRowCellValue("codigo_producto") <> "" Then
            frm.MdiParent = Me.MdiParent
            frm.Codigo_Almacen = gvPrincipal.GetFocusedRowCellValue("idalmacen")
            frm.Id_Registro = gvPrincipal.GetFocusedRowCellValue("codigo_producto")
            Dim fec As Date = deFechaFin.EditValue
            ' The kardex starts on the first day of the end date's year, e.g. an end date in year
            ' N gives "01/01/N".
            frm.Fecha_Ini = "01/01/" & fec.Year
            frm.Fecha_Fin = fec
            frm.Costos = True
            If frm.Visible Then
                frm.Focus()
                frm.Cargar_Datos()
            Else
                frm.Show()
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnRecalcular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecalcular.ItemClick
        recalcular()
    End Sub
    ''' <summary>
    ''' Snapshot of (idalmacen, codigo_producto) pairs taken on the UI thread, so the worker does
    ''' not read the grid.
    ''' </summary>
    Dim filasRecalcular As New List(Of Object())
    Public Sub recalcular()
        ' Exits if either worker is running, so a load and a recalculation never run together and
        ' never overwrite each other's msg_error.
        If BackgroundWorker1.IsBusy OrElse hiloDatos.IsBusy Then Exit Sub
        If Util.confirmacion("Pregunta", "¿Esta seguro de recalcular todos los códigos?") Then
            btnBuscar.Enabled = False
            btnActualizar.Enabled = False
            btnExportar.Enabled = False
            beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            filasRecalcular = New List(Of Object())
            ' RowCount covers the rows the view currently shows.
            For i = 0 To gvPrincipal.RowCount - 1
                filasRecalcular.Add(New Object() {gvPrincipal.GetRowCellValue(i, "idalmacen"), gvPrincipal.GetRowCellValue(i, "codigo_producto")})
            Next
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    Public Sub recalculaInicio()
        Try
            ' Every pair is recalculated for the start date's year, e.g. a start date in year N
            ' recalculates year N.
            Dim fec As Date = deFechaInicio.EditValue
            For Each fila As Object() In filasRecalcular
                ' Rows whose warehouse id equals 0 are skipped. The Try wraps the whole loop, so
                ' the first failure stops the remaining pairs.
                If fila(0) = 0 Then
                    Continue For
                End If

                ConsultasStock_BL.RecalculaDetalleKardex(fila(0), fila(1), fec.Year)
            Next
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub RecalculaFin()
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        btnExportar.Enabled = True
        ' On success, actualizar reloads the grid so it reflects the recalculated data.
        If Not msg_error = "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            AlertControl1.Show(Me, "Éxito", "Se recalcularon todos los productos.", "", My.Resources.ok)
            actualizar()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork1(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        recalculaInicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        RecalculaFin()
    End Sub


    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.Click

    End Sub

    ''' <summary>
    ''' A double click on the grid runs the same path as editar.
    ''' </summary>
    Private Sub gcPrincipal_DoubleClick(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
End Class
