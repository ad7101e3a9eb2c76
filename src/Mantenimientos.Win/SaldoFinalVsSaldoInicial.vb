' Shows, per warehouse and product code, rows that BL.SaldoFinalVsSaldoInicial returns for the
' selected year, with grid bands headed by the previous year and the selected year; rows are
' loaded on one background worker and recalculated on another. actualizar disables the search
' buttons and starts hiloDatos, whose DoWork fills TB through actualizar_inicio and whose
' completion binds the grid or shows the error in actualizar_fin. recalcular starts
' BackgroundWorker1, which re-runs the kardex of every TB row and then the opening balances, and
' RecalculaFin reloads through actualizar. TB and the two error strings carry results from each
' worker back to the UI thread.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessLogic.AuditoriaInventarios_BL
Imports TelviZo.BusinessLogic.ConsultasStock_BL
Public Class SaldoFinalVsSaldoInicial
    ''' <summary>
    ''' Filled by the load worker, bound to the grid when it completes, and read row by row by the
    ''' recalculation worker, so recalculation covers exactly the rows of the last load.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Each worker has its own error string so a failure in one is reported only by its own
    ''' completion handler.
    ''' </summary>
    Dim msg_error As String
    Dim msg_error_recalculo As String
    Dim BL As New TelviZo.BusinessLogic.AuditoriaInventarios_BL

    Public Sub inicio()
        txtAnio.EditValue = Now.Year

    End Sub

    Public Sub nuevo()
        Dim frm As New Liquidaciones
        frm.ShowDialog()
        ' A Tag of "1" set by the dialog triggers a reload; any other value leaves the grid as it
        ' is.
        If frm.Tag = "1" Then
            actualizar()
        End If
    End Sub

    Public Sub exportar()

        ' The suffix is appended to a freshly created temp file name, giving a new .xlsx path each
        ' export, which is then opened with its associated program.
        Dim fileName As String = My.Computer.FileSystem.GetTempFileName + "_datos.xlsx"
        gvPrincipal.ExportToXlsx(fileName)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(fileName)
    End Sub

    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()
        ' For year Y the left band is captioned Y-1 and the right band Y.
        GridBand2.Caption = txtAnio.EditValue - 1
        gridBand4.Caption = txtAnio.EditValue
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub actualizar_inicio()
        Try
            ' Runs off the UI thread; any exception is kept as text instead of propagating, so
            ' actualizar_fin can report it.
            TB = BL.SaldoFinalVsSaldoInicial(txtAnio.EditValue, chkDiferencias.EditValue)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub actualizar_fin()
        ' The buttons come back only if the recalculation worker is idle, so a load finishing
        ' during a recalculation keeps them disabled.
        btnBuscar.Enabled = Not BackgroundWorker1.IsBusy
        btnActualizar.Enabled = Not BackgroundWorker1.IsBusy
        beProgreso.Visibility = BarItemVisibility.Never
        ' msg_error is used only by hiloDatos. It is cleared after showing so the next run starts
        ' clean.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        nuevo()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        auditoria()
    End Sub
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub btnRecalcular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecalcular.ItemClick
        recalcular()
    End Sub

    Public Sub recalcular()
        ' RunWorkerAsync throws if the worker is already running, so a second request is ignored.
        If BackgroundWorker1.IsBusy = True Then Exit Sub
        If Util.confirmacion("Pregunta", "¿Esta seguro de recalcular todos los códigos?") = False Then Exit Sub
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        btnExportar.Enabled = False
        beProgreso.Visibility = BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Public Sub recalculaInicio()
        Try
            ' With an empty TB no kardex is recalculated, but the opening balances below are still
            ' computed.
            For Each r As DataRow In TB.Rows
                ' The kardex is rebuilt for the year before the selected one, whose closing
                ' balances feed the opening balances.
                RecalculaDetalleKardex(r("idalmacen"), r("codigo_producto"), txtAnio.EditValue - 1)
            Next

            ' For year Y this is January 1 of Y, passed as the date of the opening balances.
            Dim fecha As Date = "01/01/" & txtAnio.EditValue
            SaldosIniciales_BL.Calcular(txtAnio.EditValue, 0, fecha)

        Catch ex As Exception
            msg_error_recalculo = ex.Message
        End Try
    End Sub

    Public Sub RecalculaFin()
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        btnExportar.Enabled = True
        beProgreso.Visibility = BarItemVisibility.Never
        If msg_error_recalculo <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error_recalculo, My.Resources.problema)
            msg_error_recalculo = ""
        Else
            AlertControl1.Show(Me, "Éxito", "Se recalcularon todos los productos.", "", My.Resources.ok)
            ' Reloading after success shows the comparison with the recalculated figures.
            actualizar()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork1(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        recalculaInicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        RecalculaFin()
    End Sub

    Private Sub btnVerKardex_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerKardex.ItemClick
        Kardex_Producto()
    End Sub

    Public Sub Kardex_Producto()
        Dim frm As New KardexProducto
        If gvPrincipal.GetFocusedRowCellValue("codigo_producto") <> "" Then
            frm.MdiParent = Me.MdiParent
            frm.Codigo_Almacen = gvPrincipal.GetFocusedRowCellValue("idalmacen")
            frm.Id_Registro = gvPrincipal.GetFocusedRowCellValue("codigo_producto")

            ' The literal is day-first and converted through the current culture; for year Y it
            ' gives December 31 of Y-1, and its year gives the start January 1 of Y-1, so the
            ' kardex covers the whole previous year with costs shown.
            Dim fin_Anterior As Date = "31/12/" & txtAnio.EditValue - 1
            frm.Fecha_Ini = "01/01/" & fin_Anterior.Year
            frm.Fecha_Fin = fin_Anterior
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

End Class
