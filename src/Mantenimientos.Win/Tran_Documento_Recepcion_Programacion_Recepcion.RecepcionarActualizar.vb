' Lists reception schedules in two grids, pending on the first tab and historic on the second, and
' lets the user open, export or audit the focused one. Loading runs Inicio, which applies
' permissions, the date range, status colours and project columns, then calls Actualizar.
' Actualizar copies the dates and two SQL filter strings into shared fields on the UI thread and
' starts BackgroundWorker1. The worker's Actualizar_Inicio fills TB_Pendiente, TB_Historico and
' Msje_Error from those fields, and Actualizar_Fin binds the results and re-enables the buttons
' once the worker completes.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.ComponentModel
Imports System.Configuration

Partial Public Class Tran_Documento_Recepcion_Programacion_Recepcion
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Formulario"

    ''' <summary>
    ''' While a query runs, answering Yes requests cancellation and lets the form close; No or
    ''' Cancel keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Inicio ends by calling Actualizar, so opening the form starts the first query.
    ''' </summary>
    Private Sub Con_ListaVentas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

#End Region


#Region "Botones"

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnRecepcionar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionar.ItemClick
        Recepcionar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

#End Region

#Region "Grids"

    ''' <summary>
    ''' Both grids call Recepcionar, which picks the grid from the selected tab rather than from the
    ''' grid that was clicked.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As System.EventArgs) Handles GridControl1.DoubleClick
        Recepcionar()
    End Sub

    Private Sub GridControl2_DoubleClick(sender As Object, e As System.EventArgs) Handles GridControl2.DoubleClick
        Recepcionar()
    End Sub

#End Region

#Region "BackGroundWorker"

    ''' <summary>
    ''' Runs on the worker thread and works only with fields, which is why Actualizar copies the
    ''' dates and filters out of the controls before starting the worker.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Completion can arrive after the form closed during a query; returning here keeps
        ' Actualizar_Fin from touching disposed controls.
        If Me.IsDisposed Then Exit Sub
        Actualizar_Fin()
    End Sub

#End Region

#Region "Procedimientos Privados"

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

#End Region

