' Lists approved requirements in two DevExpress grids, one for those still awaiting reception and
' one for those already received, and opens an edit form in reception mode for the chosen one.
' Loading runs Inicio, which applies permissions, date defaults, state colours and column
' visibility, then calls Actualizar. Actualizar copies the dates and filters into fields and
' starts BackgroundWorker1, whose DoWork (Actualizar_Inicio) fills the two tables off the UI
' thread. RunWorkerCompleted (Actualizar_Fin) binds those tables or shows the captured error. Only
' one query can run at a time, and closing the form while it runs needs a confirmation.
Imports System.Configuration
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Public Class Tran_Requerimiento_Kardex_Recepcion

    ''' <summary>
    ''' Filled on the worker thread by Actualizar_Inicio and bound to GridControl1 only in
    ''' Actualizar_Fin, on the UI thread.
    ''' </summary>
    Private TB_Pendiente As New DataTable
    ''' <summary>
    ''' Same handoff as TB_Pendiente, bound to GridControl2.
    ''' </summary>
    Private TB_Historico As New DataTable
    ''' <summary>
    ''' Set to empty at the start of each query and to the exception message if it fails, so
    ''' Actualizar_Fin can tell success from failure.
    ''' </summary>
    Private Msje_Error As String
    ''' <summary>
    ''' SQL condition fragments, set on the UI thread before the worker starts and then read by it.
    ''' </summary>
    Private Filtro_Pendiente As String
    Private Filtro_Historico As String
    ''' <summary>
    ''' Copies of the date editors, taken on the UI thread so the worker never reads controls.
    ''' </summary>
    Private fechaIni As Date
    Private fechaFin As Date

#Region "Formulario"

    ''' <summary>
    ''' Only a Yes answer cancels the running query and lets the form close. No and Cancel both keep
    ''' it open. Without a running query the form closes with no prompt.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = DialogResult.Yes Then
                ' CancelAsync only raises CancellationPending, which Actualizar_Inicio checks
                ' between its two queries, so a query already in progress still finishes.
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecepcionar.ItemClick
        Recepcionar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Recepcionar()

    End Sub

    Private Sub GridControl2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl2.DoubleClick
        Recepcionar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

#End Region

#Region "Progress Bar"

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The form may have been closed while the query was still running, and its controls must
        ' not be touched after disposal.
        If Me.IsDisposed Then Return
        Actualizar_Fin()
    End Sub

#End Region

#Region "Controles"

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

#End Region

