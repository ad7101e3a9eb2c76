' Opens a warehouse's initial balances for a chosen year and date, running the calculation on a
' background worker. Procesar copies the year, warehouse and date into fields, asks for
' confirmation, then starts the worker. DoWork calls Procesar_Inicio, which runs
' SaldosIniciales_BL.Calcular away from the UI thread. RunWorkerCompleted calls Procesar_Fin,
' which reports the stored result or error. The fields are the only state shared with the worker,
' so they are filled before RunWorkerAsync. Changing the year resets the date to January 1 of that
' year, and each date change rechecks whether the period is locked.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class AperturarSaldosIniciales
    ''' <summary>
    ''' Holds the result of Calcular; Procesar_Fin reads it only when Msje_Error is empty.
    ''' </summary>
    Dim Saldos_Iniciales As Boolean
    Dim Codigo_Almacen As String
    ''' <summary>
    ''' Empty means the calculation raised no exception; the worker sets it and the completion
    ''' handler reads it.
    ''' </summary>
    Dim Msje_Error As String
    Dim Anio As Integer
    Dim Fecha As Date
    ''' <summary>
    ''' While the worker runs, Yes requests cancellation and lets the form close, while No or Cancel
    ''' keep it open; when the worker is idle, closing is not intercepted.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Apertura de Saldos Iniciales?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnImportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProcesar.ItemClick
        Procesar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Procesar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Completion can arrive after the form has closed, for example after cancelling on close,
        ' so UI updates are skipped then.
        If Me.IsDisposed OrElse Me.Disposing Then Return
        Procesar_Fin()
    End Sub

    Private Sub Tran_Saldos_Iniciales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()

    End Sub

    Private Sub btnMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Sub ValidaUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Inicio()
        ValidaUsuario()
        Try
            spAnio.EditValue = Now.Year
            cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
            ' The default date is January 1 of the current year, passed to the date editor as
            ' text.
            deFecha.EditValue = "01/01/" & Now.Year
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub ValidaPeriodo()
        ' A locked period disables processing until a date in an open period is chosen.
        If Util.validaPeriodoDia(CDate(deFecha.EditValue)) Then
            AlertControl1.Show(Me, "Denegado", "El periodo se encuentra bloqueado, favor de coordinar con el Jefe del área.", "", My.Resources.warning)
            btnProcesar.Enabled = False
        Else
            btnProcesar.Enabled = True
        End If
    End Sub
    Sub Procesar()
        ' With no warehouse selected, the code "00" is passed to the calculation.
        If cbAlmacen.EditValue = Nothing Then
            Codigo_Almacen = "00"
        Else
            Codigo_Almacen = cbAlmacen.EditValue
        End If
        ' Values are read from the controls here on the UI thread, so the worker uses only fields.
        Anio = spAnio.EditValue
        Fecha = deFecha.EditValue

        Dim Msg As New Mensaje_Confirmacion
        Msg.Titulo = "Aperturar los Saldos Iniciales"
        Msg.Mensaje = "¿Esta seguro que desea Aperturar los Saldos Iniciales?"
        Msg.ShowDialog()
        ' Work starts only if the dialog sets Tag to "1" and Respuesta to true; disabling the
        ' button keeps RunWorkerAsync from being called while the worker is busy.
        If Msg.Tag = "1" Then
            If Msg.Respuesta Then
                btnProcesar.Enabled = False
                MarqueeProgressBarControl1.Visible = True
                BackgroundWorker1.RunWorkerAsync()
            End If
        End If


    End Sub
    Sub Procesar_Inicio()

        Msje_Error = ""
        Try
            ' Runs on the worker thread; an exception is kept as text because this thread cannot
            ' show alerts.
            Saldos_Iniciales = SaldosIniciales_BL.Calcular(Anio, Codigo_Almacen, Fecha.Date)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try

    End Sub
    Sub Procesar_Fin()
        btnProcesar.Enabled = True
        MarqueeProgressBarControl1.Visible = False

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            If Saldos_Iniciales Then
                AlertControl1.Show(Me, "Saldos Iniciales", "Se termino el Proceso con exito", "Ok", My.Resources.ok)
                ' The button was re-enabled above, so only an error or a failed result leaves it
                ' available for another run.
                btnProcesar.Enabled = False
            Else
                AlertControl1.Show(Me, "Error", "No se termino el Proceso con exito", "error", My.Resources.problema)
            End If
        End If

    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    Private Sub spAnio_EditValueChanged(sender As Object, e As EventArgs) Handles spAnio.EditValueChanged
        ' For example, year 2024 sets the date to "01/01/2024", which fires the date handler and
        ' rechecks the period.
        deFecha.EditValue = "01/01/" & spAnio.EditValue
    End Sub

    Private Sub deFecha_EditValueChanged(sender As Object, e As EventArgs) Handles deFecha.EditValueChanged
        ' The period check is skipped while the form is still initializing.
        If Not Me.IsInitializing Then
            ValidaPeriodo()
        End If
    End Sub
End Class
