' Lists header records for a date range, running the query on a background worker so the form
' stays responsive. Actualizar captures the dates, locks the toolbar and starts the worker, whose
' DoWork handler calls Actualizar_Inicio to fill TB or Msje_Error. The completion handler then
' calls Actualizar_Fin, which unlocks the toolbar and either binds TB to the grid or shows the
' error. The fields fechaIni, fechaFin, TB and Msje_Error carry data between the UI thread and the
' worker.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios.util
Partial Public Class ControlActivos
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Controles"

    ''' <summary>
    ''' Answering Yes requests cancellation and lets the form close, while No or Cancel keeps it
    ''' open. CancelAsync only sets a flag, so the running query still finishes.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
                Return
            Else
                e.Cancel = True
            End If
        End If
    End Sub

#End Region

#Region "Funciones"

    Private Sub Con_ListaVentas_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub GridControl2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Anular()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
        ' The flag is checked only after the query returns. Setting e.Cancel marks the run as
        ' cancelled, so the completion handler skips Actualizar_Fin.
        If BackgroundWorker1.CancellationPending Then e.Cancel = True
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' This skips touching controls once the form has closed or the run was cancelled.
        If e.Cancelled OrElse Me.IsDisposed Then Return
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Sub Inicio()
        Try

            ' The default range runs from the first day of the current month to now.
            Me.deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            Me.deFechaFin.EditValue = Now

            ' Each status code's colour from General.TB_Estados goes to the format condition at a
            ' fixed index (0, 1, 2), so the order of those conditions must match. A missing code
            ' makes aEstados(0) throw, the catch shows an alert, and the initial load never runs.
            Dim aEstados() As DataRow = General.TB_Estados.Select("codigo_estado='10'")
            ' ENTIDO LA POSICION DE GridView1.FormatConditions

            Me.GridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(CInt(aEstados(0)("id_color")))
            aEstados = General.TB_Estados.Select("codigo_estado='05'")
            ' ENTIDO LA POSICION DE GridView1.FormatConditions

            Me.GridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(CInt(aEstados(0)("id_color")))
            aEstados = General.TB_Estados.Select("codigo_estado='23'")
            ' ENTIDO LA POSICION DE GridView1.FormatConditions

            Me.GridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(CInt(aEstados(0)("id_color")))
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Sub Actualizar()

        ' Only one query may run at a time.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Return
        End If

        ' The dates are read here on the UI thread because the worker must not touch controls.
        fechaIni = CDate(Me.deFechaInicio.EditValue)
        fechaFin = CDate(Me.deFechaFin.EditValue)

        ' BarEditItem1 is visible only while a query runs. Actualizar_Fin hides it again and
        ' re-enables these buttons.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        btnNuevo.Enabled = False
        btnEditar.Enabled = False

        btnAnular.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False

        'Miestras que el trabajador este corriendo...
        BackgroundWorker1.RunWorkerAsync()

    End Sub

    Sub Actualizar_Inicio()
        ' Clearing the message first stops an earlier failure from hiding a later success.
        ' Catching the exception turns a failure into text that Actualizar_Fin checks instead of
        ' e.Error.
        Msje_Error = ""
        Try
            TB = Comodato_BL.listaCabecerasPorFecha(fechaIni, fechaFin)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try

    End Sub

    Sub Actualizar_Fin()

        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True

        ' On error the grid keeps its previous data source.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Return
        Else
            Me.GridControl2.DataSource = TB
            Me.GridView1.BestFitColumns()
        End If

    End Sub

    Sub Exportar()
        Dim NombreArchivoXls As String
        ' GetTempFileName creates an empty temp file, and the suffix makes a new path ending in
        ' .xls. Process.Start can then open it with the program associated with that extension.
        NombreArchivoXls = My.Computer.FileSystem.GetTempFileName + "_Guia_Remision.xls"
        Me.GridView1.ExportToXls(NombreArchivoXls)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(NombreArchivoXls)
    End Sub

    Sub Nuevo()
        ' The editor opens as a sibling MDI child without blocking, so this list is not refreshed
        ' when it closes.
        Dim frm As New ComodatoEdit
        frm.MdiParent = Me.MdiParent
        frm.Show()
    End Sub

#End Region

End Class