#Region "Procedimientos Publicos"

    ''' <summary>
    ''' Each button is visible only when UsuarioBL grants the matching access type for this program.
    ''' Recepcionar checks btnRecepcionar's visibility, so hiding that button also stops grid
    ''' double-clicks from opening records.
    ''' </summary>
    Public Sub Valida_Usuario()
        Try
            Me.btnRecepcionar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.RecepcionProgramacionDocumentos, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Escribir), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            Me.btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.RecepcionProgramacionDocumentos, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Exportar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            Me.btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(TelviZo.BusinessEntities.General.ePrograma.RecepcionProgramacionDocumentos, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Auditar), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Inicio()
        Try
            Valida_Usuario()

            ' The range starts on the first day of the current month, e.g. a run on the 17th
            ' starts on the 1st.
            deFechaInicio.EditValue = New DateTime(Now.Year, Now.Month, 1)
            ' The end date is the later of today and the date from Obtener_Fecha: an earlier
            ' returned date gives Now, time included, while a later one gives that date at
            ' midnight.
            deFechaFin.EditValue = IIf(Documento_Recepcion_Programacion_BL.Obtener_Fecha.Date < Now.Date, Now, Documento_Recepcion_Programacion_BL.Obtener_Fecha.Date)

            ' Format conditions 0 to 3 of both views take the id_color of the four status codes in
            ' this order, so the order must match the conditions defined on the views. A code
            ' missing from TB_Estados makes the (0) index throw, the Catch shows the alert, and
            ' Actualizar is skipped.
            Dim aTB_Estados As DataRow() = General.TB_Estados.Select("codigo_estado='09'")
            Me.BandedGridView1.FormatConditions(0).Appearance.BackColor = Color.FromArgb(aTB_Estados(0)("id_color"))
            Me.BandedGridView2.FormatConditions(0).Appearance.BackColor = Color.FromArgb(aTB_Estados(0)("id_color"))

            aTB_Estados = General.TB_Estados.Select("codigo_estado='25'")
            Me.BandedGridView1.FormatConditions(1).Appearance.BackColor = Color.FromArgb(aTB_Estados(0)("id_color"))
            Me.BandedGridView2.FormatConditions(1).Appearance.BackColor = Color.FromArgb(aTB_Estados(0)("id_color"))

            aTB_Estados = General.TB_Estados.Select("codigo_estado='24'")
            Me.BandedGridView1.FormatConditions(2).Appearance.BackColor = Color.FromArgb(aTB_Estados(0)("id_color"))
            Me.BandedGridView2.FormatConditions(2).Appearance.BackColor = Color.FromArgb(aTB_Estados(0)("id_color"))

            aTB_Estados = General.TB_Estados.Select("codigo_estado='05'")
            Me.BandedGridView1.FormatConditions(3).Appearance.BackColor = Color.FromArgb(aTB_Estados(0)("id_color"))
            Me.BandedGridView2.FormatConditions(3).Appearance.BackColor = Color.FromArgb(aTB_Estados(0)("id_color"))

            ' The project columns appear only when the setting is exactly "S"; a missing key
            ' compares unequal, so they stay hidden.
            If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                Me.colProyecto_P.Visible = True
                Me.colProyecto_H.Visible = True
            Else
                Me.colProyecto_P.Visible = False
                Me.colProyecto_H.Visible = False
            End If

            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Exports only the view on the selected tab; with any other tab selected nothing happens. The
    ''' file name is a fresh temp file path with a suffix appended, so each export writes a new .xls
    ''' beside that temp file before opening it with the associated program.
    ''' </summary>
    Public Sub Exportar()

        If XtraTabControl1.SelectedTabPage Is Me.XtraTabPage1 Then
            Dim sArchivo As String = My.Computer.FileSystem.GetTempFileName + "_Recepcion_Documentos_Pendientes_Programados.xls"
            BandedGridView1.ExportToXls(sArchivo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            Diagnostics.Process.Start(sArchivo)
        ElseIf XtraTabControl1.SelectedTabPage Is Me.XtraTabPage2 Then
            Dim sArchivo As String = My.Computer.FileSystem.GetTempFileName + "_Recepcion_Documentos_Historicos_Programados.xls"
            BandedGridView2.ExportToXls(sArchivo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            Diagnostics.Process.Start(sArchivo)
        End If

    End Sub

    Public Sub Recepcionar()
        ' Requires both permission (visible) and no running query (Actualizar disables the button
        ' until Actualizar_Fin).
        If Me.btnRecepcionar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always AndAlso Me.btnRecepcionar.Enabled Then
            If XtraTabControl1.SelectedTabPage Is Me.XtraTabPage1 Then
                ' With no focused row the value is Nothing, which does not compare above zero, so
                ' the alert is shown instead.
                If BandedGridView1.GetFocusedRowCellValue("codigo_programacion") > 0 Then

                    Dim iForm As Form
                    ' Another MDI child whose Tag matches the one built below for this id (e.g.
                    ' the prefix followed by 42) is focused instead, so each schedule has at most
                    ' one reception window. The form must be an MDI child for MdiParent to be
                    ' usable.
                    For Each iForm In Me.MdiParent.MdiChildren
                        If iForm.Tag = "PROGRAMACION-DOCUMENTOS-RECEPCION-" & BandedGridView1.GetFocusedRowCellValue("codigo_programacion") Then
                            iForm.Focus()
                            Exit Sub
                        End If
                    Next

                    Dim frm As New Tran_Documento_Recepcion_Programacion_Edit
                    frm.Id_Registro = CInt(BandedGridView1.GetFocusedRowCellValue("codigo_programacion"))
                    frm.Flag_Recepcion = True
                    ' This Tag is what the search loop above matches on later calls.
                    frm.Tag = "PROGRAMACION-DOCUMENTOS-RECEPCION-" & BandedGridView1.GetFocusedRowCellValue("codigo_programacion")
                    frm.MdiParent = Me.MdiParent
                    frm.Show()
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            ElseIf XtraTabControl1.SelectedTabPage Is Me.XtraTabPage2 Then
                ' Same flow as the pending tab, using the historic grid's focused row.
                If BandedGridView2.GetFocusedRowCellValue("codigo_programacion") > 0 Then
                    Dim iForm As Form
                    For Each iForm In Me.MdiParent.MdiChildren
                        If iForm.Tag = "PROGRAMACION-DOCUMENTOS-RECEPCION-" & BandedGridView2.GetFocusedRowCellValue("codigo_programacion") Then
                            iForm.Focus()
                            Exit Sub
                        End If
                    Next
                    Dim frm As New Tran_Documento_Recepcion_Programacion_Edit
                    frm.Id_Registro = CInt(BandedGridView2.GetFocusedRowCellValue("codigo_programacion"))
                    frm.Flag_Recepcion = True
                    frm.Tag = "PROGRAMACION-DOCUMENTOS-RECEPCION-" & BandedGridView2.GetFocusedRowCellValue("codigo_programacion")
                    frm.MdiParent = Me.MdiParent
                    frm.Show()
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Public Sub Actualizar()

        ' Only one query runs at a time; a second request while busy only shows the alert.
        If Not BackgroundWorker1.IsBusy = True Then
            'Cargamos las fechas
            fechaIni = Me.deFechaInicio.EditValue
            fechaFin = Me.deFechaFin.EditValue

            ' A schedule is pending when it is sent and approved, not in status '05', and its
            ' count of reception headers for the configured company differs from its count of
            ' processed headers, e.g. 3 headers with 2 processed.
            Filtro_Pendiente = "ISNULL(a.flag_enviado,'N')='S' AND ISNULL(a.flag_aprobado,'N')='S' AND a.codigo_estado<>'05' AND (SELECT COUNT(d.codigo_recepcion) FROM documentos_recepcion_cabecera d WHERE a.codigo_programacion=d.codigo_programacion AND d.idempresa='" & ConfigurationManager.AppSettings("idempresa") & "')<>(SELECT COUNT(e.codigo_recepcion) FROM documentos_recepcion_cabecera e WHERE e.flag_procesado='S' AND a.codigo_programacion=e.codigo_programacion AND e.idempresa='" & ConfigurationManager.AppSettings("idempresa") & "')"
            ' The historic filter requires the two counts to be equal, e.g. 3 of 3 processed,
            ' which includes schedules with no headers at all (0 equals 0). It has no status
            ' check, so a '05' schedule with unequal counts appears in neither grid.
            Filtro_Historico = "ISNULL(a.flag_enviado,'N')='S' AND ISNULL(a.flag_aprobado,'N')='S' AND (SELECT COUNT(d.codigo_recepcion) FROM documentos_recepcion_cabecera d WHERE a.codigo_programacion=d.codigo_programacion AND d.idempresa='" & ConfigurationManager.AppSettings("idempresa") & "')=(SELECT COUNT(e.codigo_recepcion) FROM documentos_recepcion_cabecera e WHERE e.flag_procesado='S' AND a.codigo_programacion=e.codigo_programacion AND e.idempresa='" & ConfigurationManager.AppSettings("idempresa") & "')"

            ' Shows the progress item and disables the buttons that would query or open records;
            ' Actualizar_Fin reverses each change.
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Me.btnRecepcionar.Enabled = False
            Me.btnActualizar.Enabled = False
            Me.btnBuscar.Enabled = False
            Me.btnAuditoria.Enabled = False


            BackgroundWorker1.RunWorkerAsync()
        Else
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        End If

    End Sub

    Public Sub Actualizar_Inicio()
        'Consulta
        Msje_Error = ""

        Try
            'Estos demoran
            TB_Pendiente = Documento_Recepcion_Programacion_BL.Listar_Todos(Nothing, Nothing, Filtro_Pendiente)
            TB_Historico = Documento_Recepcion_Programacion_BL.Listar_Todos(fechaIni, fechaFin, Filtro_Historico)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the worker finishes and re-enables the buttons whether or not
    ''' the query failed.
    ''' </summary>
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnRecepcionar.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.btnBuscar.Enabled = True
        Me.btnAuditoria.Enabled = True


        ' On error the grids are not rebound, so they keep the rows from the previous successful
        ' query.
        If Not Msje_Error = "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            Me.GridControl1.DataSource = TB_Pendiente
            Me.BandedGridView1.BestFitColumns()

            Me.GridControl2.DataSource = TB_Historico
            Me.BandedGridView2.BestFitColumns()
        End If
    End Sub

    ''' <summary>
    ''' Gated on the focused codigo_programacion but opens the audit viewer with that row's
    ''' idauditoria, modally; after it closes the grids are refreshed through Actualizar.
    ''' </summary>
    Public Sub Auditoria()
        If Me.XtraTabControl1.SelectedTabPage Is Me.XtraTabPage1 Then
            If BandedGridView1.GetFocusedRowCellValue("codigo_programacion") > 0 Then
                Dim frm As New Ver_Auditoria
                frm.Id_Registro = CInt(BandedGridView1.GetFocusedRowCellValue("idauditoria"))
                frm.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        ElseIf Me.XtraTabControl1.SelectedTabPage Is Me.XtraTabPage2 Then
            If BandedGridView2.GetFocusedRowCellValue("codigo_programacion") > 0 Then
                Dim frm As New Ver_Auditoria
                frm.Id_Registro = CInt(BandedGridView2.GetFocusedRowCellValue("idauditoria"))
                frm.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

#End Region


End Class
