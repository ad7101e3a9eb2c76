' Shows an external report in an embedded web browser and wires the toolbar buttons to the form's
' actions. On load, inicio fills the date range and calls actualizar, which points the browser at
' a fixed report address; the refresh and search buttons repeat that same navigation. nuevo opens
' a Liquidaciones dialog and reloads only when the dialog reports success. The hiloDatos
' background worker opens a fixed web address, and when it completes, actualizar_fin re-enables
' the controls and shows any pending msg_error text.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports System.Windows.Forms

Public Class DashboardExterno

    Dim TB As New DataTable
    Dim msg_error As String
    Dim BL

    Public Sub inicio()
        ' Day 1 of the current month and year, so any date in March gives March 1.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        ' Rebuilding the date from its parts drops the time of day, so today at 15:30 becomes
        ' today at midnight.
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub

    Public Sub nuevo()
        Dim DW As New Liquidaciones

        DW.ShowDialog()
        ' Tag is compared with the string "1"; any other value, including a dialog closed without
        ' setting it, skips the reload.
        If DW.Tag = "1" Then
            actualizar()
        End If
        ' Disposed only after Tag is read, because a form shown with ShowDialog is not disposed
        ' when it closes.
        DW.Dispose()
    End Sub

    Public Sub editar()
        If btnEditar.Visibility = BarItemVisibility.Always Then
        End If
    End Sub

    Public Sub anular()
    End Sub

    Public Sub eliminar()
    End Sub

    Public Sub exportar()
    End Sub

    Public Sub auditoria()
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()
        ' The address does not use deFechaInicio or deFechaFin, so every refresh loads the same
        ' page.
        WebBrowser1.Navigate(New Uri("https://app.powerbi.com/groups/YOUR_GROUP_ID/reports/YOUR_REPORT_ID?ctid=YOUR_TENANT_ID"))
    End Sub

    ''' <summary>
    ''' sw True enables and False disables; only direct children of GroupControl1 are visited, not
    ''' controls nested inside them.
    ''' </summary>
    Public Sub bloqueaBotones(sw As Boolean)
        Dim ctrl As Object
        For Each ctrl In GroupControl1.Controls
            If TypeOf ctrl Is LookUpEdit Or TypeOf ctrl Is SimpleButton Or TypeOf ctrl Is DateEdit Or TypeOf ctrl Is SpinEdit Or TypeOf ctrl Is TextEdit Then
                ctrl.enabled = sw
            End If

            If TypeOf ctrl Is UC_Buscador_Nuevo Then
                ctrl.enabled = sw
            End If
        Next

        For Each ctrl In BarManager1.Items
            If TypeOf ctrl Is BarLargeButtonItem Then
                ' Buttons with a non-empty Tag are left as they are, whatever sw is.
                If ctrl.tag = "" Then
                    ctrl.enabled = sw
                End If
            End If
        Next

    End Sub

    Public Sub actualizar_inicio()
        Dim procesSql As String = "http://www.google.com"
        ' Process.Start with a URL string hands the address to the shell to open in its default
        ' handler.
        Process.Start(procesSql)
    End Sub

    Public Sub actualizar_fin()
        ' Hides the progress item and unlocks the controls that were disabled while the work ran.
        beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)

        If msg_error <> "" Then
            ' msg_error is cleared after the alert, so a later completion does not repeat the same
            ' message.
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
        End If
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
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
        ' Runs on the worker thread, so it should not touch the form's controls.
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        ' Raised once the DoWork handler has returned, which lets actualizar_fin hide the progress
        ' item and re-enable the buttons.
        actualizar_fin()
    End Sub


    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs)
        editar()
    End Sub

End Class
