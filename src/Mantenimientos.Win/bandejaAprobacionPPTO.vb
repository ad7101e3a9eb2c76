' Lists the purchase orders waiting for the current user's budget approval and lets the user
' approve, disapprove, void, open, export them or view their approval route. Loading runs on
' BackgroundWorker1: actualizar shows the progress item and disables approve and disapprove,
' DoWork fills TB and stores any error text in msje_error, and RunWorkerCompleted restores the
' buttons and then either reports the error or binds TB to the grid. Approve, disapprove and void
' read idorden, idauditoria and documento from the focused grid row, call the business layer and
' reload the list when it returns True. The system credential decides the column layout, whether
' amounts are shown net of tax, and which order form opens.
Imports System.ComponentModel
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraEditors
Imports System.Configuration
Imports Utilitarios

Public Class bandejaAprobacionPPTO
    ''' <summary>
    ''' Hand-off between the worker and the UI thread: DoWork assigns it and RunWorkerCompleted
    ''' binds it, so it must live at class level.
    ''' </summary>
    Private TB As DataTable
    ''' <summary>
    ''' An empty string means the last load succeeded; DoWork clears it first so an earlier failure
    ''' cannot block a later result.
    ''' </summary>
    Dim msje_error As String
    ''' <summary>
    ''' Starting a busy BackgroundWorker throws InvalidOperationException, so a second refresh is
    ''' refused with an alert. Approve and disapprove stay disabled until RunWorkerCompleted so they
    ''' cannot act on the grid while it reloads.
    ''' </summary>
    Public Sub actualizar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            Me.btnProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Me.btnAprobar.Enabled = False
            Me.btnDesaprobar.Enabled = False

            BackgroundWorker1.RunWorkerAsync()
        End If

    End Sub
    Private Sub bandejaAprobacionOC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    ''' <summary>
    ''' Order matters: personaliza sets the layout before the load starts. actualizar returns at
    ''' once, so errors from the load itself are reported by RunWorkerCompleted, not by this Catch.
    ''' The project column appears only when the setting is exactly "S".
    ''' </summary>
    Overloads Sub inicio()
        Try
            personaliza()
            actualizar()
            If ConfigurationManager.AppSettings("flag_proyectoOC") = "S" Then
                colProyecto.Visible = True
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Credentials not listed here keep the designer layout; the first two cases hide the same two
    ''' columns.
    ''' </summary>
    Sub personaliza()
        Select Case General.CredencialSistema
            Case General.eCredencial.dalranix
                colAreaTrabajo.Visible = False
                colTitulo.Visible = False
            Case General.eCredencial.zallatec
                colAreaTrabajo.Visible = False
                colTitulo.Visible = False
            Case General.eCredencial.melsalio
                ' For melsalio, the expense month and currency columns move into GridBand5 at
                ' positions 0 and 2.
                colMesGasto.OwnerBand = GridBand5
                colMesGasto.ColVIndex = 0
                colMoneda.OwnerBand = GridBand5
                colMoneda.ColVIndex = 2
        End Select
    End Sub
    ''' <summary>
    ''' Runs off the UI thread, so it only writes TB and msje_error. Exceptions are caught and
    ''' stored here, so the completion handler checks msje_error and not e.Error.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        msje_error = ""

        Try
            ' The user id comes from the "usuario_id" application setting, so the list is per
            ' configured user.
            TB = Compra_Orden_BL.aprobacionesPedientesPorUsuarioPPTO(ConfigurationManager.AppSettings("usuario_id"))
            If General.CredencialSistema = General.eCredencial.melsalio Then
                For Each REG As DataRow In TB.Rows
                    ' For melsalio the amounts are shown net of tax, e.g. importe_soles 118.00 with
                    ' impuesto_soles 18.00 shows 100.00; the dollar column is reduced the same
                    ' way.
                    REG("importe_soles") = REG("importe_soles") - REG("impuesto_soles")
                    REG("importe_dolares") = REG("importe_dolares") - REG("impuesto_dolares")
                Next
                ' Marks the edited rows unchanged, so the net amounts stand as the rows' values
                ' and not as pending edits.
                TB.AcceptChanges()
            End If
        Catch ex As Exception
            msje_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. The buttons are re-enabled even after a failure, and the early exit
    ''' leaves the grid showing the rows it had before.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Me.btnProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnAprobar.Enabled = True
        Me.btnDesaprobar.Enabled = True
        If msje_error <> "" Then

            AlertControl1.Show(Me, "Proceso denegando", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msje_error, My.Resources.problema)
            Exit Sub
        End If

        GridControl2.DataSource = TB
        ' Column widths are refitted after each bind so they follow the new data.
        BandedGridView1.BestFitColumns()
    End Sub

    Private Sub btnAprobar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAprobar.ItemClick
        ' Only a positive idorden on the focused row goes on; otherwise the "no record selected"
        ' alert is shown.
        If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
            Dim msj As New Mensaje_Confirmacion
            Dim nDOc As String = BandedGridView1.GetFocusedRowCellValue("documento")
            msj.Mensaje = "Seguro que desea Aprobar el Doc. " & nDOc
            msj.Text = "Aprobación"
            msj.ShowDialog()
            ' If the user declines, or the business call returns False, nothing is reloaded and no
            ' message appears.
            If msj.Respuesta Then
                If Compra_Orden_BL.aprobarOCPPTO(BandedGridView1.GetFocusedRowCellValue("idorden"), BandedGridView1.GetFocusedRowCellValue("idauditoria")) Then
                    actualizar()
                    AlertControl1.Show(Me, "Exito", "Se Aprobo el documento " & BandedGridView1.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' The view button and a grid double-click both go through editar.
    ''' </summary>
    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVer.ItemClick
        editar()
    End Sub

    ''' <summary>
    ''' Follows the approve flow but asks for a reason in a second dialog, and the reason goes to
    ''' desaprobarOC.
    ''' </summary>
    Private Sub btnDesaprobar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDesaprobar.ItemClick
        If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
            Dim msj As New Mensaje_Confirmacion
            Dim nDOc As String = BandedGridView1.GetFocusedRowCellValue("documento")
            msj.Mensaje = "Seguro que desea Desaprobar el Doc. " & nDOc
            msj.Text = "Desaprobación"
            msj.ShowDialog()
            If msj.Respuesta Then
                Dim motivo As New Motivo_Referencia
                Dim refer As String
                motivo.Titulo = "Mensaje"
                motivo.ShowDialog()
                ' Motivo_Referencia reports acceptance through Tag = 1; any other Tag ends the
                ' action without calling the business layer.
                If motivo.Tag = 1 Then
                    refer = motivo.Referencia
                    If Compra_Orden_BL.desaprobarOC(Me.BandedGridView1.GetFocusedRowCellValue("idorden"), Me.BandedGridView1.GetFocusedRowCellValue("idauditoria"), refer) Then
                        actualizar()
                        AlertControl1.Show(Me, "Exito", "Se Desaprobo el documento " & BandedGridView1.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                    End If
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' The refresh button reuses actualizar, so it gets the same busy check.
    ''' </summary>
    Private Sub BarLargeButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        editar()
    End Sub
    ''' <summary>
    ''' Under the first two credentials a new compact order form opens on each call. Under the
    ''' others an open child whose Tag matches is focused instead. For idorden 57 the Tag is
    ''' "ORDEN-COMPRA-57".
    ''' </summary>
    Sub editar()
        If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then

            'ZALLATEC Cambios Para ver Orden de Compra:
            Select Case General.CredencialSistema
                Case General.eCredencial.dalranix
                    Dim formE1 As New Tran_Orden_Compra_Mini_Edit
                    formE1.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idorden")
                    formE1.Tag = "ORDEN-COMPRA-" & BandedGridView1.GetFocusedRowCellValue("idorden")
                    formE1.MdiParent = Me.MdiParent
                    formE1.Show()
                Case General.eCredencial.zallatec
                    Dim formE1 As New Tran_Orden_Compra_Mini_Edit
                    formE1.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idorden")
                    formE1.Tag = "ORDEN-COMPRA-" & BandedGridView1.GetFocusedRowCellValue("idorden")
                    formE1.MdiParent = Me.MdiParent
                    formE1.Show()
                Case Else
                    ' Reads Me.MdiParent, so this path expects the tray to be open as an MDI
                    ' child.
                    For Each childForm As Form In Me.MdiParent.MdiChildren
                        If childForm.Tag = "ORDEN-COMPRA-" & BandedGridView1.GetFocusedRowCellValue("idorden") Then
                            childForm.Focus()
                            Exit Sub
                        End If
                    Next

                    ' No open form matched, so the full order form opens with Aprobador set and
                    ' the same Tag, which lets the next call find it.
                    Dim formE As New Tran_Orden_Compra_Edit
                    formE.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idorden")
                    formE.Tag = "ORDEN-COMPRA-" & BandedGridView1.GetFocusedRowCellValue("idorden")
                    formE.Aprobador = True
                    formE.MdiParent = Me.MdiParent
                    formE.Show()
            End Select

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
    Private Sub GridControl2_Click(sender As Object, e As EventArgs) Handles GridControl2.Click

    End Sub

    ''' <summary>
    ''' Same confirm, call and reload sequence as approve, using anularOC with the focused row's
    ''' idorden and idauditoria.
    ''' </summary>
    Private Sub btnAnular_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAnular.ItemClick
        If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
            Dim msj As New Mensaje_Confirmacion
            Dim nDOc As String = BandedGridView1.GetFocusedRowCellValue("documento")
            msj.Mensaje = "Seguro que desea Anular el Doc. " & nDOc
            msj.Text = "Aprobación"
            msj.ShowDialog()
            If msj.Respuesta Then
                If Compra_Orden_BL.anularOC(BandedGridView1.GetFocusedRowCellValue("idorden"), BandedGridView1.GetFocusedRowCellValue("idauditoria")) Then
                    actualizar()
                    AlertControl1.Show(Me, "Exito", "Se Anulo el documento " & BandedGridView1.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub


    Private Sub BarLargeButtonItem1_ItemClick_1(sender As Object, e As ItemClickEventArgs) Handles btnExcel.ItemClick
        Exportar()
    End Sub
    ''' <summary>
    ''' Exports the view as displayed, including any net-of-tax amounts and hidden columns' absence,
    ''' then opens the file with the program Windows associates with .xls.
    ''' </summary>
    Sub Exportar()
        ' The export path is a random name in the temp directory with a suffix appended, e.g.
        ' x1a2b3c4.d5e_Productos.xls, so each export writes a new file.
        Dim resultado As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName() + "_Productos.xls")
        BandedGridView1.ExportToXls(resultado)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(resultado)

    End Sub

    Private Sub btnRuta_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRuta.ItemClick
        ' The route is keyed on idbandeja, not idorden; a row without a positive idbandeja gets
        ' the "no approval route" alert.
        If BandedGridView1.GetFocusedRowCellValue("idbandeja") > 0 Then
            Dim msj As New RutaAprobacion
            ' RutaAprobacion receives only the tray id and is shown modally.
            msj.Idbandeja = BandedGridView1.GetFocusedRowCellValue("idbandeja")
            msj.ShowDialog()
        Else
            AlertControl1.Show(Me, "Proceso denegado", "la O.C. no tiene ruta de aprobación", "", My.Resources.problema)
        End If
    End Sub
End Class
