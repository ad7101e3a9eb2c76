' Loads the rows from Kardex_BL.Listar_Analisis_RQ for a date range into a grid, without blocking
' the UI thread. actualizar locks the buttons, shows the progress item and starts
' BackgroundWorker1. The worker runs hilo_inicio, and on completion hilo_fin restores the form.
' The msg_error and TB fields carry the fetch result from the worker to hilo_fin.
Imports TelviZo.BusinessLogic
Public Class AnalisisRQ

    Dim msg_error As String
    Dim BL As Kardex_BL = New Kardex_BL
    ''' <summary>
    ''' Starts empty, so the grid shows zero rows if the first load fails. A failed reload leaves
    ''' the previous table in place.
    ''' </summary>
    Dim TB As DataTable = New DataTable
    ''' <summary>
    ''' The default range runs from the first day of the current month to now. For example, a load
    ''' on the 20th covers days 1 through 20.
    ''' </summary>
    Public Sub inicio()
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now

        actualizar()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Public Sub editar()


    End Sub

    Private Sub PrepararDespacho_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Public Sub hilo_inicio()
        Try
            ' Cleared on each run so that hilo_fin reports only this fetch's error.
            msg_error = ""
            ' Runs on the worker thread. Exceptions are kept as text instead of raised, so
            ' hilo_fin still restores the buttons.
            TB = Kardex_BL.Listar_Analisis_RQ(deFechaInicio.EditValue, deFechaFin.EditValue)

        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub hilo_fin()
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
        End If
        ' The grid is rebound even after an error and shows whatever TB still holds.
        gcAnalisisRQ.DataSource = TB
        gvAnalisisRQ.BestFitColumns()
    End Sub
    Public Sub actualizar()
        ' Disabling both triggers stops a second RunWorkerAsync call while the worker is busy,
        ' which would throw.
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick

    End Sub

    Private Sub gcDespacho_Click(sender As Object, e As System.EventArgs) Handles gcAnalisisRQ.DoubleClick
        editar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Public Sub Exportar()
        ' The suffix goes onto a random file name, so the spreadsheet gets a unique name in
        ' the temp folder.
        Dim Nombre As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName() & "_AnalisisRQ.xls")
        gvAnalisisRQ.ExportToXls(Nombre)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file in the program associated with .xls.
        Process.Start(Nombre)
    End Sub

End Class
