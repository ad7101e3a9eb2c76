' Shows reception document schedules in two tabbed banded grids and routes toolbar buttons and
' grid double-clicks to procedures that create, edit, export or annul them. On load, Inicio sets
' which buttons are visible from the user's access rights, picks a default date range, colours
' four row states from General.TB_Estados and then calls Actualizar. Reloads run on
' BackgroundWorker1, with Actualizar_Inicio on the worker thread and Actualizar_Fin after
' completion. Edit windows are MDI children of this form's MDI parent, tagged with the schedule
' code so that an open one is focused rather than opened twice.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout.Utils
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class Tran_Documento_Recepcion_Programacion
    Inherits DevExpress.XtraEditors.XtraForm

#Region "1 Formulario_ListaDocumento"

#Region "1.1 Formulario_ListaDocumento_Declaraciones"

    ''' <summary>
    ''' Only asks when a query is still running: Yes requests cancellation and lets the form close,
    ''' while No or Cancel keeps it open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then
                Me.BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Close()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Close()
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

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    ''' <summary>
    ''' Both grids go through Editar, which decides from the selected tab which grid's focused row
    ''' to open.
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
    Private Sub btnEnviar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEnviar.ItemClick
        Enviar()
    End Sub

#End Region

#Region "1.2 Formulario_ListaDocumento_Funciones"

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub
    ''' <summary>
    ''' Raised after the worker finishes, possibly after the user chose to close the form during the
    ''' query, so a disposed form is left untouched.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If Me.IsDisposed Then Exit Sub
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()

    End Sub
    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

#End Region

#Region "1.3 Formulario_ListaDocumento_Procedimiento"

    ''' <summary>
    ''' IIf yields 0 or 1, which map to BarItemVisibility.Always and Never. A hidden edit button
    ''' also blocks double-click editing, because Editar checks for Always.
    ''' </summary>
    Sub Valida_Usuario()
        Try
            btnNuevo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PROGRAMACION_DOCUMENTOS, eTipoAcceso.Nuevo_Registro), 0, 1)
            btnEditar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PROGRAMACION_DOCUMENTOS, eTipoAcceso.LecturaEscritura), 0, 1)
            btnAnular.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PROGRAMACION_DOCUMENTOS, eTipoAcceso.AnularOrden), 0, 1)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PROGRAMACION_DOCUMENTOS, eTipoAcceso.Exportar), 0, 1)
            btnAuditoria.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PROGRAMACION_DOCUMENTOS, eTipoAcceso.Auditoria), 0, 1)

            ' Approval is governed by the AcceDev1 access type.
            btnAprobar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PROGRAMACION_DOCUMENTOS, eTipoAcceso.AcceDev1), 0, 1)
            btnEnviar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PROGRAMACION_DOCUMENTOS, eTipoAcceso.Enviar), 0, 1)
        Catch ex As Exception
            ' An exception stops the remaining assignments, so buttons not yet reached keep their
            ' designer visibility.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Sub Inicio()
        Try
            Valida_Usuario()


            ' The default range starts on the first day of the current month.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            ' The end date is the later of today and the date from Obtener_Fecha. If that date is
            ' three days ahead, it is used. If it is earlier, Now is used, time included.
            deFechaFin.EditValue = IIf(Documento_Recepcion_Programacion_BL.Obtener_Fecha.Date < Now.Date, Now, Documento_Recepcion_Programacion_BL.Obtener_Fecha.Date)

            ' Format conditions 0 to 3 on both grids take their colours in this order: sent to
            ' client '09', approved '25', sent to site '24', annulled '05'. id_color holds an ARGB
            ' integer. A missing state row makes dr(0) throw, which skips the load below.
            Dim dr() As DataRow = General.TB_Estados.Select("codigo_estado='09'") ' enviado al cliente
            Me.BandedGridView1.FormatConditions(0).Appearance.BackColor = System.Drawing.Color.FromArgb(dr(0).Item("id_color"))
            Me.BandedGridView2.FormatConditions(0).Appearance.BackColor = System.Drawing.Color.FromArgb(dr(0).Item("id_color"))

            dr = General.TB_Estados.Select("codigo_estado='25'") ' aprobado
            Me.BandedGridView1.FormatConditions(1).Appearance.BackColor = System.Drawing.Color.FromArgb(dr(0).Item("id_color"))
            Me.BandedGridView2.FormatConditions(1).Appearance.BackColor = System.Drawing.Color.FromArgb(dr(0).Item("id_color"))

            dr = General.TB_Estados.Select("codigo_estado='24'") ' enviado a sede
            Me.BandedGridView1.FormatConditions(2).Appearance.BackColor = System.Drawing.Color.FromArgb(dr(0).Item("id_color"))
            Me.BandedGridView2.FormatConditions(2).Appearance.BackColor = System.Drawing.Color.FromArgb(dr(0).Item("id_color"))

            dr = General.TB_Estados.Select("codigo_estado='05'") ' anulado
            Me.BandedGridView1.FormatConditions(3).Appearance.BackColor = System.Drawing.Color.FromArgb(dr(0).Item("id_color"))
            Me.BandedGridView2.FormatConditions(3).Appearance.BackColor = System.Drawing.Color.FromArgb(dr(0).Item("id_color"))

            ' Loads last so that the query sees the dates set above; it is not reached if any
            ' earlier step throws.
            Actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try


    End Sub

    ''' <summary>
    ''' Works only on the two grid tabs; on any other tab nothing is exported.
    ''' </summary>
    Sub Exportar()

        If Me.XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            ' GetTempFileName creates an empty temp file, and the suffix makes a second, distinct
            ' path, such as "tmp1A2B.tmp_Programacion_Documentos_Pendientes.xls", which is then
            ' opened by the application registered for .xls.
            Dim pathArchivo As String = My.Computer.FileSystem.GetTempFileName() + "_Programacion_Documentos_Pendientes.xls"
            Me.BandedGridView1.ExportToXls(pathArchivo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
            Process.Start(pathArchivo)
        ElseIf Me.XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
            Dim pathArchivo As String = My.Computer.FileSystem.GetTempFileName() + "_Programacion_Documentos_Historicos.xls"
            Me.BandedGridView2.ExportToXls(pathArchivo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
            Process.Start(pathArchivo)
        End If
    End Sub
    ''' <summary>
    ''' Id_Registro 0 is the value Editar treats as no selection. No Tag is set, so any number of
    ''' new-record windows can be open and Editar's lookup never matches them.
    ''' </summary>
    Sub Nuevo()
        Dim frm As New Tran_Documento_Recepcion_Programacion_Edit
        frm.Id_Registro = 0
        frm.MdiParent = Me.MdiParent
        frm.Show()
    End Sub
    Sub Editar()
        ' Double-clicks reach this without the toolbar, so the edit permission is checked again
        ' here.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always AndAlso btnEditar.Enabled Then
            If Me.XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                ' With no focused row, the value is Nothing, which compares as 0 and falls to the
                ' "no record" alert.
                If Me.BandedGridView1.GetFocusedRowCellValue("codigo_programacion") > 0 Then
                    ' The key joins the prefix and the code. For code 57, a child tagged
                    ' "PROGRAMACION-DOCUMENTOS-57" is focused and the method exits, so no second
                    ' window opens.
                    For Each FORMULARIO In MdiParent.MdiChildren
                        If FORMULARIO.Tag = "PROGRAMACION-DOCUMENTOS-" & Me.BandedGridView1.GetFocusedRowCellValue("codigo_programacion") Then
                            FORMULARIO.Focus()
                            Exit Sub
                        End If
                    Next
                    Dim NewMDI As New Tran_Documento_Recepcion_Programacion_Edit
                    NewMDI.Id_Registro = Me.BandedGridView1.GetFocusedRowCellValue("codigo_programacion")
                    NewMDI.Tag = "PROGRAMACION-DOCUMENTOS-" & Me.BandedGridView1.GetFocusedRowCellValue("codigo_programacion")
                    NewMDI.MdiParent = Me.MdiParent
                    NewMDI.Show()
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.Resources.problema)
                End If
            ElseIf Me.XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
                ' Same lookup and open logic as above, applied to the second grid's focused row.
                If Me.BandedGridView2.GetFocusedRowCellValue("codigo_programacion") > 0 Then
                    For Each FORMULARIO In MdiParent.MdiChildren
                        If FORMULARIO.Tag = "PROGRAMACION-DOCUMENTOS-" & Me.BandedGridView2.GetFocusedRowCellValue("codigo_programacion") Then
                            FORMULARIO.Focus()
                            Exit Sub
                        End If
                    Next
                    Dim NewMDI As New Tran_Documento_Recepcion_Programacion_Edit
                    NewMDI.Id_Registro = Me.BandedGridView2.GetFocusedRowCellValue("codigo_programacion")
                    NewMDI.Tag = "PROGRAMACION-DOCUMENTOS-" & Me.BandedGridView2.GetFocusedRowCellValue("codigo_programacion")
                    NewMDI.MdiParent = Me.MdiParent
                    NewMDI.Show()
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.Resources.problema)
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Only rows on the first tab can be annulled; on any other tab this does nothing.
    ''' </summary>
    Sub Anular()
        Try
            If Me.XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                If Me.BandedGridView1.GetFocusedRowCellValue("codigo_programacion") > 0 Then
                    ' The order of checks decides the message shown: approved blocks first, then
                    ' sent.
                    If Me.BandedGridView1.GetFocusedRowCellValue("flag_aprobado") <> "S" Then
                        If Me.BandedGridView1.GetFocusedRowCellValue("flag_enviado") <> "S" Then
                            ' A row already annulled ('05') is skipped without any message.
                            If Me.BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then 'Anulado
                                ' The dialog is disposed on leaving the block. Annulment needs
                                ' both Tag "1" and Respuesta True after ShowDialog; any other
                                ' outcome does nothing.
                                Using frm As New Mensaje_Confirmacion
                                frm.Titulo = "Anular"
                                frm.Mensaje = "¿Desea anular la Programacion N°: " & Me.BandedGridView1.GetFocusedRowCellValue("numeracion_proyecto")
                                frm.ShowDialog()
                                If frm.Tag = "1" Then
                                    If frm.Respuesta Then
                                        ' The number is kept before Anula and Actualizar, because
                                        ' the refresh can change or remove the focused row used in
                                        ' the messages.
                                        Dim serie_numero As String = Me.BandedGridView1.GetFocusedRowCellValue("numeracion_proyecto")
                                        ' Sends the focused row's code and its idauditoria, and
                                        ' relies on the Boolean result to choose between success
                                        ' and refresh, or the error alert.
                                        If Documento_Recepcion_Programacion_BL.Anula(Me.BandedGridView1.GetFocusedRowCellValue("codigo_programacion"), Me.BandedGridView1.GetFocusedRowCellValue("idauditoria")) Then
                                            AlertControl1.Show(Me, "Anulado", "Se anulo la Programacion N°: " + serie_numero, "ok", My.Resources.Resources.ok)
                                            Actualizar()
                                        Else

                                            AlertControl1.Show(Me, "Error", "No se anulo la Programacion N°: " + serie_numero, "error", My.Resources.Resources.problema)
                                        End If
                                    End If
                                End If
                                End Using
                            End If
                        Else
                            AlertControl1.Show(Me, "Error", "Una Programacion enviada no se puede anular", "error", My.Resources.Resources.problema)
                        End If
                    Else
                        AlertControl1.Show(Me, "Error", "Una Programacion aprobada no se puede anular", "error", My.Resources.Resources.problema)
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.Resources.problema)
                End If
            End If

        Catch ex As Exception
            ' Exceptions from any step, including the business call, end in this alert, and the
            ' grid is not refreshed.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub
#End Region

#End Region

End Class
