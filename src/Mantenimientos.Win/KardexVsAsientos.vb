' Compares kardex movements against accounting entries for a chosen date range and, optionally, a
' set of warehouses. A refresh disables the filter controls and toolbar, runs the query on the
' hiloDatos background worker, then re-enables everything. When the worker completes, the form
' either shows the captured error or binds the result table to the grid. TB and msg_error are
' written on the worker thread and read on the UI thread only after completion. From the focused
' row, the user can open the kardex document read-only, export the grid to Excel or view audit
' data.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports System.ComponentModel

Public Class KardexVsAsientos

    ''' <summary>
    ''' Holds the last query result and is bound to the grid only in actualizar_fin.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' A non-empty value means the last load failed; it is cleared after being shown so the next
    ''' refresh starts clean.
    ''' </summary>
    Dim msg_error As String = ""
    Dim BL As New AuditoriaInventarios_BL

    ''' <summary>
    ''' Defaults the range to the current month so far; for example, on the 14th it runs from the
    ''' 1st to the 14th.
    ''' </summary>
    Sub inicio()
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        cboAlmacen.Properties.DataSource = Almacen_BL.traerTodosSB()
    End Sub

    Sub editar()
        ' Double-click also calls this method, so it checks the button's visibility to apply the
        ' same permission as the toolbar.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            'verificar si ya esta abierto el formulario, luego mostrar ese formulario
            'en caso contrario instacia el formulario
            If gvPrincipal.GetFocusedRowCellValue("idkardex") > 0 Then
                ' Forms are tagged with the kardex id, so an already open document is focused
                ' instead of being opened twice.
                For Each frm As Form In Me.MdiParent.MdiChildren
                    If frm.Tag = "DOCUMENTO KARDEX-" & gvPrincipal.GetFocusedRowCellValue("idkardex") Then
                        frm.Focus()
                        Exit Sub
                    End If
                Next
                Dim nuevo As New ParteEdit
                nuevo.IdRegistro = gvPrincipal.GetFocusedRowCellValue("idkardex")
                nuevo.Tag = "DOCUMENTO KARDEX-" & gvPrincipal.GetFocusedRowCellValue("idkardex")
                nuevo.MdiParent = Me.MdiParent
                ' Saving is disabled, so the document opens for viewing only.
                nuevo.btnGrabar.Enabled = False
                nuevo.Show()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Sub exportar()
        ' GetTempFileName creates a temp file, and appending a suffix gives a new path with an
        ' .xlsx extension that Process.Start then opens with the associated program.
        Dim nombre As String = My.Computer.FileSystem.GetTempFileName + "_datos.xlsx"
        gvPrincipal.ExportToXlsx(nombre)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(nombre)
    End Sub

    Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    Sub salir()
        Me.Close()
    End Sub

    Sub actualizar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' When sw is False, input controls are disabled. Only bar buttons whose Tag is empty are
    ''' toggled; in VB a Nothing tag also equals "".
    ''' </summary>
    Sub bloqueaBotones(ByVal sw As Boolean)
        For Each ctl As Object In GroupControl1.Controls
            If TypeOf (ctl) Is LookUpEdit Or _
                TypeOf (ctl) Is SimpleButton Or _
                TypeOf (ctl) Is DateEdit Or _
                TypeOf (ctl) Is SpinEdit Or _
                TypeOf (ctl) Is TextEdit Then
                ctl.enabled = sw
            End If
            If TypeOf (ctl) Is UC_Buscador_Nuevo Then
                ctl.enabled = sw
            End If
        Next
        For Each b As Object In BarManager1.Items
            If TypeOf (b) Is DevExpress.XtraBars.BarLargeButtonItem Then
                If b.tag = "" Then
                    b.enabled = sw
                End If
            End If
        Next
    End Sub

    Sub actualizar_inicio()
        Try
            Dim __filtro As String = ""

            ' Each date bound uses the first eight characters of Definiciones.MiFecha, quoted as a
            ' literal and compared against the date part of A.FECHA.
            __filtro = " AND ( CAST ( A.FECHA AS DATE ) BETWEEN '" & Definiciones.MiFecha(deFechaInicio.EditValue).Substring(0, 8) & _
            "' AND '" & Definiciones.MiFecha(deFechaFin.EditValue).Substring(0, 8) & "') "

            ' With no warehouse chosen, no warehouse clause is added, so all warehouses are
            ' included.
            If cboAlmacen.EditValue = "" Or cboAlmacen.EditValue = Nothing Then
            Else
                Dim almacenes As New List(Of String)
                ' The value is a comma-separated list of ids: each is trimmed, has single quotes
                ' doubled and is quoted. For example, "01, 02" becomes IN ( '01', '02').
                For Each id As String In CStr(cboAlmacen.EditValue).Split(","c)
                    almacenes.Add("'" & id.Trim().Replace("'", "''") & "'")
                Next
                __filtro = __filtro & " AND A.IDALMACEN IN ( " & String.Join(", ", almacenes) & ") "
            End If

            ' This runs on the worker thread, so it only stores the result and does not touch any
            ' controls.
            TB = BL.auditoriaKardexVsAsiento(__filtro)
        Catch ex As Exception
            ' The exception is kept rather than rethrown because actualizar_fin reports it on the
            ' UI thread.
            msg_error = ex.Message
        End Try
    End Sub

    Sub actualizar_fin()
        ' Controls are unlocked whether or not the load failed.
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", msg_error, "", My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
            ' The id columns stay in the table because editar reads idkardex from the focused row;
            ' they are only hidden.
            For Each c As GridColumn In gvPrincipal.Columns
                If c.FieldName = "idkardex" Then
                    c.Visible = False
                End If
                If c.FieldName = "idvoucher" Then
                    c.Visible = False
                End If
            Next
        End If
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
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

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As System.Object, e As System.EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
End Class
