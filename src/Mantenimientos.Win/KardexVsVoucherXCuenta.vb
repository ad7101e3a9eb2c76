' Loads an audit listing of kardex entries against accounting entries for a date range and an
' optional set of warehouses, with the query run off the UI thread. actualizar shows the progress
' item, disables the inputs and starts hiloDatos. Its DoWork handler runs actualizar_inicio, which
' builds the filter and fills TB, or stores the exception text in msg_error. RunWorkerCompleted
' then runs actualizar_fin, which re-enables the inputs and either reports the error or binds TB
' to the grid. editar opens the focused kardex document in the MDI parent, reusing a window that
' is already open.
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Columns
Public Class KardexVsVoucherXCuenta
    ''' <summary>
    ''' TB and msg_error are written on the worker thread in actualizar_inicio and read on the UI
    ''' thread in actualizar_fin, which only runs after DoWork has finished.
    ''' </summary>
    Dim TB As New DataTable : Dim msg_error As String = "" : Dim BL As New AuditoriaInventarios_BL
    Public Sub inicio()
        ' The default range runs from the first day of the current month through today.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        cboAlmacen.Properties.DataSource = Almacen_BL.traerTodosSB
    End Sub
    Public Sub editar()
        ' The visibility of btnEditar gates both the button and the grid double-click, so hiding
        ' the button also disables editing by double-click.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If gvPrincipal.GetFocusedRowCellValue("idkardex") > 0 Then
                For Each sub_win In Me.MdiParent.MdiChildren
                    ' The tag marks one window per record. Editing record 42 twice focuses the
                    ' open window tagged "DOCUMENTO KARDEX-42" instead of opening a duplicate.
                    If sub_win.Tag = "DOCUMENTO KARDEX-" & gvPrincipal.GetFocusedRowCellValue("idkardex") Then
                        sub_win.Focus() : Exit Sub
                    End If
                Next
                Dim vNewForm As New ParteEdit : vNewForm.IdRegistro = gvPrincipal.GetFocusedRowCellValue("idkardex")
                vNewForm.Tag = "DOCUMENTO KARDEX-" & gvPrincipal.GetFocusedRowCellValue("idkardex")
                ' Save is disabled, so the document opens from this view for viewing only.
                vNewForm.MdiParent = Me.MdiParent : vNewForm.btnGrabar.Enabled = False : vNewForm.Show()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Public Sub exportar()
        ' GetTempFileName creates an empty temp file. Appending the suffix gives a separate path
        ' ending in "_datos.xlsx" for the export.
        Dim ruta As String = My.Computer.FileSystem.GetTempFileName & "_datos.xlsx"
        gvPrincipal.ExportToXlsx(ruta)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' This opens the exported file with whatever application is associated with .xlsx.
        Process.Start(ruta)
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
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' Controls are locked before the worker starts so the search cannot call RunWorkerAsync
        ' again while it is busy, which would throw.
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub bloqueaBotones(sw As Boolean)
        For Each cajaTK In Me.GroupControl1.Controls
            If TypeOf cajaTK Is DevExpress.XtraEditors.LookUpEdit Or TypeOf cajaTK Is DevExpress.XtraEditors.SimpleButton Or TypeOf cajaTK Is DevExpress.XtraEditors.DateEdit Or TypeOf cajaTK Is DevExpress.XtraEditors.SpinEdit Or TypeOf cajaTK Is DevExpress.XtraEditors.TextEdit Then
                cajaTK.enabled = sw
            End If
            If TypeOf cajaTK Is UC_Buscador_Nuevo Then cajaTK.enabled = sw
        Next
        For Each objeto In Me.BarManager1.Items
            If TypeOf objeto Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Bar buttons with a non-empty Tag are never toggled here.
                If objeto.tag = "" Then objeto.enabled = sw
            End If
        Next
    End Sub

    Public Sub actualizar_inicio()
        Try
            Dim where As String = ""
            ' Both bounds are inclusive, and casting to DATE ignores the time of day. Only the
            ' first eight characters of MiFecha's output are used.
            where = " AND ( CAST ( A.FECHA AS DATE ) BETWEEN '" & BusinessEntities.Definiciones.MiFecha(deFechaInicio.EditValue).Substring(0, 8) & "' AND '" & BusinessEntities.Definiciones.MiFecha(deFechaFin.EditValue).Substring(0, 8) & "') "
            ' An empty or Nothing selection applies no warehouse filter.
            If cboAlmacen.EditValue = "" Or cboAlmacen.EditValue = Nothing Then
            Else : where &= " AND A.IDALMACEN IN ( " & listaAlmacenes(cboAlmacen.EditValue) & ") "
            End If
            ' Any exception here is captured into msg_error instead of escaping the worker.
            TB = BL.auditoriaKardexVsAsiento(where)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' The comma-separated selection is split, blank parts are skipped, and each part is parsed as
    ''' Long, so only numeric ids reach the SQL text. For example, " 3, 12,,7" becomes "3, 12, 7". A
    ''' non-numeric part throws and is reported through msg_error.
    ''' </summary>
    Private Function listaAlmacenes(valor As Object) As String
        Dim ids As New List(Of String)
        For Each parte As String In valor.ToString.Split(","c)
            If parte.Trim <> "" Then ids.Add(Long.Parse(parte.Trim, Globalization.CultureInfo.InvariantCulture).ToString(Globalization.CultureInfo.InvariantCulture))
        Next
        Return String.Join(", ", ids)
    End Function
    Public Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        ' On error the grid keeps its previous data. msg_error is cleared so the next refresh
        ' starts clean.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", msg_error, "", My.Resources.problema) : msg_error = ""
        Else
            gcPrincipal.DataSource = TB : gvPrincipal.BestFitColumns()
            ' The id columns are hidden but stay in the view, so editar can still read idkardex
            ' from the focused row.
            For Each Columna As GridColumn In gvPrincipal.Columns
                If Columna.FieldName = "idkardex" Then Columna.Visible = False
                If Columna.FieldName = "idvoucher" Then Columna.Visible = False
            Next
        End If
    End Sub

    '--------------------------------------------------------------------------------------ASIGNAR EVENTOS A LOS BOTONES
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
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Private Sub gcPrincipal_Click(sender As System.Object, e As System.EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
End Class
