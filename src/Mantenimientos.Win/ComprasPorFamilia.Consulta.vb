' Loads the period's purchase summary in two halves joined by the hiloDatos worker. actualizar
' disables the controls and starts the worker. actualizar_inicio then runs off the UI thread and
' fills the shared TB, or stores the error text in msg_error_datos. actualizar_fin runs on
' completion to re-enable the controls and either show the alert or bind TB.
Imports TelviZo.BusinessLogic
' actualizar, which the refresh and search buttons call: the purchases of the period by category, line,
' subline and supplier, read on the hiloDatos worker, then the grid and both charts; and the export of the grid.
Partial Public Class ComprasPorFamilia

    Dim msg_error_datos As String

    Public Sub actualizar()
        ' A click while a load is running is ignored, because RunWorkerAsync throws on a busy
        ' worker.
        If hiloDatos.IsBusy Then Exit Sub
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()
    End Sub

    Sub actualizar_inicio()
        ' Cleared first so an earlier failure does not stop this load's results from showing.
        msg_error_datos = ""
        Try
            TB = Compra_Orden_BL.ComprasPorFamilia(deFechaInicio.EditValue, deFechaFin.EditValue)
        Catch ex As Exception
            ' On failure TB keeps its previous rows and actualizar_fin shows this message.
            msg_error_datos = ex.Message
        End Try
    End Sub

    Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        ' The charts read TB directly, so on error the old grid and charts stay unchanged.
        If msg_error_datos <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error_datos, My.Resources.problema)
            Exit Sub
        End If
        gcPrincipal.DataSource = TB
        gvPrincipal.BestFitColumns()
        dibujarProveedores()
        dibujarCategorias()
    End Sub

    Sub exportar()
        ' The suffix makes a second path, so the file GetTempFileName creates stays empty beside
        ' the export.
        Dim file As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(file)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(file)
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub hiloDatos_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub hiloDatos_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

End Class
