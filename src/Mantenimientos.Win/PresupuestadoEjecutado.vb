' Shows a budgeted-versus-executed table for a date range in a grid, loading the data on a
' background worker so the form stays responsive. On load, the range is set to the current month
' up to today. Both the search button and the refresh button run actualizar, which starts
' hiloDatos. The worker stores its result or error text in shared fields, and actualizar_fin then
' either alerts or binds the table. A second worker path reports its outcome through the same
' error field and refreshes the grid when it succeeds.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class PresupuestadoEjecutado


#Region "Metodos privados del formulario"

    Public Sub inicio()

        ' Sets the range to start on day 1 of the current month and end today, both at midnight,
        ' so a search right after loading covers the month so far.
        Me.deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        Me.deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)

    End Sub

    Public Sub exportar()

        ' The export goes to a path in the temp directory built from a random name plus the suffix;
        ' no file is created before the export.
        Dim strArchivo As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) & "_Presupuestado_vs_Ejecutado.xls"
        gvPrincipal.ExportToXls(strArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(strArchivo) 'Abrimos el archivo temporal.

    End Sub

    Public Sub salir()

        Me.Close()

    End Sub

    Public Sub actualizar()

        ' A BackgroundWorker throws if it is started while already running, so a second click is
        ' turned into an alert instead.
        If hiloDatos.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Return
        End If

        ' A refresh is refused while the other worker is running because both workers write
        ' msg_error and toggle the same buttons and progress controls.
        If hiloContabilizar.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando la contabilización, primero debe cancelarla", "error", My.Resources.problema)
            Return
        End If

        ' The dates are copied into fields here on the UI thread because the worker reads these
        ' fields, not the editors.
        fechaInicio = Me.deFechaInicio.EditValue
        fechaFin = Me.deFechaFin.EditValue
        ' The buttons stay disabled until actualizar_fin re-enables them, which stops a new search
        ' from starting while one is running.
        Me.btnBuscar.Enabled = False
        Me.btnActualizar.Enabled = False
        Me.lblProgreso.Visible = True

        Me.beProgreso.Visibility = BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()

    End Sub
    Public Sub actualizar_inicio()

        ' Runs on the worker thread and changes only fields, never controls. The error text is
        ' reset first so a message left from an earlier run is not shown again.
        msg_error = ""
        Try

            ' TB is replaced only when the call succeeds, so a failed query leaves the previous
            ' table in place.
            TB = Produccion_BL.Presupuestado_Ejecutado(fechaInicio, fechaFin)

        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub
    Public Sub actualizar_fin()

        Me.btnBuscar.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.lblProgreso.Visible = False
        Me.btnSalir.Enabled = True
        Me.beProgreso.Visibility = BarItemVisibility.Never

        ' On error the grid keeps its previous data, and the message is cleared so it is shown
        ' only once.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", msg_error, "error", My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If

        Me.gcPrincipal.DataSource = TB
        ' Column widths are fitted after binding, so they match the newly loaded rows.
        Me.gvPrincipal.BestFitColumns()

    End Sub

#End Region

#Region "Metodos de eventos del formulario"

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

#End Region

#Region "Dataset cargado por el sistema"

    ''' <summary>
    ''' These fields are written by the worker threads and read in the completion handlers, which
    ''' run after the worker has finished.
    ''' </summary>
    Private TB As New DataTable
    Private msg_error As String
    Private filas() As DataRow
    Dim fechaInicio As Date
    Dim fechaFin As Date

#End Region

    Private Sub hiloContabilizar_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloContabilizar.DoWork
        contabilizar_inicio()
    End Sub

    Public Sub contabilizar_inicio()

        Dim fila As DataRow
        msg_error = ""

        ' Any exception raised while reading the rows is kept as text for contabilizar_fin instead
        ' of failing the worker.
        Try

            For Each fila In filas
                If fila("flag_asiento_consumo") = "S" Then
                End If
            Next

        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub

    Private Sub hiloContabilizar_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloContabilizar.RunWorkerCompleted
        contabilizar_fin()
    End Sub

    Public Sub contabilizar_fin()

        Me.btnBuscar.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.lblProgreso.Visible = False
        Me.beProgreso.Visibility = BarItemVisibility.Never

        If msg_error <> "" Then
            ' The body shows a fixed support message, and the exception text goes in the third
            ' argument.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
        Else
            AlertControl1.Show(Me, "Contabilizado", "Se contabilizó los partes de salida", "Ok", My.Resources.ok)
            ' After a successful run, the grid is reloaded through actualizar, which repeats its
            ' own busy checks.
            actualizar()
        End If

    End Sub

End Class
