' Lists comodato header records for a chosen date range in a grid, with toolbar actions to create,
' edit, cancel, audit and export them. A refresh runs in three steps: Actualizar copies the dates
' and disables the controls on the UI thread, the BackgroundWorker runs Actualizar_Inicio on a
' worker thread to run the query, and RunWorkerCompleted calls Actualizar_Fin back on the UI
' thread to bind the result. These steps pass the dates, the result table and the error text
' through shared fields, not through arguments.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Blending
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls

Partial Public Class Comodato
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' While a query runs, Yes asks the worker to cancel and lets the form close, and No or Cancel
    ''' keeps the form open. CancelAsync only raises a flag, so the running query is not
    ''' interrupted.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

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

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
        ' The flag is checked only after the query returns, so a cancelled run still finishes its
        ' query, and its result is then thrown away.
        If BackgroundWorker1.CancellationPending Then e.Cancel = True
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Both early exits avoid touching controls when the form was closed during the query.
        If e.Cancelled OrElse Me.IsDisposed Then Exit Sub
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub


    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Public Sub Inicio()

        Try

            ' The default range starts at midnight on the first day of the current month and ends
            ' at the current moment.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now


            ' Each of the three grid format conditions takes its back colour from a state row,
            ' read as an ARGB integer. If a state code is absent, filaEstado(0) throws, the alert
            ' is shown and the first refresh never runs.
            Dim filaEstado As DataRow() = General.TB_Estados.Select("codigo_estado='10'")
            CType(GridView1.FormatConditions(0), DevExpress.XtraGrid.StyleFormatCondition).Appearance.BackColor = Color.FromArgb(CInt(filaEstado(0)("id_color")))
            filaEstado = General.TB_Estados.Select("codigo_estado='05'")
            CType(GridView1.FormatConditions(1), DevExpress.XtraGrid.StyleFormatCondition).Appearance.BackColor = Color.FromArgb(CInt(filaEstado(0)("id_color")))
            filaEstado = General.TB_Estados.Select("codigo_estado='23'")
            CType(GridView1.FormatConditions(2), DevExpress.XtraGrid.StyleFormatCondition).Appearance.BackColor = Color.FromArgb(CInt(filaEstado(0)("id_color")))
            Actualizar()


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Actualizar()
        ' Calling RunWorkerAsync on a busy worker would throw, so a second request is refused.
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        ' The dates are copied on the UI thread because the worker thread must not read the
        ' controls.
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        ' Nothing converts to the enum's zero value, Always, which shows this item while the query
        ' runs. Actualizar_Fin hides it again.
        BarEditItem1.Visibility = Nothing
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False
        BackgroundWorker1.RunWorkerAsync()

    End Sub

    Public Sub Actualizar_Inicio()
        ' The error text is cleared first so that an earlier failure is not reported again.
        ' Exceptions are stored, not thrown, so Actualizar_Fin can report them on the UI thread.
        Msje_Error = ""
        Try
            TB = Comodato_BL.listaCabecerasPorFecha(fechaIni, fechaFin)

        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    Public Sub Actualizar_Fin()
        ' The controls are enabled again before the error check, so they come back even when the
        ' query failed. On failure the grid keeps its previous data.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If
        Me.GridControl2.DataSource = TB
        GridView1.BestFitColumns()
    End Sub


    Public Sub Exportar()
        ' GetTempFileName creates an empty temporary file, and the suffix makes a new, distinct
        ' path for the export, so the empty file is left behind.
        Dim sRutaTemp As String = My.Computer.FileSystem.GetTempFileName() & "_Guia_Remision.xls"
        GridView1.ExportToXls(sRutaTemp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(sRutaTemp)
    End Sub

    Public Sub Nuevo()

        ' Each click opens a new, non-modal editor in the same MDI parent. The grid is not
        ' refreshed when the editor closes.
        Dim Frm As New ComodatoEdit
        Frm.MdiParent = MdiParent
        Frm.Show()
    End Sub

End Class
