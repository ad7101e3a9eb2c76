' Lists the agreements awaiting approval by the user whose id is read from the app settings,
' loading them on a BackgroundWorker so the form stays responsive. actualizar starts the worker.
' DoWork runs the query and keeps any exception text in msje_error. RunWorkerCompleted re-enables
' the buttons and then either shows an alert or binds the result to the grid. The toolbar actions
' and the double-click work on the focused row's idacuerdo: approving calls the business layer and
' reloads, viewing opens or focuses an MDI edit window, and exporting writes the grid to a
' temporary Excel file and opens it.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors.Repository
Partial Public Class bandejaAprobacionAC
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Refuses to start while a load is running, because RunWorkerAsync throws when the worker is
    ''' busy. Approve and Disapprove stay disabled until RunWorkerCompleted turns them back on, so
    ''' neither acts on a grid that is being replaced.
    ''' </summary>
    Public Sub actualizar()
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If
        btnProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnAprobar.Enabled = False
        btnDesaprobar.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' The first load is wrapped so that a failure when starting the worker shows an alert instead
    ''' of an unhandled exception.
    ''' </summary>
    Private Sub bandejaAprobacionOC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            actualizar()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    ''' <summary>
    ''' Runs off the UI thread, so it touches no controls. msje_error is cleared first so that an
    ''' earlier failure is not reported again.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        msje_error = ""
        Try
            TB = AcuerdoProveedor_BL.aprobacionesPedientesPorUsuario(Configuration.ConfigurationManager.AppSettings("usuario_id"))
        Catch ex As Exception
            msje_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork. The buttons are restored before the error check so that
    ''' a failed load does not leave them disabled. On error, the grid keeps its previous data
    ''' source.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        btnProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnAprobar.Enabled = True
        btnDesaprobar.Enabled = True
        If msje_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msje_error, My.Resources.problema)
            Exit Sub
        End If
        GridControl2.DataSource = TB
        BandedGridView1.BestFitColumns()

    End Sub

    Private Sub btnAprobar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAprobar.ItemClick
        ' The comparison is late-bound on the Object that the focused cell returns. Only a
        ' positive id leads to the confirmation dialog; anything else shows the alert.
        If BandedGridView1.GetFocusedRowCellValue("idacuerdo") > 0 Then
            Dim msj As New Mensaje_Confirmacion
            Dim documento As String = BandedGridView1.GetFocusedRowCellValue("documento")
            msj.Mensaje = "Seguro que desea Aprobar el Doc. " & documento
            msj.Text = "Aprobación"
            msj.ShowDialog()
            If msj.Respuesta = True Then
                ' Only a True result triggers the reload and the success message; False shows
                ' nothing.
                If AcuerdoProveedor_BL.aprobarOC(BandedGridView1.GetFocusedRowCellValue("idacuerdo"), BandedGridView1.GetFocusedRowCellValue("idauditoria")) = True Then
                    actualizar()
                    ' The reload was only started asynchronously, so this message is built from
                    ' the focused row as it stood before the new data arrives.
                    AlertControl1.Show(Me, "Exito", "Se Aprobo el documento " & BandedGridView1.GetFocusedRowCellValue("documento"), "", My.Resources.accept)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVer.ItemClick
        editar()
    End Sub

    Private Sub btnDesaprobar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDesaprobar.ItemClick
        If BandedGridView1.GetFocusedRowCellValue("idacuerdo") > 0 Then
            Dim msj As New Mensaje_Confirmacion
            Dim documento As String = BandedGridView1.GetFocusedRowCellValue("documento")
            msj.Mensaje = "Seguro que desea Desaprobar el Doc. " & documento
            msj.Text = "Desaprobación"
            msj.ShowDialog()
            If msj.Respuesta = True Then

            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub BarLargeButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub GridControl2_DoubleClick(sender As Object, e As System.EventArgs) Handles GridControl2.DoubleClick
        editar()
    End Sub
    ''' <summary>
    ''' The tag "ACUERDO - " plus the id marks one edit window per agreement. Scanning the MDI
    ''' parent's children first means that asking again for agreement 15 focuses the window tagged
    ''' "ACUERDO - 15" instead of opening a second one. The form must be an MDI child, since
    ''' MdiParent is used directly.
    ''' </summary>
    Sub editar()
        If BandedGridView1.GetFocusedRowCellValue("idacuerdo") > 0 Then
            For Each item As Form In Me.MdiParent.MdiChildren
                If item.Tag = "ACUERDO - " & BandedGridView1.GetFocusedRowCellValue("idacuerdo") Then
                    item.Focus()
                    Exit Sub
                End If
            Next
            Dim ventana As New Tran_Orden_Compra_Edit()
            ventana.Id_Registro = BandedGridView1.GetFocusedRowCellValue("idacuerdo")
            ventana.Tag = "ACUERDO - " & BandedGridView1.GetFocusedRowCellValue("idacuerdo")
            ventana.Aprobador = True
            ventana.MdiParent = Me.MdiParent
            ventana.Show()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub GridControl2_Click(sender As Object, e As System.EventArgs) Handles GridControl2.Click

    End Sub

    Private Sub btnAnular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        If BandedGridView1.GetFocusedRowCellValue("idacuerdo") > 0 Then
            Dim msj As New Mensaje_Confirmacion
            Dim documento As String = BandedGridView1.GetFocusedRowCellValue("documento")
            msj.Mensaje = "Seguro que desea Anular el Doc. " & documento
            msj.Text = "Anulación"
            msj.ShowDialog()
            If msj.Respuesta = True Then

            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExcel.ItemClick
        Exportar()
    End Sub


    Sub Exportar()
        ' GetTempFileName creates an empty temp file and returns its path. Appending
        ' "_ACUERDOS.xls" gives a different path, such as "tmp1A2B.tmp_ACUERDOS.xls", so the
        ' export goes to a new file beside it.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName & "_ACUERDOS.xls"
        BandedGridView1.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whichever program is associated with .xls.
        Process.Start(archivo)
    End Sub
End Class
