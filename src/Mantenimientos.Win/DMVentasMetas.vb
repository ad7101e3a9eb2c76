' Loads a table from VentasBI_BL.DBVentasMetas for the chosen date range, shows it in gcPrincipal
' and exports the grid to an Excel file. Buscar disables the search buttons and starts
' BackgroundWorker1, whose DoWork runs hilo_inicio off the UI thread to fill TB. Its completion
' event runs hilo_fin, which restores the buttons and binds TB to the grid. Errors are not
' rethrown across threads: hilo_inicio stores the message in msg_error, and hilo_fin shows it and
' clears it. Exportar writes whatever the grid currently holds.
Imports System.ComponentModel
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class DMVentasMetas

    Private fechaIni As Date
    Private fechaFin As Date
    ''' <summary>
    ''' TB is replaced only when the query succeeds, so a failed search rebinds the previous result,
    ''' or the initial empty table.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' Set on the worker thread and read and cleared in hilo_fin. It starts as Nothing, which VB
    ''' string comparison treats as "", so the first successful search shows no alert.
    ''' </summary>
    Private msg_error As String
    ''' <summary>
    ''' Compared with General.eModulo.POS_Online in Exportar to choose where the file is written.
    ''' </summary>
    Public  Property idmodulo() As Integer

    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarDatos()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnBuscar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Buscar()
    End Sub


    Public Sub CargarDatos()
        ' The default range runs from the first of the current month to the present moment. For
        ' example, opening on day 17 gives day 1 through day 17, including the current time.
        deFechaInicio.EditValue = New DateTime(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now
    End Sub

    Public Sub Buscar()

        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' Both buttons stay disabled until hilo_fin runs. This keeps RunWorkerAsync from being
        ' called while the worker is busy, which BackgroundWorker rejects with an exception.
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False

        Util.LiberarMemoria()

        BackgroundWorker1.RunWorkerAsync()

    End Sub

    Public Sub hilo_inicio()
        Try

            Me.fechaIni = CDate(deFechaInicio.EditValue)
            Me.fechaFin = CDate(deFechaFin.EditValue)

            TB = VentasBI_BL.DBVentasMetas(fechaIni, fechaFin)

        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub

    Public Sub hilo_fin()
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True

        If msg_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' Marks every loaded row as unchanged.
            TB.AcceptChanges()
        End If

        gcPrincipal.DataSource = TB
    End Sub

    Public Sub Exportar()

        Dim options As New DevExpress.XtraPrinting.XlsxExportOptionsEx With {.ExportType = DevExpress.Export.ExportType.WYSIWYG, .TextExportMode = DevExpress.XtraPrinting.TextExportMode.Value,
            .AllowCellMerge = DevExpress.Utils.DefaultBoolean.False, .AllowGrouping = DevExpress.Utils.DefaultBoolean.False}

        Dim nomArchivo As String
        ' The ruta_xls setting is joined to the file name with no separator, so it must end in
        ' one.
        If idmodulo = General.eModulo.POS_Online And Not String.IsNullOrEmpty(System.Configuration.ConfigurationManager.AppSettings("ruta_xls")) Then
            ' The timestamp has 14 digits and stops at the second, so two exports within the same
            ' second get the same name.
            nomArchivo = "AnalisisVentas_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".xlsx"
            gcPrincipal.ExportToXlsx(System.Configuration.ConfigurationManager.AppSettings("ruta_xls") & nomArchivo)
            Me.AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", nomArchivo), "OK", My.Resources.ok)

        Else
            nomArchivo = My.Computer.FileSystem.GetTempFileName() & "_AnalisisVentasMetas.xlsx"

            gcPrincipal.ExportToXlsx(nomArchivo, options)

            Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            ' Opens the temp file with whatever program the system associates with .xlsx.
            System.Diagnostics.Process.Start(nomArchivo)

        End If

    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub btnBuscar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

End Class
