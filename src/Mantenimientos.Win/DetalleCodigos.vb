' Shows a table of code details in a grid, reloaded on a background worker, with export to Excel
' and import from Excel. Refresh disables its button and starts hiloDatos. The worker fills TB or
' records msg_error. On completion, the UI thread either reports the error or binds TB. Import
' runs on the UI thread and reloads the grid directly.
Imports TelviZo.BusinessLogic

Public Class DetalleCodigos
    Dim TB As New DataTable
    Dim TBMarcas As New DataTable
    Dim msg_error As String
    Dim BL

    Sub exportar()
        Dim nomarchivo As String
        ' GetTempFileName creates an empty temporary file, and the added suffix gives a new name
        ' beside it for the export.
        nomarchivo = My.Computer.FileSystem.GetTempFileName & "_DetalleCodigos.xls"
        gvPrincipal.ExportToXls(nomarchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
        ' Opens the file with the program the system associates with .xls.
        Process.Start(nomarchivo)
    End Sub

    Sub salir()
        Me.Close()
    End Sub


    Sub actualizar()
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' Disabling the button first keeps a second click from calling RunWorkerAsync while the
        ' worker is busy, which would throw.
        hiloDatos.RunWorkerAsync()
    End Sub

    Sub actualizar_inicio()
        Try
            ' This runs on the worker thread, so it touches no controls and only passes failures
            ' on through msg_error.
            TB = Varios_BL.DetalleCodigos()
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Sub actualizar_fin()
        ' controlar el llenado por un hilo 
        btnActualizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' After an error, TB still holds the previous table and the grid is not rebound. Clearing
        ' msg_error lets the next refresh start clean.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.Resources.problema)
            msg_error = ""
            Exit Sub
        End If

        gcPrincipal.DataSource = TB
        gvPrincipal.BestFitColumns()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnImportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Try 'Importamos el detalle de productos desde excel

            Using fMuestra As New DetalleProductosImportar
            fMuestra.Entity = "Detalle Productos"
            fMuestra.ShowDialog()

            ' Only a Tag equal to 1 triggers the import. Any other value skips it.
            If fMuestra.Tag = 1 Then
                Dim dt As DataTable
                dt = fMuestra.Tabla

                ProductoNuevo_BL.DetalleProductos(dt)

                ' This reload bypasses TB, so TB keeps the last worker result.
                gcPrincipal.DataSource = Varios_BL.DetalleCodigos()

                gvPrincipal.BestFitColumns()

            End If
            End Using
        Catch ex As Exception
            ' Failures from the dialog, the import or the reload all end here.
            Me.AlertControl1.Show(Me, "Error", ex.Message, "error", My.Resources.Resources.problema)
        End Try

    End Sub
End Class