#Region "Funciones"

    Public Sub Valida_Usuario()
        Try
            ' Each button gets 0 when the user has the access type and 1 otherwise. Recepcionar
            ' later treats 0 as the granted state.
            btnRecepcionar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Cotizaciones, Definiciones.eTipoAcceso.Modificar), 0, 1)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Cotizaciones, Definiciones.eTipoAcceso.Exportar), 0, 1)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Cotizaciones, Definiciones.eTipoAcceso.Auditoria), 0, 1)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Exportar()

        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then

            ' GetTempFileName creates a unique temp file, and the suffix is appended to that name,
            ' so each export goes to a new file next to it.
            Dim File_Name_XLS As String = My.Computer.FileSystem.GetTempFileName + "_Recepcion_Requerimientos_Pendientes.xls"
            GridView1.ExportToXls(File_Name_XLS)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            ' Opens the exported file with whatever program Windows associates with .xls.
            System.Diagnostics.Process.Start(File_Name_XLS)


        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then

            Dim File_Name_XLS As String = My.Computer.FileSystem.GetTempFileName + "_Recepcion_Requerimientos_Historicos.xls"
            GridView2.ExportToXls(File_Name_XLS)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(File_Name_XLS)

        End If

    End Sub

    Public Sub Inicio()

        Try
            Valida_Usuario()

            ' The start date defaults to the first day of the current month, e.g. any day in a
            ' month gives day 1 of that month.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)

            ' Uses whichever is later, today or the date from Obtener_Fecha. If Obtener_Fecha
            ' returns yesterday, Now is used; if it returns tomorrow, that date is used.
            deFechaFin.EditValue = IIf(Requerimiento_Kardex_BL.Obtener_Fecha.Date < Now.Date, Now, Requerimiento_Kardex_BL.Obtener_Fecha.Date)

            ' Each state row's id_color becomes the background of one format condition, by index.
            ' Both grids must define conditions 0 to 5 in this same order. If a state code has no
            ' row, row(0) throws, the Catch shows the alert, and the initial Actualizar is
            ' skipped.
            Dim row_Pendiente As DataRow() = General.TB_Estados.Select("codigo_estado='09'")
            GridView1.FormatConditions(0).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(row_Pendiente(0).Item("id_color")))
            GridView2.FormatConditions(0).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(row_Pendiente(0).Item("id_color")))

            Dim row_Parcial As DataRow() = General.TB_Estados.Select("codigo_estado='25'")
            GridView1.FormatConditions(1).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(row_Parcial(0).Item("id_color")))
            GridView2.FormatConditions(1).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(row_Parcial(0).Item("id_color")))

            Dim row_parcialmente_comprada As DataRow() = General.TB_Estados.Select("codigo_estado='10'")
            GridView1.FormatConditions(2).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(row_parcialmente_comprada(0).Item("id_color")))
            GridView2.FormatConditions(2).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(row_parcialmente_comprada(0).Item("id_color")))

            Dim row_parcialmente_atendida As DataRow() = General.TB_Estados.Select("codigo_estado='26'")
            GridView1.FormatConditions(3).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(row_parcialmente_atendida(0).Item("id_color")))
            GridView2.FormatConditions(3).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(row_parcialmente_atendida(0).Item("id_color")))

            Dim row_Anulado As DataRow() = General.TB_Estados.Select("codigo_estado='05'")
            GridView1.FormatConditions(4).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(row_Anulado(0).Item("id_color")))
            GridView2.FormatConditions(4).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(row_Anulado(0).Item("id_color")))

            Dim row_Cerrado As DataRow() = General.TB_Estados.Select("codigo_estado='06'")
            GridView1.FormatConditions(5).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(row_Cerrado(0).Item("id_color")))
            GridView2.FormatConditions(5).Appearance.BackColor = System.Drawing.Color.FromArgb(CInt(row_Cerrado(0).Item("id_color")))

            ' A missing key or any value other than "S" hides the project column in both grids.
            If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                colProyecto_P.Visible = True
                colProyecto_H.Visible = True
            Else
                colProyecto_P.Visible = False
                colProyecto_H.Visible = False
            End If

            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub Recepcionar()

        ' Does nothing when the reception button was hidden by Valida_Usuario, so double-clicking
        ' a grid is bound by the same permission.
        If btnRecepcionar.Visibility = 0 Then
            If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                ' The focused row's id must be positive before a form is opened.
                If GridView1.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                    ' Both tabs use the same tag for a given requirement, so a requirement already
                    ' open from either tab gets focus instead of a second window. This needs the
                    ' form to be an MDI child.
                    For Each ChildForm As Form In Me.MdiParent.MdiChildren
                        If ChildForm.Tag = "REQUERIMIENTO-KARDEX-RECEPCION-" & GridView1.GetFocusedRowCellValue("idrequerimiento") Then
                            ChildForm.Focus()
                            Return
                        End If
                    Next

                    Dim frm As New Tran_Requerimiento_Kardex_Edit
                    frm.Id_Registro = GridView1.GetFocusedRowCellValue("idrequerimiento")
                    ' Puts the edit form into reception mode rather than plain editing.
                    frm.Flag_Recepcion = True
                    frm.Tag = "REQUERIMIENTO-KARDEX-RECEPCION-" & GridView1.GetFocusedRowCellValue("idrequerimiento")
                    frm.MdiParent = Me.MdiParent
                    frm.Show()

                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)

                End If
            ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
                ' Same steps as the pending tab, reading the historic grid's focused row.
                If GridView2.GetFocusedRowCellValue("idrequerimiento") > 0 Then

                    For Each ChildForm As Form In Me.MdiParent.MdiChildren
                        If ChildForm.Tag = "REQUERIMIENTO-KARDEX-RECEPCION-" & GridView2.GetFocusedRowCellValue("idrequerimiento") Then
                            ChildForm.Focus()
                            Return
                        End If
                    Next

                    Dim frm As New Tran_Requerimiento_Kardex_Edit
                    frm.Id_Registro = GridView2.GetFocusedRowCellValue("idrequerimiento")
                    frm.Flag_Recepcion = True
                    frm.Tag = "REQUERIMIENTO-KARDEX-RECEPCION-" & GridView2.GetFocusedRowCellValue("idrequerimiento")
                    frm.MdiParent = Me.MdiParent
                    frm.Show()
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)

                End If
            End If
        End If

    End Sub

    Public Sub Actualizar()

        ' Refuses to start a second query while one runs, because both would share the same fields
        ' and tables.
        If Me.BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Return
        End If

        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue

        ' Pending requires the requirement and approval flags set to 'S', the received flag not
        ' 'S', and state other than '05'. Null flags count as 'N'.
        Filtro_Pendiente = "ISNULL(f.flag_requerimiento,'N')='S' AND ISNULL(a.flag_aprobado,'N')='S' AND ISNULL(a.flag_recepcionado,'N')<>'S' AND a.codigo_estado<>'05'"
        ' Historic differs by requiring the received flag to be 'S' and excluding rows whose
        ' rejected flag is 'S'. Only this query uses the date range.
        Filtro_Historico = "ISNULL(f.flag_requerimiento,'N')='S' AND ISNULL(a.flag_aprobado,'N')='S' AND ISNULL(a.flag_recepcionado,'N')='S' AND ISNULL(a.flag_rechazado,'N')<>'S' AND a.codigo_estado<>'05'"

        ' Shows the progress item and disables the actions that would start another query or act
        ' on stale rows. Actualizar_Fin undoes this.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnRecepcionar.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False
        Me.BackgroundWorker1.RunWorkerAsync()

    End Sub

    Public Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            ' Runs on the worker thread. Nothing is passed for both dates, so the pending list is
            ' not limited by the date editors.
            TB_Pendiente = Requerimiento_Kardex_BL.Listar_Todos_Cabecera(Nothing, Nothing, Filtro_Pendiente)
            ' If cancellation was requested after the first query, the second is skipped and
            ' TB_Historico keeps the table from the previous run.
            If BackgroundWorker1.CancellationPending Then Return
            TB_Historico = Requerimiento_Kardex_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, Filtro_Historico)
        Catch ex As Exception
            ' The exception is captured rather than rethrown so the UI thread can report it in
            ' Actualizar_Fin.
            Msje_Error = ex.Message
        End Try
    End Sub

    Public Sub Actualizar_Fin()
        ' The controls are restored before the error check, so the form stays usable after a
        ' failed query.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnRecepcionar.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        ' On error the grids keep their previous data sources.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Return
        End If
        GridControl1.DataSource = TB_Pendiente
        ' Column widths are fitted after each rebind so new values are not cut off.
        GridView1.BestFitColumns()
        GridControl2.DataSource = TB_Historico
        GridView2.BestFitColumns()
    End Sub


    ''' <summary>
    ''' Unlike Recepcionar, this has no permission check here and relies on btnAuditoria being
    ''' hidden by Valida_Usuario.
    ''' </summary>
    Public Sub Auditoria()

        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then

            ' A positive idrequerimiento on the focused row is checked, but the audit viewer
            ' receives that row's idauditoria.
            If GridView1.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                Dim frm As New Ver_Auditoria
                frm.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
                frm.ShowDialog()
                ' The dialog is modal, so the lists are refreshed only after it closes. If a query
                ' is still running, Actualizar just shows its busy alert.
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)

            End If
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            ' Same steps for the historic grid.
            If GridView2.GetFocusedRowCellValue("idrequerimiento") > 0 Then
                Dim frm As New Ver_Auditoria
                frm.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
                frm.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)

            End If
        End If

    End Sub

#End Region

End Class
