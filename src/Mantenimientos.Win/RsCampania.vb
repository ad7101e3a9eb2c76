''' <summary>
''' Lists campaign records in a DevExpress grid and opens an edit dialog to create or modify them.
''' Refreshing works in two halves: actualizar shows the progress item, disables the toolbar, and
''' starts the hiloDatos worker. The worker runs actualizar_inicio, which loads the table off the UI
''' thread. The completion handler runs actualizar_fin, which restores the toolbar and binds the
''' table. TB and msg_error carry the result between the two halves.
''' </summary>
Public Class RsCampania

    Sub inicio()
        actualizar()
    End Sub

    Sub nuevo()
        Dim form As New RsCampaniaEdit
        form.ShowDialog()
        ' The edit dialog sets its Tag to "1" to signal a change, so the list is reloaded only
        ' after a save.
        If form.Tag = "1" Then
            actualizar()
        End If

    End Sub

    Sub editar()
        ' Double-clicking the grid also comes through here, so hiding the edit button disables
        ' editing by double-click as well.
        If Me.btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If Me.gvPrincipal.GetFocusedRowCellValue("IDCAMPANIA") <> Nothing Then
                Dim frm As New RsCampaniaEdit
                frm.Id = CInt(Me.gvPrincipal.GetFocusedRowCellValue("IDCAMPANIA"))
                frm.ShowDialog()
                If frm.Tag = "1" Then
                    actualizar()
                End If
            End If
        End If
    End Sub

    Sub anular()

    End Sub

    Sub eliminar()

    End Sub

    Sub exportar()
        ' GetTempFileName creates an empty file, and the added suffix names a second, separate
        ' file, which the export then writes.
        Dim name_tmp As String = My.Computer.FileSystem.GetTempFileName + "_datos.xls"
        Me.gvPrincipal.ExportToXls(name_tmp)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' The file is opened through its shell association, normally the spreadsheet program
        ' registered for .xls.
        System.Diagnostics.Process.Start(name_tmp)
    End Sub

    Sub auditoria()
        If Me.gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(CInt(Me.gvPrincipal.GetFocusedRowCellValue("idauditoria")))
        Else
            Me.AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    Sub salir()
        Me.Close()
    End Sub

    Sub actualizar()
        ' Disabling the buttons before starting the worker keeps the toolbar from starting a
        ' second load while the worker is busy.
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        Me.hiloDatos.RunWorkerAsync()
    End Sub

    Sub bloqueaBotones(ByVal sw As Boolean)
        ' Only large buttons whose Tag is empty are toggled, so a button given any Tag keeps its
        ' state during a refresh.
        For Each Item As Object In Me.BarManager1.Items
            If TypeOf Item Is DevExpress.XtraBars.BarLargeButtonItem Then
                If Item.tag = "" Then Item.enabled = sw
            End If
        Next
    End Sub

    Dim TB As New DataTable
    Dim msg_error As String
    ''' <summary>
    ''' Runs on the worker thread and touches no controls. A failure is stored as text for
    ''' actualizar_fin instead of being thrown.
    ''' </summary>
    Sub actualizar_inicio()
        Try
            TB = TelviZo.BusinessLogic.Persona_BL.ListarRsCampania("")
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread once the worker finishes, which makes it safe to change controls here.
    ''' </summary>
    Sub actualizar_fin()
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        If msg_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' The message is cleared after it is shown, so the next refresh does not report the
            ' same error again.
            msg_error = ""
        Else
            ' The grid is rebound only on success, so after an error it keeps the rows from the
            ' previous load.
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, _
       e As System.ComponentModel.RunWorkerCompletedEventArgs) _
       Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
    Dim BL As New TelviZo.BusinessLogic.Persona_BL
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs)
        actualizar()
    End Sub

    Private Sub RsCampania_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Double-clicking the grid uses the same path as the edit button.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
End Class
