' Implements the approve, send, refresh and audit actions of the programming reception form.
' Aprobar and Enviar work on the focused row of BandedGridView1 on the first tab. They check the
' row's state flags, ask for confirmation, call Documento_Recepcion_Programacion_BL and refresh on
' success. Actualizar locks the toolbar and starts BackgroundWorker1. Actualizar_Inicio does no UI
' work and leaves its tables and any error message in form fields, which Actualizar_Fin then reads
' to unlock the toolbar and bind both grids, so Fin must run after Inicio.
Imports System.ComponentModel
Imports DevExpress.XtraBars.Alerter
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.XtraTab

Partial Public Class Tran_Documento_Recepcion_Programacion
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Only acts when the first tab is selected. The checks run in order: a positive
    ''' codigo_programacion, a state other than "05" (reported as annulled), not sent, not yet
    ''' approved. A row that is already approved gets no alert at all, because the last check has no
    ''' Else.
    ''' </summary>
    Public Sub Aprobar()
        Try
            If Me.XtraTabControl1.SelectedTabPage Is Me.XtraTabPage1 Then
                ' GetFocusedRowCellValue returns Object, so this comparison and the string
                ' comparisons below are late-bound. With no focused row the value is Nothing,
                ' which compares as 0 and falls through to the "no record selected" alert.
                If Me.BandedGridView1.GetFocusedRowCellValue("codigo_programacion") > 0 Then
                    If Me.BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                        If Me.BandedGridView1.GetFocusedRowCellValue("flag_enviado") <> "S" Then
                            If Me.BandedGridView1.GetFocusedRowCellValue("flag_aprobado") <> "S" Then
                                Dim Mensaje As New Mensaje_Confirmacion
                                Mensaje.Titulo = "Aprobar"
                                Mensaje.Mensaje = "¿Desea aprobar la Programacion N°: " & Me.BandedGridView1.GetFocusedRowCellValue("numeracion_proyecto")
                                Mensaje.ShowDialog()
                                ' Tag "1" is checked before Respuesta, so closing the dialog any
                                ' other way counts as neither yes nor no and nothing happens.
                                If Mensaje.Tag = "1" Then
                                    If Mensaje.Respuesta Then
                                        Dim Resultado As Boolean
                                        Dim NumeracionOP As String
                                        ' Read once so both result alerts name the same
                                        ' programming number.
                                        NumeracionOP = Me.BandedGridView1.GetFocusedRowCellValue("numeracion_proyecto")

                                        ' A second dialog collects a comment. Its Referencia text
                                        ' becomes the third argument of Aprueba, and cancelling it
                                        ' (Tag not "1") abandons the approval even after the user
                                        ' confirmed.
                                        Dim _Motivo As New Motivo_Referencia
                                        _Motivo.Titulo = "Comentario"
                                        _Motivo.PWD = False
                                        _Motivo.ShowDialog()

                                        If _Motivo.Tag = "1" Then
                                            ' Passes the row's codigo_programacion and
                                            ' idauditoria. A False result is reported as a failed
                                            ' approval, without details.
                                            Resultado = Documento_Recepcion_Programacion_BL.Aprueba(Me.BandedGridView1.GetFocusedRowCellValue("codigo_programacion"),
                                                                                                    Me.BandedGridView1.GetFocusedRowCellValue("idauditoria"),
                                                                                                    _Motivo.Referencia)
                                            If Resultado Then
                                                AlertControl1.Show(Me, "Aprobado", "Se aprobo la Programacion N°: " & NumeracionOP, "ok", My.Resources.ok)
                                                ' Reloads both lists so the grid shows the row's new
                                                ' flags. If a load is already running, Actualizar
                                                ' only shows its busy alert.
                                                Me.Actualizar()
                                            Else
                                                AlertControl1.Show(Me, "Error", "No se aprobo la Programacion N°: " & NumeracionOP, "error", My.Resources.problema)
                                            End If
                                        End If
                                        _Motivo.Dispose()
                                    End If
                                End If
                                Mensaje.Dispose()
                            End If
                        Else
                            AlertControl1.Show(Me, "Error", "Una Programacion enviada no se puede aprobar", "error", My.Resources.problema)
                        End If
                    Else
                        AlertControl1.Show(Me, "Error", "Una Programacion anulada no se puede aprobar", "error", My.Resources.problema)
                    End If
                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            ' Any exception inside the checks, dialogs or business call ends here. ex.Message is
            ' shown as the alert's fourth argument, and the Dispose calls above are skipped.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors Aprobar but requires flag_aprobado = "S" and asks for no comment. A row already sent
    ''' is ignored silently, like an approved row in Aprobar.
    ''' </summary>
    Public Sub Enviar()
        Try
            If Me.XtraTabControl1.SelectedTabPage Is Me.XtraTabPage1 Then
                If Me.BandedGridView1.GetFocusedRowCellValue("codigo_programacion") > 0 Then
                    If Me.BandedGridView1.GetFocusedRowCellValue("codigo_estado") <> "05" Then
                        If Me.BandedGridView1.GetFocusedRowCellValue("flag_aprobado") = "S" Then
                            If Me.BandedGridView1.GetFocusedRowCellValue("flag_enviado") <> "S" Then
                                Dim Mensaje As New Mensaje_Confirmacion
                                Mensaje.Titulo = "Enviar"
                                Mensaje.Mensaje = "¿Desea enviar la Programacion N°: " & Me.BandedGridView1.GetFocusedRowCellValue("numeracion_proyecto")
                                Mensaje.ShowDialog()
                                If Mensaje.Tag = "1" Then
                                    If Mensaje.Respuesta Then
                                        Dim Resultado As Boolean
                                        Dim NumeracionOP As String
                                        NumeracionOP = Me.BandedGridView1.GetFocusedRowCellValue("numeracion_proyecto")
                                        ' Unlike Aprueba, Envia takes only the programming code
                                        ' and the audit id.
                                        Resultado = Documento_Recepcion_Programacion_BL.Envia(Me.BandedGridView1.GetFocusedRowCellValue("codigo_programacion"), Me.BandedGridView1.GetFocusedRowCellValue("idauditoria"))
                                        If Resultado Then
                                            AlertControl1.Show(Me, "Enviado", "Se envio la Programacion N°: " & NumeracionOP, "ok", My.Resources.ok)
                                            Me.Actualizar()
                                        Else
                                            AlertControl1.Show(Me, "Error", "No se envio la Programacion N°: " & NumeracionOP, "error", My.Resources.problema)
                                        End If
                                    End If
                                End If
                                Mensaje.Dispose()
                            End If
                        Else
                            AlertControl1.Show(Me, "Error", "Una Programacion que no esta aprobada no se puede enviar", "error", My.Resources.problema)
                        End If
                    Else
                        AlertControl1.Show(Me, "Error", "Una Programacion anulada no se puede enviar", "error", My.Resources.problema)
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
    ''' Refuses to start while a previous load runs, since RunWorkerAsync would throw on a busy
    ''' worker.
    ''' </summary>
    Public Sub Actualizar()
        If Me.BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            ' The date range is copied into fields so the background load reads fields rather than
            ' editor controls.
            fechaIni = Me.deFechaInicio.EditValue
            fechaFin = Me.deFechaFin.EditValue

            ' Made visible for the duration of the load and hidden again in Actualizar_Fin.
            Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

            ' Disabling these eight buttons stops a new action from using the grids while their
            ' tables are being replaced. Actualizar_Fin re-enables the same eight.
            Me.btnNuevo.Enabled = False
            Me.btnEditar.Enabled = False
            Me.btnAnular.Enabled = False
            Me.btnActualizar.Enabled = False
            Me.btnBuscar.Enabled = False

            Me.btnAprobar.Enabled = False
            Me.btnEnviar.Enabled = False
            Me.btnAuditoria.Enabled = False

            Me.BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Public Sub Actualizar_Inicio()
        ' Cleared first so an error from an earlier load does not block binding this time.
        Msje_Error = ""
        Try
            ' The pending list is queried with Date.MinValue for both dates and Filtro_Pendiente.
            ' Only the history list uses the user's range with Filtro_Historico.
            TB_Pendiente = Documento_Recepcion_Programacion_BL.Listar_Todos(Date.MinValue, Date.MinValue, Filtro_Pendiente)
            TB_Historico = Documento_Recepcion_Programacion_BL.Listar_Todos(fechaIni, fechaFin, Filtro_Historico)
        Catch ex As Exception
            ' If the first query throws, the second never runs and TB_Historico keeps its old
            ' value. That is harmless because Fin binds nothing when Msje_Error is set.
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Buttons come back and the progress item hides whatever the outcome. On error the grids keep
    ''' their previous data and only the alert is shown.
    ''' </summary>
    Public Sub Actualizar_Fin()
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        Me.btnNuevo.Enabled = True
        Me.btnEditar.Enabled = True
        Me.btnAnular.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.btnBuscar.Enabled = True

        Me.btnAprobar.Enabled = True
        Me.btnEnviar.Enabled = True
        Me.btnAuditoria.Enabled = True

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl1.DataSource = TB_Pendiente
            ' Column widths are refitted after each bind because the new rows may need different
            ' widths.
            BandedGridView1.BestFitColumns()

            GridControl2.DataSource = TB_Historico
            BandedGridView2.BestFitColumns()
        End If
    End Sub

    ''' <summary>
    ''' Works on whichever tab is selected, reading idauditoria from that tab's view. It has no Try
    ''' block, so exceptions reach the caller. Both lists are reloaded whenever the audit viewer
    ''' closes, even though nothing here changes data.
    ''' </summary>
    Public Sub Auditoria()
        If Me.XtraTabControl1.SelectedTabPage Is Me.XtraTabPage1 Then
            If Me.BandedGridView1.GetFocusedRowCellValue("codigo_programacion") > 0 Then
                Dim Ver_Auditoria As New Ver_Auditoria()
                Ver_Auditoria.Id_Registro = Me.BandedGridView1.GetFocusedRowCellValue("idauditoria")
                Ver_Auditoria.ShowDialog()
                Ver_Auditoria.Dispose()
                Me.Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        ElseIf Me.XtraTabControl1.SelectedTabPage Is Me.XtraTabPage2 Then
            If Me.BandedGridView2.GetFocusedRowCellValue("codigo_programacion") > 0 Then
                Dim Ver_Auditoria As New Ver_Auditoria()
                Ver_Auditoria.Id_Registro = Me.BandedGridView2.GetFocusedRowCellValue("idauditoria")
                Ver_Auditoria.ShowDialog()
                Ver_Auditoria.Dispose()
                Me.Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub
End Class
