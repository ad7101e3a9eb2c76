' Lists purchase requests in two grids and lets the user create, edit, annul, approve, audit and
' export them, with each action gated by the current user's access rights. Inicio runs on load: it
' applies those rights, sets the default date range, colours both grids by request state and
' starts the first load. Every load goes through Actualizar, which copies the dates and filters
' into fields and starts BackgroundWorker1. Actualizar_Inicio then fills both tables on the worker
' thread, and Actualizar_Fin binds them to the grids and re-enables the buttons. Any action that
' changes data calls Actualizar again afterwards, and most actions refuse to run while a load is
' in progress.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel

Public Class Tran_Solicitud

    ''' <summary>
    ''' Rows for the pending grid, filled on the worker thread and bound to GridControl1 only when
    ''' the load succeeds.
    ''' </summary>
    Dim TB_Pendiente As New DataTable
    ''' <summary>
    ''' Rows for the historical grid, limited to the chosen date range and bound to GridControl2 in
    ''' Actualizar_Fin.
    ''' </summary>
    Dim TB_Historico As New DataTable
    ''' <summary>
    ''' Error text passed from the worker thread to Actualizar_Fin; an empty string means the last
    ''' load succeeded.
    ''' </summary>
    Dim Msje_Error As String

    ''' <summary>
    ''' SQL filter strings built by Actualizar and read by Actualizar_Inicio, so the worker thread
    ''' never reads them while they are being built.
    ''' </summary>
    Dim Filtro_Pendiente As String
    Dim Filtro_Historico As String

    ''' <summary>
    ''' Copies of the date editors taken on the UI thread, because the worker thread must not read
    ''' the controls.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date

#Region "Funciones y Procedimientos"
    ''' <summary>
    ''' Shows or hides each toolbar button for the Compra_Solicitud program; in DevExpress
    ''' BarItemVisibility, 0 is Always and 1 is Never.
    ''' </summary>
    Public Sub Valida_Usuario() 'Verifica el Tipo de Acceso
        Try
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Compra_Solicitud, eTipoAcceso.Crear), 0, 1)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Compra_Solicitud, eTipoAcceso.Editar), 0, 1)
            btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Compra_Solicitud, eTipoAcceso.Anular), 0, 1)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Compra_Solicitud, eTipoAcceso.Exportar), 0, 1)

            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Compra_Solicitud, eTipoAcceso.Auditorias), 0, 1)
            btnAprobar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Compra_Solicitud, eTipoAcceso.Aprobar), 0, 1)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Exports the grid of the selected tab to an .xls file in the temp folder and opens it with
    ''' the application associated with that extension.
    ''' </summary>
    Public Sub Exportar()
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            Dim rutaArchivo As String
            ' GetTempFileName creates an empty temp file and returns its path; appending the
            ' suffix gives a second, distinct path, and the export is written there.
            rutaArchivo = My.Computer.FileSystem.GetTempFileName & "_Solicitudes_Pendientes.xls"
            GridView1.ExportToXls(rutaArchivo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(rutaArchivo)
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            Dim rutaArchivo As String
            rutaArchivo = My.Computer.FileSystem.GetTempFileName & "_Solicitudes_Historicas.xls"
            GridView2.ExportToXls(rutaArchivo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(rutaArchivo)
        End If
    End Sub

    ''' <summary>
    ''' Runs once when the form loads, and must run before any load because it sets the date editors
    ''' that Actualizar reads.
    ''' </summary>
    Public Sub Inicio()
        Try
            Valida_Usuario()

            ' The range starts on the first day of the current month; for example, on the 17th of
            ' a month it starts on the 1st.
            deFechaInicio.EditValue = New DateTime(Now.Year, Now.Month, 1)
            ' The end date is the later of today and the date returned by Obtener_Fecha. IIf
            ' evaluates both branches, so Obtener_Fecha is called twice. When the returned date is
            ' earlier than today, Now is used, time of day included.
            deFechaFin.EditValue = IIf(Compra_Solicitud_BL.Obtener_Fecha().Date < Now.Date, Now, Compra_Solicitud_BL.Obtener_Fecha().Date)

            ' Format conditions 0 to 5 of both grids take their background colour from TB_Estados,
            ' one state code per index; this mapping depends on the order of the conditions
            ' defined in the designer.
            Dim Pos As DataRow() = TB_Estados.Select("codigo_estado='09'")
            ' id_color is read as an integer ARGB value. If a state code has no row in TB_Estados,
            ' Pos(0) throws, the Catch shows the alert, and the initial Actualizar is skipped.
            CType(GridView1.FormatConditions(0), StyleFormatCondition).Appearance.BackColor = Color.FromArgb(Pos(0)("id_color"))
            CType(GridView2.FormatConditions(0), StyleFormatCondition).Appearance.BackColor = Color.FromArgb(Pos(0)("id_color"))

            Pos = TB_Estados.Select("codigo_estado='25'")
            CType(GridView1.FormatConditions(1), StyleFormatCondition).Appearance.BackColor = Color.FromArgb(Pos(0)("id_color"))
            CType(GridView2.FormatConditions(1), StyleFormatCondition).Appearance.BackColor = Color.FromArgb(Pos(0)("id_color"))

            Pos = TB_Estados.Select("codigo_estado='10'")
            CType(GridView1.FormatConditions(2), StyleFormatCondition).Appearance.BackColor = Color.FromArgb(Pos(0)("id_color"))
            CType(GridView2.FormatConditions(2), StyleFormatCondition).Appearance.BackColor = Color.FromArgb(Pos(0)("id_color"))

            Pos = TB_Estados.Select("codigo_estado='26'")
            CType(GridView1.FormatConditions(3), StyleFormatCondition).Appearance.BackColor = Color.FromArgb(Pos(0)("id_color"))
            CType(GridView2.FormatConditions(3), StyleFormatCondition).Appearance.BackColor = Color.FromArgb(Pos(0)("id_color"))

            Pos = TB_Estados.Select("codigo_estado='05'")
            CType(GridView1.FormatConditions(4), StyleFormatCondition).Appearance.BackColor = Color.FromArgb(Pos(0)("id_color"))
            CType(GridView2.FormatConditions(4), StyleFormatCondition).Appearance.BackColor = Color.FromArgb(Pos(0)("id_color"))

            Pos = TB_Estados.Select("codigo_estado='06'")
            CType(GridView1.FormatConditions(5), StyleFormatCondition).Appearance.BackColor = Color.FromArgb(Pos(0)("id_color"))
            CType(GridView2.FormatConditions(5), StyleFormatCondition).Appearance.BackColor = Color.FromArgb(Pos(0)("id_color"))

            ' Starts the first load only after the rights, dates and colours are set.
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a blank edit form, where Id_Registro 0 marks a new request; no Tag is set, so repeated
    ''' clicks open separate forms.
    ''' </summary>
    Public Sub Nuevo()
        Dim Frm As New Tran_Solicitud_Edit
        Frm.Id_Registro = 0
        Frm.MdiParent = Me.MdiParent
        Frm.Show()
    End Sub

    ''' <summary>
    ''' Editing is allowed only while the button is visible (the user has the right) and enabled (no
    ''' load is running, since Actualizar disables it). The grid double-click handlers also come
    ''' through this gate.
    ''' </summary>
    Public Sub Editar()
        If btnEditar.Visibility = 0 And btnEditar.Enabled = True Then
            If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                ' Works on whichever grid belongs to the active tab; an id that is not positive is
                ' treated as no selection.
                If GridView1.GetFocusedRowCellValue("idsolicitud") > 0 Then
                    Dim Frm As Form
                    ' The Tag "SOLICITUD-<id>" identifies an open edit form for this request, so
                    ' the existing form is focused instead of opening a duplicate.
                    For Each Frm In Me.MdiParent.MdiChildren
                        If Frm.Tag = "SOLICITUD-" & GridView1.GetFocusedRowCellValue("idsolicitud") Then
                            Frm.Focus()
                            Exit Sub
                        End If
                    Next

                    Dim Frm2 As New Tran_Solicitud_Edit
                    Frm2.Id_Registro = GridView1.GetFocusedRowCellValue("idsolicitud")
                    ' The same Tag is set on the new form so that later calls can find it in the
                    ' loop above.
                    Frm2.Tag = "SOLICITUD-" & GridView1.GetFocusedRowCellValue("idsolicitud")
                    Frm2.MdiParent = Me.MdiParent
                    Frm2.Show()
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
                ' Repeats the pending-tab logic for the historical grid; both grids use the same
                ' Tag scheme, so a request is never open twice across tabs.
                If GridView2.GetFocusedRowCellValue("idsolicitud") > 0 Then
                    Dim Frm As Form
                    For Each Frm In Me.MdiParent.MdiChildren
                        If Frm.Tag = "SOLICITUD-" & GridView2.GetFocusedRowCellValue("idsolicitud") Then
                            Frm.Focus()
                            Exit Sub
                        End If
                    Next

                    Dim Frm2 As New Tran_Solicitud_Edit
                    Frm2.Id_Registro = GridView2.GetFocusedRowCellValue("idsolicitud")
                    Frm2.Tag = "SOLICITUD-" & GridView2.GetFocusedRowCellValue("idsolicitud")
                    Frm2.MdiParent = Me.MdiParent
                    Frm2.Show()
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Annuls the focused request, and only from the pending tab; on the historical tab nothing
    ''' happens.
    ''' </summary>
    Public Sub Anular()
        Try
            ' Blocked during a load because the grid may be rebound when the load finishes, and
            ' the Actualizar after annulling would be refused anyway.
            If BackgroundWorker1.IsBusy = True Then
                AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
                Exit Sub
            End If
            If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                If GridView1.GetFocusedRowCellValue("idsolicitud") > 0 Then
                    If GridView1.GetFocusedRowCellValue("flag_recepcionado") <> "S" Then
                        ' A request already in state '05' is skipped without a message; the
                        ' Aprobar messages treat '05' as annulled.
                        If GridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                            Dim Msg As New Mensaje_Confirmacion
                            Msg.Titulo = "Anular"
                            Msg.Mensaje = "¿Desea anular la Solicitud N°: " & GridView1.GetFocusedRowCellValue("documento")
                            Msg.ShowDialog()

                            ' The dialog sets Tag to "1" when it closes normally; the annulment
                            ' goes ahead only when that Tag is set and the answer is yes.
                            If Msg.Tag = "1" Then
                                If Msg.Respuesta = True Then
                                    ' The document number is read before the call and the refresh,
                                    ' so both messages name the request the user confirmed.
                                    Dim update As String = GridView1.GetFocusedRowCellValue("documento")
                                    ' Anula receives both the request id and its audit id. A True
                                    ' result triggers a reload, which moves the row to the
                                    ' historical grid if it now matches that filter.
                                    If Compra_Solicitud_BL.Anula(GridView1.GetFocusedRowCellValue("idsolicitud"), GridView1.GetFocusedRowCellValue("idauditoria")) = True Then
                                        AlertControl1.Show(Me, "Anulado", "Se anulo la Solicitud N°: " & update, "ok", My.Resources.ok)
                                        Actualizar()
                                    Else
                                        AlertControl1.Show(Me, "Error", "No se anulo la Solicitud N°: " & update, "error", My.Resources.problema)
                                    End If
                                End If
                            End If
                        End If
                    Else
                        AlertControl1.Show(Me, "Error", "Una Solicitud recepcionada no se puede anular", "error", My.Resources.problema)
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Approves the focused pending request after checks in this order: no load running, a row
    ''' selected, state not '05', not already approved, not received, not rejected. An already
    ''' approved request is skipped without a message.
    ''' </summary>
    Public Sub Aprobar()
        Try
            If BackgroundWorker1.IsBusy = True Then
                AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
                Exit Sub
            End If
            If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                If GridView1.GetFocusedRowCellValue("idsolicitud") > 0 Then
                    If GridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                        If GridView1.GetFocusedRowCellValue("flag_aprobado") <> "S" Then
                            If GridView1.GetFocusedRowCellValue("flag_recepcionado") <> "S" Then
                                If GridView1.GetFocusedRowCellValue("flag_rechazado") <> "S" Then
                                    Dim Msg As New Mensaje_Confirmacion
                                    Msg.Titulo = "Aprobar"
                                    Msg.Mensaje = "¿Desea aprobar la Solicitud N°: " & GridView1.GetFocusedRowCellValue("documento")
                                    Msg.ShowDialog()
                                    If Msg.Tag = "1" Then
                                        If Msg.Respuesta = True Then
                                            Dim update As String = GridView1.GetFocusedRowCellValue("documento")
                                            ' After the yes/no confirmation, a second dialog
                                            ' collects a comment (PWD False) that is passed to
                                            ' Aprueba as the reference text; closing it without
                                            ' Tag "1" cancels the approval.
                                            Dim MsgX As New Motivo_Referencia
                                            MsgX.Titulo = "Comentario"
                                            MsgX.PWD = False
                                            MsgX.ShowDialog()
                                            If MsgX.Tag = "1" Then
                                                If Compra_Solicitud_BL.Aprueba(GridView1.GetFocusedRowCellValue("idsolicitud"), GridView1.GetFocusedRowCellValue("idauditoria"), MsgX.Referencia) = True Then
                                                    AlertControl1.Show(Me, "Aprobado", "Se aprobo la Solicitud N°: " & update, "ok", My.Resources.ok)
                                                    Actualizar()
                                                Else
                                                    AlertControl1.Show(Me, "Error", "No se aprobo la Solicitud N°: " & update, "error", My.Resources.problema)
                                                End If
                                            End If
                                            ' The comment dialog is disposed whichever way it was
                                            ' closed.
                                            MsgX.Dispose()
                                        End If
                                    End If
                                Else
                                    AlertControl1.Show(Me, "Error", "Una Solicitud rechazada no se puede aprobar", "error", My.Resources.problema)
                                End If
                            Else
                                AlertControl1.Show(Me, "Error", "Una Solicitud recepcionada no se puede aprobar", "error", My.Resources.problema)
                            End If
                        End If
                    Else
                        AlertControl1.Show(Me, "Error", "Una Solicitud anulada no se puede aprobar", "error", My.Resources.problema)
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region

#Region "Procedimientos y Funciones Controlados por BackgroundWorker"
    ''' <summary>
    ''' While a load is running, answering Yes requests cancellation and lets the form close; No or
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
    ''' Starts an asynchronous reload of both grids; it is refused while one is already running,
    ''' because RunWorkerAsync would throw if called on a busy worker.
    ''' </summary>
    Public Sub Actualizar()
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue

        ' The two filters split the rows by state: a request is historical once it is both
        ' approved and received, or is in state '05'; otherwise it is pending. For example,
        ' approved 'S' with received NULL and state '09' is pending, because ISNULL turns the
        ' missing flag into 'N'.
        Filtro_Pendiente = "(ISNULL(a.flag_aprobado,'N')<>'S' OR ISNULL(a.flag_recepcionado,'N')<>'S') AND a.codigo_estado<>'05'"
        Filtro_Historico = "((ISNULL(a.flag_aprobado,'N')='S' AND ISNULL(a.flag_recepcionado,'N')='S') OR a.codigo_estado='05')"

        ' Shows BarEditItem1 and disables every data-changing button until Actualizar_Fin runs;
        ' Exportar and Salir stay enabled.
        BarEditItem1.Visibility = 0
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnAprobar.Enabled = False
        btnAuditoria.Enabled = False

        BackgroundWorker1.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread via DoWork, so it touches no controls. The pending list gets no
    ''' date bounds (Nothing, Nothing), while the historical list is limited to fechaIni–fechaFin.
    ''' </summary>
    Public Sub Actualizar_Inicio()
        Msje_Error = ""

        Try
            TB_Pendiente = Compra_Solicitud_BL.Listar_Todos_Cabecera(Nothing, Nothing, Filtro_Pendiente)
            TB_Historico = Compra_Solicitud_BL.Listar_Todos_Cabecera(fechaIni, fechaFin, Filtro_Historico)
        Catch ex As Exception
            ' The exception is stored rather than thrown so that Actualizar_Fin can report it on
            ' the UI thread. If the first query fails, the second is not run and TB_Historico
            ' keeps its previous rows.
            Msje_Error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread via RunWorkerCompleted, whether the load succeeded or failed, so the
    ''' buttons are always re-enabled; their visibility from Valida_Usuario is left unchanged.
    ''' </summary>
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = 1
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAprobar.Enabled = True
        btnAuditoria.Enabled = True

        ' On error the grids keep their previous data source and only the alert is shown.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            ' BestFitColumns is called after binding so the column widths fit the new rows.
            GridControl1.DataSource = TB_Pendiente
            GridView1.BestFitColumns()
            GridControl2.DataSource = TB_Historico
            GridView2.BestFitColumns()
        End If
    End Sub
