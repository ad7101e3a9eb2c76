' Lists gift card header rows for a chosen date range and, when the grid is clicked, loads the
' detail rows for the focused card. Each load runs on its own BackgroundWorker: hiloDatos carries
' headers through actualizar, actualizar_inicio and actualizar_fin, and BackgroundWorker1 carries
' details through verDetalle, verDetalleInicio and VerDetalleFin. Before a load starts, the form
' disables its controls and shows a progress item; completion restores both. The worker-side
' methods never touch the grids; they leave a table or an error message in fields that the
' completion methods read on the UI thread.
Imports DevExpress.XtraBars
Imports Utilitarios
Imports TelviZo
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class GiftCard
    ''' <summary>
    ''' Result of the last successful header query; it is bound to gcPrincipal only by
    ''' actualizar_fin.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Result of the last successful detail query; it is bound to gcDetalle only by VerDetalleFin.
    ''' </summary>
    Dim TBDet As New DataTable
    ''' <summary>
    ''' Non-empty means the last header query threw; holds the exception message until
    ''' actualizar_fin shows it.
    ''' </summary>
    Dim msg_error As String
    Dim msg_error_det As String
    ''' <summary>
    ''' Card value captured on the UI thread in verDetalle, so the detail worker reads this field
    ''' instead of the grid.
    ''' </summary>
    Dim giftCardSel As Object

    Public Sub inicio()
        ' The default range runs from the first of the current month to today, both at midnight.
        ' On the 17th it gives the 1st through the 17th.
        deFechaInicio.EditValue = New DateTime(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New DateTime(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub
    Public Sub nuevo()
        Dim f As New Liquidaciones
        f.ShowDialog()
        ' The dialog sets Tag to "1" to report a change; any other value skips the reload.
        If f.Tag = "1" Then
            actualizar()
        End If
    End Sub
    Public Sub editar()
        ' Editing follows the button's visibility, so hiding btnEditar also blocks calls to editar
        ' from elsewhere.
        If btnEditar.Visibility = BarItemVisibility.Always Then
            If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
                Dim f As New CriteriosExteriorEdit
                f.Id = gvPrincipal.GetFocusedRowCellValue("")
                f.ShowDialog()
                If f.Tag = "1" Then
                    actualizar()
                End If

            End If
        End If
    End Sub

    Public Sub exportar()
        ' GetTempFileName creates a unique empty temp file; appending "_datos.xls" gives a new
        ' path beside it, which the export writes and Process.Start opens with the associated
        ' program.
        Dim filename As String = My.Computer.FileSystem.GetTempFileName + "_datos.xls"
        gvPrincipal.ExportToXls(filename)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(filename)
    End Sub

    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If

    End Sub

    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub actualizar()
        beProgreso.Visibility = BarItemVisibility.Always
        bloqueaBotones(False)
        ' RunWorkerAsync throws if hiloDatos is still busy; the bloqueaBotones(False) call above
        ' is what normally stops the triggering buttons from firing again before actualizar_fin.
        hiloDatos.RunWorkerAsync()
    End Sub
    Public Sub bloqueaBotones(ByVal sw As Boolean)
        For Each ctrl In GroupControl1.Controls
            If TypeOf (ctrl) Is DevExpress.XtraEditors.LookUpEdit Or TypeOf (ctrl) Is DevExpress.XtraEditors.SimpleButton Or TypeOf (ctrl) Is DevExpress.XtraEditors.DateEdit Or TypeOf (ctrl) Is DevExpress.XtraEditors.SpinEdit Or TypeOf (ctrl) Is DevExpress.XtraEditors.TextEdit Then
                ctrl.enabled = sw
            End If
            If TypeOf (ctrl) Is UC_Buscador_Nuevo Then
                ctrl.enabled = sw
            End If
        Next
        For Each itm In BarManager1.Items
            If TypeOf (itm) Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Large toolbar buttons with a non-empty Tag are never toggled, so giving a button
                ' any tag exempts it from locking.
                If itm.tag = "" Then
                    itm.enabled = sw
                End If
            End If
        Next
    End Sub
    Public Sub actualizar_inicio()
        Try
            ' Runs on the hiloDatos thread. Exceptions are turned into msg_error so the completion
            ' handler can report them on the UI thread.
            TB = Gift_Card_Sede_Central_BL.ListaCabecera(deFechaInicio.EditValue, deFechaFin.EditValue)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub actualizar_fin()
        beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)
        ' The list load reports failures through msg_error. It is cleared after
        ' the alert so the next load is not treated as failed.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' The binding happens only on success, so a failed reload leaves the previous rows on
            ' screen.
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        ' DoWork runs off the UI thread, and RunWorkerCompleted below runs back on it, which is
        ' why all control updates live in actualizar_fin.
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcPrincipal.Click
        ' Any click on the header grid starts a detail load for whichever row is focused.
        verDetalle()
    End Sub
    Public Sub verDetalle()
        ' Returns without acting when no card is focused or when either worker is busy, so a
        ' detail load never overlaps a header load or another detail load.
        If gvPrincipal.GetFocusedRowCellValue("gift_card") <> Nothing AndAlso Not BackgroundWorker1.IsBusy AndAlso Not hiloDatos.IsBusy Then
            giftCardSel = gvPrincipal.GetFocusedRowCellValue("gift_card")
            beProgreso.Visibility = BarItemVisibility.Always
            bloqueaBotones(False)
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    Public Sub verDetalleInicio()
        Try
            ' The detail is loaded for the card code taken on the UI thread, and each load replaces TBDet.
            TBDet = Gift_Card_Sede_Central_BL.ListaDetalle(giftCardSel)
        Catch ex As Exception
            ' Caught errors are kept for VerDetalleFin, which shows and clears them.
            msg_error_det = ex.Message
        End Try
    End Sub
    Public Sub VerDetalleFin()
        beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)
        ' Mirrors actualizar_fin: on failure gcDetalle keeps its previous rows, and the message is
        ' cleared so the next load is not treated as failed.
        If msg_error_det <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error_det, My.Resources.problema)
            msg_error_det = ""
        Else
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork1(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        verDetalleInicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Completion is raised on the UI thread, so VerDetalleFin can bind gcDetalle directly.
        VerDetalleFin()
    End Sub
End Class
