' A browse window for cross promotions: on load it sets a date range and fetches matching rows on
' a background worker, then binds them to the grid. A refresh runs in three steps that must stay
' in order: actualizar shows the progress item and locks the inputs, DoWork fills TB or records
' msg_error, and RunWorkerCompleted unlocks the inputs and either shows the error or binds TB. New
' and edit open PromocionesCruzadasEdit modally and reload the list only when that form leaves its
' Tag as "1". Export writes the grid to a temporary .xls file and opens it.
Imports TelviZo.BusinessLogic
Public Class PromocionesCruzadas
    ''' <summary>
    ''' TB and msg_error are written on the worker thread and read back in actualizar_fin on the UI
    ''' thread, and they are the only data passed between the two halves of a refresh.
    ''' </summary>
    Dim TB As New DataTable
    Dim msg_error As String
    Dim BL As New PromocionesCruzadas_BL

    Sub inicio()
        ' New Date keeps only year, month and day, so if today is the 17th the range runs from the
        ' 1st to the 17th of the current month with no time part.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub

    Sub nuevo()
        Dim frm As New PromocionesCruzadasEdit
        frm.ShowDialog()
        ' The list is reloaded only when the edit form has set its Tag to "1"; any other Tag
        ' leaves the grid as it was.
        If frm.Tag = "1" Then actualizar()
    End Sub

    Sub editar()
        ' Double-clicking the grid also reaches editar, so this check stops a double-click from
        ' editing while the Edit button is not shown.
        If btnEditar.Visibility <> DevExpress.XtraBars.BarItemVisibility.Always Then Exit Sub
        Dim frm As PromocionesCruzadasEdit
        ' Nothing opens when the focused row has no id, for example when the grid is empty.
        If gvPrincipal.GetFocusedRowCellValue("idpromocion_cruzada") <> Nothing Then
            frm = New PromocionesCruzadasEdit

            ' Each value is copied from the focused row, so these column names must match the
            ' columns of the table returned by traerTodos.
            frm.Id = gvPrincipal.GetFocusedRowCellValue("idpromocion_cruzada")
            frm.nom_promocion = gvPrincipal.GetFocusedRowCellValue("nom_promocion")
            frm.titulo = gvPrincipal.GetFocusedRowCellValue("titulo")
            frm.fecha_inicio = gvPrincipal.GetFocusedRowCellValue("fecha_inicio")
            frm.fecha_fin = gvPrincipal.GetFocusedRowCellValue("fecha_fin")
            frm.flag_stock_max = gvPrincipal.GetFocusedRowCellValue("flag_stock_max")
            frm.stock_max = gvPrincipal.GetFocusedRowCellValue("stock_max")
            frm.vigencia_inicio = gvPrincipal.GetFocusedRowCellValue("vigencia_inicio")
            frm.vigencia_fin = gvPrincipal.GetFocusedRowCellValue("vigencia_fin")
            frm.Consumo_Actual = gvPrincipal.GetFocusedRowCellValue("consumo_actual")
            frm.importe_minimo = gvPrincipal.GetFocusedRowCellValue("importe_minimo")
            frm.condiciones = gvPrincipal.GetFocusedRowCellValue("condiciones")
            ' Flags are stored as "S"; any other value, including an empty one, leaves the
            ' checkbox unchecked.
            If gvPrincipal.GetFocusedRowCellValue("flag_entre_empresas") = "S" Then
                frm.flag_entre_empresas.Checked = True
            Else
                frm.flag_entre_empresas.Checked = False
            End If
            If gvPrincipal.GetFocusedRowCellValue("flag_genera_vale") = "S" Then
                frm.flag_genera_vale.Checked = True
            Else
                frm.flag_genera_vale.Checked = False
            End If
            frm.importe_vale.EditValue = gvPrincipal.GetFocusedRowCellValue("importe_vale")
            frm.txtClienteOpciones.EditValue = gvPrincipal.GetFocusedRowCellValue("cliente_opciones")
            frm.cboMotivo.Codigo = gvPrincipal.GetFocusedRowCellValue("idmotivo_vale")
            frm.ShowDialog()
            If frm.Tag = "1" Then actualizar()
        End If
    End Sub

    Sub anular()
        'el anular no hace nada
    End Sub

    Sub eliminar()
        'el eliminar no hace nada
    End Sub
    Sub exportar()
        Dim arch As String
        ' The random file name keeps repeated exports from overwriting each other or clashing with
        ' a file still open.
        arch = System.IO.Path.Combine(System.IO.Path.GetTempPath, System.IO.Path.GetRandomFileName & "_promociones_cruzadas.xls")
        gvPrincipal.ExportToXls(arch)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever program the shell associates with .xls.
        Process.Start(arch)
    End Sub

    Sub auditoria()
        'la auditoria no hace nada
    End Sub
    Sub salir()
        Me.Close()
    End Sub
    Sub actualizar()
        ' RunWorkerAsync raises an error if the worker is still busy, so the controls and bar
        ' buttons are locked here and unlocked only in actualizar_fin.
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' With sw False the editors, buttons and UC_Buscador_Nuevo controls placed directly in
    ''' GroupControl1 are disabled, and with True they are enabled again.
    ''' </summary>
    Sub bloqueaBotones(ByVal sw As Boolean)
        For Each ctrl In Me.GroupControl1.Controls
            If TypeOf (ctrl) Is DevExpress.XtraEditors.LookUpEdit Or TypeOf (ctrl) Is DevExpress.XtraEditors.SimpleButton Or TypeOf (ctrl) Is DevExpress.XtraEditors.DateEdit _
                     Or TypeOf (ctrl) Is DevExpress.XtraEditors.SpinEdit Or TypeOf (ctrl) Is DevExpress.XtraEditors.TextEdit Then
                ctrl.enabled = sw
            End If
            If TypeOf (ctrl) Is UC_Buscador_Nuevo Then
                ctrl.enabled = sw
            End If
        Next
        For Each ctrl In Me.BarManager1.Items
            If TypeOf (ctrl) Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' A bar button with any non-empty Tag is skipped, so setting a Tag exempts it from
                ' this locking.
                If ctrl.tag = "" Then
                    ctrl.enabled = sw
                End If
            End If
        Next

    End Sub
    Sub actualizar_inicio()
        Try
            ' Runs on the worker thread and only fills TB, touching no grid control.
            TB = BL.traerTodos(deFechaInicio.EditValue, deFechaFin.EditValue, "")
        Catch ex As Exception
            ' The exception is caught here instead of reaching e.Error, so a failure gets to the
            ' UI only through msg_error.
            msg_error = (ex.Message)
        End Try
    End Sub
    Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)

        ' On error the previous rows stay bound, and msg_error is cleared so that the next refresh
        ' starts without an error.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If


        gcPrincipal.DataSource = TB
        ' Columns are resized to fit the newly bound rows.
        gvPrincipal.BestFitColumns()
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

    ''' <summary>
    ''' Although named Click, this handler is wired to DoubleClick, so double-clicking a row opens
    ''' it for editing.
    ''' </summary>
    Private Sub gcPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
End Class