#End Region

#Region "Procedimientos y Funciones No Controlados por BackgroundWorker"
    ''' <summary>
    ''' Opens the audit viewer for the focused row of the active tab, modally. The row is checked by
    ''' idsolicitud, but the viewer receives idauditoria. A reload follows once the viewer closes.
    ''' </summary>
    Public Sub Auditoria()
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            If GridView1.GetFocusedRowCellValue("idsolicitud") > 0 Then
                Dim Frm As New Ver_Auditoria
                Frm.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
                Frm.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            If GridView2.GetFocusedRowCellValue("idsolicitud") > 0 Then
                Dim Frm As New Ver_Auditoria
                Frm.Id_Registro = GridView2.GetFocusedRowCellValue("idauditoria")
                Frm.ShowDialog()
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
#End Region

#Region "Botones, GridControls, Eventos y Demas componentes"
    ''' <summary>
    ''' Loading the form runs the whole initialisation, including the first background load.
    ''' </summary>
    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub
    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    ''' <summary>
    ''' Double-clicking either grid goes through Editar, so the same access and busy checks apply.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Editar()
    End Sub
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        Editar()
    End Sub
    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Anular()
    End Sub
    Private Sub btnAprobar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick
        Aprobar()
    End Sub
    ''' <summary>
    ''' The worker thread only fills the tables; binding happens in the completed handler below.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    ''' <summary>
    ''' The search button reloads with the current date editors; only the historical grid depends on
    ''' them.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub
#End Region


End Class
