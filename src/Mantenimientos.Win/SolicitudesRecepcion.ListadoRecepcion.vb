' Lists purchase requests in two tabs, those awaiting reception and those already received, and
' lets the user mark pending ones as received, open a received one in an edit form, view its audit
' trail and export the focused grid to Excel. Load runs Inicio, which fills the lookup combos, row
' colours and date range and then calls Actualizar. Actualizar disables the toolbar, unbinds the
' grids and starts BackgroundWorker1. Its DoWork runs Actualizar_Inicio off the UI thread to fill
' TB_Pendiente and TB_Historico, and RunWorkerCompleted calls Actualizar_Fin on the UI thread to
' bind them. Errors pass between the two only through the Msje_Error field.
Imports DevExpress.XtraGrid.Columns
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.ComponentModel
Imports System.Configuration
Imports SPM

Partial Public Class SolicitudesRecepcion
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Closing while a query runs asks first. Both No and Cancel keep the form open, and only Yes
    ''' requests cancellation and lets the close proceed.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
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

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
        ' Cancellation is checked only after Actualizar_Inicio returns, so the queries always run
        ' to the end and the flag only marks the result as cancelled.
        If BackgroundWorker1.CancellationPending Then e.Cancel = True
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' A cancelled run comes only from closing the form, so the results are dropped and the
        ' buttons are left disabled. The IsDisposed check avoids touching controls of a form that
        ' has already closed.
        If e.Cancelled OrElse Me.IsDisposed Then Return
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Public Sub Valida_Usuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Exports only the grid view that has focus on the selected tab, writing it to the temp folder
    ''' and opening it.
    ''' </summary>
    Public Sub Exportar()
        ' The suffix is added to a unique name in the temp folder, so the export is written to
        ' its own file there.
        Dim ArchivoTemp As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString() & "_Recepcion_Solicitudes_Pendientes.xls")

        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            If gvCabecera.IsFocusedView Then
                gvCabecera.ExportToXls(ArchivoTemp)
            Else
                If gvDetalle.IsFocusedView Then
                    gvDetalle.ExportToXls(ArchivoTemp)
                End If
            End If

        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            If gvCabeceraH.IsFocusedView Then
                gvCabeceraH.ExportToXls(ArchivoTemp)
            Else
                If gvDetalleH.IsFocusedView Then
                    gvDetalleH.ExportToXls(ArchivoTemp)
                End If
            End If
        End If

        ' If no view in the selected tab had focus, nothing was written and the method returns
        ' without any message.
        If Not System.IO.File.Exists(ArchivoTemp) Then Return

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever program the shell associates with .xls.
        Process.Start(ArchivoTemp)
    End Sub

    ''' <summary>
    ''' Runs once from Load. Any exception here, including a missing state row below, is caught at
    ''' the end and skips the initial Actualizar, so the grids stay empty.
    ''' </summary>
    Public Sub Inicio()
        Try
            Valida_Usuario()
            tb_um = CType(Unidad_Medida_BL.ListaCB, DataTable)
            tb_estados = Estado_BL.Listar_Todos

            cbUM1.DataSource = tb_um
            cboEstados1.DataSource = tb_estados

            cbUM3.DataSource = tb_um
            cboEstados3.DataSource = tb_estados
            ' The start date is the first day of the current month, so on the 17th it becomes the
            ' 1st of that month.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            ' The end date is the later of today and the date returned by Obtener_Fecha. If that
            ' date falls before today, Now is used. Otherwise the returned date is used.
            deFechaFin.EditValue = IIf(Compra_Solicitud_BL.Obtener_Fecha.Date < Now.Date, Now, Compra_Solicitud_BL.Obtener_Fecha.Date)

            'Color que se le asigna a las diferentes estados de las de solicitudes
            Dim find() As DataRow = tb_estados.Select("codigo_estado='09'") 'pendiente
            ' FormatConditions indexes 0 to 5 of both header views must already exist in this
            ' order. The colour comes from the state row's id_color value read as an ARGB integer.
            ' If Select returns no row, find(0) throws and ends Inicio.
            gvCabecera.FormatConditions(0).Appearance.BackColor = Color.FromArgb(find(0)("id_color"))
            gvCabeceraH.FormatConditions(0).Appearance.BackColor = Color.FromArgb(find(0)("id_color"))

            Dim find_enviados() As DataRow = tb_estados.Select("codigo_estado='25'") 'enviado
            gvCabecera.FormatConditions(1).Appearance.BackColor = Color.FromArgb(find_enviados(0)("id_color"))
            gvCabeceraH.FormatConditions(1).Appearance.BackColor = Color.FromArgb(find_enviados(0)("id_color"))

            Dim find_aprobados() As DataRow = tb_estados.Select("codigo_estado='10'")
            gvCabecera.FormatConditions(2).Appearance.BackColor = Color.FromArgb(find_aprobados(0)("id_color"))
            gvCabeceraH.FormatConditions(2).Appearance.BackColor = Color.FromArgb(find_aprobados(0)("id_color"))

            Dim find_rechazados() As DataRow = tb_estados.Select("codigo_estado='26'")
            gvCabecera.FormatConditions(3).Appearance.BackColor = Color.FromArgb(find_rechazados(0)("id_color"))
            gvCabeceraH.FormatConditions(3).Appearance.BackColor = Color.FromArgb(find_rechazados(0)("id_color"))

            Dim find_anulados() As DataRow = tb_estados.Select("codigo_estado='05'") 'anulado
            gvCabecera.FormatConditions(4).Appearance.BackColor = Color.FromArgb(find_anulados(0)("id_color"))
            gvCabeceraH.FormatConditions(4).Appearance.BackColor = Color.FromArgb(find_anulados(0)("id_color"))

            Dim find_eliminado() As DataRow = tb_estados.Select("codigo_estado='06'") 'eliminado
            gvCabecera.FormatConditions(5).Appearance.BackColor = Color.FromArgb(find_eliminado(0)("id_color"))
            gvCabeceraH.FormatConditions(5).Appearance.BackColor = Color.FromArgb(find_eliminado(0)("id_color"))

            ' The project column shows only when the setting is exactly "S". A missing key gives
            ' Nothing and hides the column.
            If ConfigurationManager.AppSettings("flag_proyectoSC") = "S" Then
                colProyecto.Visible = True
            Else
                colProyecto.Visible = False
            End If
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Recepcionar()

        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then

            ' Concatenating True yields the filter ok='True', which picks the rows the user ticked
            ' in the pending grid.
            Dim filas() As DataRow = TB_Pendiente.Select("ok='" & True & "'")
            For a = 0 To filas.Length - 1
                Dim fila As DataRow = filas(a)
                If CBool(fila("ok")) Then
                    ' Each ticked request is received separately. A False result is skipped
                    ' silently, and only a success raises an alert.
                    Dim bRes As Boolean = Compra_Solicitud_BL.Recepciona(CInt(fila("idsolicitud")), CInt(fila("idauditoria")), "")
                    If bRes Then
                        AlertControl1.Show(Me, "Recepcionado", "Se recepciono la SC : " & fila("documento"), "", My.Resources.accept)
                    End If
                End If
            Next

            TBDetalle = Compra_Solicitud_BL.Listar_Todos_Detalles(0)
            gcDetalle.DataSource = TBDetalle

            ' Reloading moves received requests out of the pending list, because the pending
            ' filter requires flag_recepcionado other than 'S'.
            Actualizar()
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            If gvCabeceraH.GetFocusedRowCellValue("idsolicitud") > 0 Then
                ' Reuses an open MDI child tagged with this request id, so each request gets at
                ' most one reception edit window.
                For Each Ventana As Form In Me.MdiParent.MdiChildren
                    If Ventana.Tag = "SOLICITUD-RECEPCION-" & gvCabeceraH.GetFocusedRowCellValue("idsolicitud") Then
                        Ventana.Focus()
                        Return
                    End If
                Next

                Dim objForm As New Tran_Solicitud_Edit
                objForm.Id_Registro = CInt(gvCabeceraH.GetFocusedRowCellValue("idsolicitud"))
                objForm.Flag_Recepcion = True
                objForm.Tag = "SOLICITUD-RECEPCION-" & gvCabeceraH.GetFocusedRowCellValue("idsolicitud")
                objForm.MdiParent = Me.MdiParent
                objForm.Show()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If

        End If
    End Sub

    ''' <summary>
    ''' The IsBusy guard and the disabled buttons together keep a second query from starting while
    ''' one is running.
    ''' </summary>
    Public Sub Actualizar()

        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Return
        End If

        fechaIni = CDate(deFechaInicio.EditValue)
        fechaFin = CDate(deFechaFin.EditValue)

        ' Both filters require flag_aprobado 'S' and split on flag_recepcionado, so a request can
        ' appear in at most one of the two lists.
        Filtro_Pendiente = "ISNULL(a.flag_aprobado,'N')='S' AND ISNULL(a.flag_recepcionado,'N')<>'S' AND a.codigo_estado ='25' " 'ENVIADO
        Filtro_Historico = "ISNULL(a.flag_aprobado,'N')='S' AND ISNULL(a.flag_recepcionado,'N')='S' AND ISNULL(a.flag_rechazado,'N')<>'S' AND a.codigo_estado<>'05'"  'APROBADO

        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Me.btnRecepcionar.Enabled = False
        Me.btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False

        ' The grids are unbound before the worker builds new tables on another thread. They stay
        ' empty until Actualizar_Fin binds the results.
        Me.gcCabecera.DataSource = Nothing
        Me.gcCabeceraH.DataSource = Nothing
        Me.gcDetalle.DataSource = Nothing
        Me.gcDetalleH.DataSource = Nothing

        Me.gvCabecera.RefreshData()
        Me.gvCabeceraH.RefreshData()
        Me.gvDetalle.RefreshData()
        Me.gvDetalleH.RefreshData()

        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and touches only fields, not controls. Any failure is stored in
    ''' Msje_Error for Actualizar_Fin instead of being raised.
    ''' </summary>
    Public Sub Actualizar_Inicio()
        Msje_Error = ""
        Try
            ' The pending query passes Date.MinValue for both bounds, while the history query
            ' below uses the range the user chose.
            TB_Pendiente = Compra_Solicitud_BL.Listar_Todos_Cabecera(Date.MinValue, Date.MinValue, Filtro_Pendiente)
            Dim col_a As DataColumn
            col_a = New DataColumn
            col_a.DataType = Type.GetType("System.Boolean")
            col_a.ColumnName = "ok"
            ' Adds the in-memory Boolean ok column that the pending grid uses as a checkbox and
            ' that Recepcionar filters on. AcceptChanges after setting every row to False leaves
            ' the rows unchanged.
            TB_Pendiente.Columns.Add(col_a)
            TB_Pendiente.AcceptChanges()
            For Each Fila As DataRow In TB_Pendiente.Rows
                Fila.Item("ok") = False
            Next
            TB_Pendiente.AcceptChanges()

            TB_Historico = Compra_Solicitud_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, Filtro_Historico)
            Dim col_b As DataColumn
            col_b = New DataColumn
            col_b.DataType = Type.GetType("System.Boolean")
            col_b.ColumnName = "ok"
            TB_Historico.Columns.Add(col_b)
            For Each Fila As DataRow In TB_Historico.Rows
                Fila.Item("ok") = False
            Next
            TB_Historico.AcceptChanges()
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try


    End Sub

    Public Sub Actualizar_Fin()
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnRecepcionar.Enabled = True
        Me.btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True

        ' On error the alert shows the stored message, and the grids stay unbound because
        ' Actualizar cleared them.
        If Not (Msje_Error = "") Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            gcCabecera.DataSource = TB_Pendiente
            gvCabecera.BestFitColumns()
            gcCabeceraH.DataSource = TB_Historico
            gvCabeceraH.BestFitColumns()
        End If
    End Sub

    Public Sub Auditoria()
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then

            ' The row is selected by idsolicitud, but the audit viewer receives idauditoria. After
            ' the dialog closes the lists are reloaded, and if a query is still running Actualizar
            ' only shows its busy alert.
            If gvCabecera.GetFocusedRowCellValue("idsolicitud") > 0 Then
                Dim objForm As New Ver_Auditoria
                objForm.Id_Registro = CInt(gvCabecera.GetFocusedRowCellValue("idauditoria"))
                objForm.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If

        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then

            If gvCabeceraH.GetFocusedRowCellValue("idsolicitud") > 0 Then
                Dim objForm As New Ver_Auditoria
                objForm.Id_Registro = CInt(gvCabeceraH.GetFocusedRowCellValue("idauditoria"))
                objForm.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If

        End If
    End Sub

    Private Sub btnRechazar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRechazar.ItemClick
        rechazar()
    End Sub
End Class
