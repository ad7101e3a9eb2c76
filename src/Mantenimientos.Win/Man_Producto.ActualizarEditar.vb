' Implements the product maintenance form's actions: refreshing the product grid in the
' background, opening the create, edit, clone, audit and price-history dialogs, voiding and
' deleting products, exporting the grid to Excel, and narrowing the list to codes imported from a
' spreadsheet. Actualizar copies the filter controls into shared fields, disables the toolbar and
' starts BackgroundWorker1. Actualizar_Inicio runs the Producto_BL query into TB and records any
' error in Msje_Error, and Actualizar_Fin re-enables the toolbar and then either binds TB or shows
' the error. The import handlers write an IN clause into filtroGeneral, which Actualizar snapshots
' into filtroConsulta so that it applies to a single refresh. Which dialogs open depends on
' CredencialSistema and ManProductos.
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports System.Configuration
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.Data
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraGrid.Columns

Partial Public Class Man_Producto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Copy of filtroGeneral taken when a query starts. Actualizar_Fin compares the two to tell
    ''' whether an import set a new filter while that query was running.
    ''' </summary>
    Private filtroConsulta As String = ""

    ''' <summary>
    ''' Only starts a query. TB and the grid are filled later by Actualizar_Inicio and
    ''' Actualizar_Fin, so code that calls this cannot read fresh results right after it returns.
    ''' </summary>
    Public Sub Actualizar()
        ' When ManProductos is False, no refresh ever runs, whoever calls this.
        If (ManProductos = False) Then
            Exit Sub
        End If

        ' A second run is refused while one is in progress. filtroGeneral is not snapshotted in
        ' that case, so a pending import filter is kept for the next refresh.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            ' An empty category selection is sent as an empty code.
            If cbCategoria.EditValue = Nothing Then
                Codigo_Categoria = ""
            Else
                Codigo_Categoria = cbCategoria.EditValue
            End If

            If cbLinea.EditValue = Nothing Then
                Codigo_Linea = ""
            Else
                Codigo_Linea = cbLinea.EditValue
            End If

            ' Splits the marca selection into an array of codes after removing all spaces, so "01,
            ' 02" becomes {"01","02"}.
            Codigo_Marca = cbMarca.EditValue.ToString().Replace(" ", "").Split(",")

            ' TipoBusqueda changes only when filter text is present. With an empty filter, or with
            ' a radio index other than 0 to 2, it keeps its previous value.
            If txtFiltro.EditValue = Nothing Then
                Filtro = ""
            Else
                Filtro = txtFiltro.EditValue
                If rgFiltro.SelectedIndex = 0 Then
                    TipoBusqueda = TelviZo.BusinessEntities.Definiciones.eTipoBusqueda.Codigo
                ElseIf rgFiltro.SelectedIndex = 1 Then
                    TipoBusqueda = TelviZo.BusinessEntities.Definiciones.eTipoBusqueda.Descripcion
                ElseIf rgFiltro.SelectedIndex = 2 Then
                    TipoBusqueda = TelviZo.BusinessEntities.Definiciones.eTipoBusqueda.CodigoBarra
                End If
            End If

            ' Shows the progress item and disables the toolbar actions until Actualizar_Fin
            ' reverses this. Editar and clonar check btnEditar.Enabled, so they do nothing while a
            ' query is running.
            BarEditItem1.Visibility = BarItemVisibility.Always
            btnNuevo.Enabled = False
            btnEditar.Enabled = False
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False
            btnAuditoria.Enabled = False
            filtroConsulta = filtroGeneral
            ' The snapshot must be taken before the worker starts, because Actualizar_Inicio reads
            ' filtroConsulta and not filtroGeneral.
            BackgroundWorker1.RunWorkerAsync()
        End If

    End Sub

    ''' <summary>
    ''' Does the actual query from the fields set by Actualizar. Failures are not rethrown: the
    ''' message goes into Msje_Error, which Actualizar_Fin reads, and the reset at the start keeps
    ''' an earlier error from being reported again.
    ''' </summary>
    Public Sub Actualizar_Inicio()
        Msje_Error = ""

        Try
            ' The stock check box value is passed as the stock flag, so the same setting decides
            ' both the query and the visibility of colStock.
            TB = Producto_BL.Listar_Todos(Filtro, TipoBusqueda, Codigo_Categoria, Codigo_Linea, filtroConsulta, True, "", False, chkStockGlobal.EditValue, Codigo_Marca)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' Runs after the query to restore the toolbar that Actualizar disabled, whether the query
    ''' succeeded or failed.
    ''' </summary>
    Public Sub Actualizar_Fin()

        BarEditItem1.Visibility = BarItemVisibility.Never
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        ' The import filter applies to exactly one refresh. It is cleared whether the query
        ' succeeded or failed, unless a new import replaced it while the query ran.
        If filtroGeneral = filtroConsulta Then
            filtroGeneral = ""
        End If
        ' On error the grid keeps its previous data source.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            GridControl2.DataSource = TB
            ' Sizes the columns to their contents first, then forces GridColumn9 back to a fixed
            ' 50 pixels.
            GridView1.BestFitColumns()
            GridColumn9.Width = 50
        End If
    End Sub

    ''' <summary>
    ''' Chooses the creation dialog by CredencialSistema. The NuevoProducto cases turn product kinds
    ''' on or off with "S"/"N" flags and give each enabled kind its own editor form.
    ''' </summary>
    Public Sub Nuevo()
        Select Case CredencialSistema
            Case eCredencial.Elrerix, eCredencial.Cooperativa, eCredencial.Demo, eCredencial.Textil
                Dim frmNew As New NuevoProducto()
                frmNew.Flag_productosTerminado = "S"
                frmNew.Form_productoTerminado = New ProductoTerminadoEdit()
                frmNew.Flag_telas = "S"
                frmNew.Form_telas = New ProductoTelasEdit()
                frmNew.Flag_avios = "S"
                frmNew.Form_avios = New ProductoAviosEdit()
                frmNew.Flag_otros = "S"
                frmNew.Form_otros = New Man_Producto_Edit()
                frmNew.ShowDialog()
                ' Codigo_padre is empty when nothing was created. Otherwise the new code is put
                ' into the search box and the grid is refreshed, so it shows the new product.
                If Not frmNew.Codigo_padre = "" Then
                    txtFiltro.EditValue = frmNew.Codigo_padre
                    Actualizar()
                End If
            Case eCredencial.Fenmedex
                Dim frmNew As New NuevoProducto()
                frmNew.Flag_productosTerminado = "S"
                frmNew.Form_productoTerminado = New Producto_PT_Edit_fenmedex
                frmNew.Flag_telas = "N"
                frmNew.Form_telas = Nothing

                frmNew.Flag_avios = "N"
                frmNew.Form_avios = Nothing
                frmNew.Flag_otros = "S"
                frmNew.Form_otros = New Man_Producto_Edit()
                frmNew.ShowDialog()
                If Not frmNew.Codigo_padre = "" Then
                    txtFiltro.EditValue = frmNew.Codigo_padre
                    Actualizar()
                End If
            Case eCredencial.Valrito
                Dim frmNew As New NuevoProducto()
                frmNew.Flag_productosTerminado = "S"
                frmNew.Form_productoTerminado = New ProductoTerminadoPlumasEdit()
                ' Only the flags are set for telas and avios here; their forms are never assigned
                ' in this case.
                frmNew.Flag_telas = "N"
                frmNew.Flag_avios = "N"

                frmNew.Flag_otros = "S"
                frmNew.Form_otros = New Man_Producto_Edit()
                frmNew.ShowDialog()
                If Not frmNew.Codigo_padre = "" Then
                    txtFiltro.EditValue = frmNew.Codigo_padre
                    Actualizar()
                End If
            Case eCredencial.talraDor
                Dim frmNew As New NuevoProducto()
                frmNew.Flag_productosTerminado = "S"
                frmNew.Form_productoTerminado = New ProductoEdit_PT_talraDor()
                frmNew.Form_otros = New ProductoEdit_talraDor()
                frmNew.Form_telas = New ProductoEdit_talraDor()
                frmNew.Form_avios = New ProductoEdit_talraDor()
                frmNew.Flag_telas = "S"
                frmNew.Flag_avios = "S"
                frmNew.Flag_otros = "S"
                frmNew.ShowDialog()
                If Not frmNew.Codigo_padre = "" Then
                    txtFiltro.EditValue = frmNew.Codigo_padre
                    Actualizar()
                End If
            Case eCredencial.Rallavia
                Dim frmProducto As New Man_Producto_Edit
                frmProducto.Id_Registro = ""
                frmProducto.ShowDialog()
                ' This credential refreshes after the dialog however it was closed.
                Actualizar()
            Case eCredencial.Mestizo
                Dim frmProducto As New ProductoEdit_Exit
                frmProducto.ShowDialog()
                If Not frmProducto.Codigo_padre = "" Then
                    txtFiltro.EditValue = frmProducto.Codigo_padre
                    Actualizar()
                End If
            Case Else
                Dim Form_general As New Man_Producto_Edit()
                Form_general.Id_Registro = ""
                Form_general.ShowDialog()
                ' The search box takes whatever Id_Registro the dialog left, but the grid is
                ' refreshed only when the dialog set Tag to "1".
                txtFiltro.EditValue = Form_general.Id_Registro
                If Form_general.Tag = "1" Then
                    Actualizar()
                End If

        End Select

    End Sub
    ''' <summary>
    ''' With ManProductos False, the editor opens without the toolbar check and without a refresh
    ''' afterwards, because Actualizar would exit at once in that mode anyway.
    ''' </summary>
    Public Sub Editar(ByVal codigo_producto As String)

        If (ManProductos = False) Then
            If (Not codigo_producto = "") Then
                Select Case CredencialSistema
                    Case eCredencial.Rallavia
                        Dim frmProducto As New Man_Producto_Edit
                        frmProducto.Id_Registro = codigo_producto
                        frmProducto.ShowDialog()
                    Case eCredencial.Elrerix
                        Dim frmProducto As New ProductoCompletoEdit
                        frmProducto.Id_Registro = codigo_producto
                        frmProducto.ShowDialog()
                    Case Else
                        Dim Form_general As New Man_Producto_Edit()
                        Form_general.Id_Registro = codigo_producto
                        Form_general.ShowDialog()
                End Select

            End If
            Exit Sub
        End If

        If (ManProductos = True) Then
            ' With ManProductos True, editing requires btnEditar to be visible and enabled. The
            ' Enabled check also blocks editing while a background query is running.
            If (btnEditar.Visibility = BarItemVisibility.Always And btnEditar.Enabled) Then
                If Not codigo_producto = "" Then
                    Select Case CredencialSistema
                        Case eCredencial.Rallavia
                            Dim frmProducto As New Man_Producto_Edit
                            frmProducto.Id_Registro = codigo_producto
                            frmProducto.ShowDialog()
                            ' The grid is reloaded only when the editor marks a save by setting
                            ' Tag to "1".
                            If frmProducto.Tag = "1" Then
                                Actualizar()
                            End If
                        Case eCredencial.Elrerix
                            Dim frmProducto As New ProductoCompletoEdit
                            frmProducto.Id_Registro = codigo_producto
                            frmProducto.ShowDialog()
                            If frmProducto.Tag = "1" Then
                                Actualizar()
                            End If
                        Case Else
                            Dim Form_general As New Man_Producto_Edit()
                            Form_general.Id_Registro = codigo_producto
                            ' Only the default editor gets flag_solo_padre, and it reads this from
                            ' the focused grid row, not from the codigo_producto argument.
                            Form_general.Solo_padre = GridView1.GetFocusedRowCellValue("flag_solo_padre")
                            Form_general.ShowDialog()
                            If Form_general.Tag = "1" Then
                                Actualizar()
                            End If
                    End Select

                Else
                    AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Cloning uses the focused grid row and is gated by the same btnEditar checks as Editar.
    ''' </summary>
    Public Sub clonar()
        If (btnEditar.Visibility = BarItemVisibility.Always And btnEditar.Enabled) Then
            If Not GridView1.GetFocusedRowCellValue("codigo_producto") = "" Then

                Select Case CredencialSistema
                    Case eCredencial.Rallavia
                        Dim frmProducto As New Man_Producto_Edit
                        ' For this credential the row is opened through Id_Registro, as in
                        ' editing; the other credentials pass it as Idclonar.
                        frmProducto.Id_Registro = GridView1.GetFocusedRowCellValue("codigo_producto")
                        frmProducto.ShowDialog()
                    Case Else
                        Dim Form_general As New Man_Producto_Edit()
                        Form_general.Idclonar = GridView1.GetFocusedRowCellValue("codigo_producto")
                        Form_general.ShowDialog()
                End Select

                ' Refreshes after either dialog closes, whether or not a copy was saved.
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Exports the grid with a timestamped name to the configured folder (module 30 with ruta_xls
    ''' set), or otherwise to a temp file that is then opened.
    ''' </summary>
    Public Sub Exportar()
        Dim xlsFile As String
        Dim xlsOptionEx As New XlsExportOptionsEx()
        xlsOptionEx.ExportType = DevExpress.Export.ExportType.Default
        ' The folder from ruta_xls and the file name are joined directly, so the setting must end
        ' with a path separator.
        If Idmodulo = 30 And Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("ruta_xls")) Then
            ' Views with fewer than 65000 rows go to .xls; larger ones go to .xlsx. For example,
            ' 70000 rows produce an .xlsx file.
            If GridView1.RowCount < 65000 Then
                xlsFile = "Productos_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".xls"
                GridView1.ExportToXls(ConfigurationManager.AppSettings("ruta_xls") & xlsFile)
            Else
                xlsFile = "Productos_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".xlsx"
                GridView1.ExportToXlsx(ConfigurationManager.AppSettings("ruta_xls") & xlsFile)
            End If

            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", xlsFile), "OK", My.Resources.ok)
        Else
            If GridView1.RowCount < 65000 Then
                ' GetTempFileName supplies a unique base path, and the suffix added to it names
                ' the actual export file.
                xlsFile = My.Computer.FileSystem.GetTempFileName & "_Productos.xls"
                GridView1.ExportToXls(xlsFile, xlsOptionEx)
            Else
                xlsFile = My.Computer.FileSystem.GetTempFileName & "_Productos.xlsx"
                GridView1.ExportToXlsx(xlsFile)
            End If
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            ' Opens the exported file with the program Windows associates with its extension.
            System.Diagnostics.Process.Start(xlsFile)
        End If

    End Sub
    ''' <summary>
    ''' Opens the audit viewer for the focused row's idauditoria. Any exception is shown as an alert
    ''' instead of being raised.
    ''' </summary>
    Public Sub Auditoria()

        Try
            If Not GridView1.GetFocusedRowCellValue("codigo_producto") = "" Then
                Dim Frm_Auditoria = New Ver_Auditoria
                Frm_Auditoria.Id_Registro = GridView1.GetFocusedRowCellValue("idauditoria")
                Frm_Auditoria.ShowDialog()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Opens a new price-history window for the focused product as an MDI child of this form's
    ''' parent, starting from January 1 of the current year.
    ''' </summary>
    Private Sub btnHistorialPrecios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHistorialPrecios.ItemClick
        If Not GridView1.GetFocusedRowCellValue("codigo_producto") = "" Then
            Dim X As New HistorialPrecios
            X.Codigo_producto = GridView1.GetFocusedRowCellValue("codigo_producto")
            X.MdiParent = Me.MdiParent
            X.Fecha_inicio = New DateTime(Now.Year, 1, 1)
            If X.Visible Then
                X.Focus()
            Else
                X.Show()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Asks for confirmation, then voids the focused product using its code and idauditoria, and
    ''' reloads the grid only if Producto_BL.anular returns True.
    ''' </summary>
    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        If Not GridView1.GetFocusedRowCellValue("codigo_producto") = "" Then
            Dim frmMensaje As New Mensaje_Confirmacion
            frmMensaje.Titulo = "Productos"
            frmMensaje.Mensaje = "¿Esta seguro de anular el código : " & GridView1.GetFocusedRowCellValue("codigo_producto") & "?"
            frmMensaje.ShowDialog()
            If frmMensaje.Respuesta Then
                If Producto_BL.anular(GridView1.GetFocusedRowCellValue("codigo_producto"), GridView1.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo en código: " & GridView1.GetFocusedRowCellValue("codigo_producto"), "", My.Resources.accept)
                    Actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo el código seleccionado", "", My.Resources.problema)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
        End If
    End Sub

    Private Sub btnClonar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClonar.ItemClick
        clonar()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar(GridView1.GetFocusedRowCellValue("codigo_producto"))

    End Sub

    ''' <summary>
    ''' Deletes after confirmation and interprets the string Producto_BL.eliminar returns: "OK"
    ''' means deleted, "ERROR" means not deleted, and any other text names where the code is still
    ''' in use. Only in ManProductos mode is the grid refreshed after a success.
    ''' </summary>
    Public Sub eliminar(ByVal codigo_producto As String)
        Try
            If (ManProductos = False) Then
                If Not codigo_producto = "" Then
                    Dim frmMensaje As New Mensaje_Confirmacion
                    frmMensaje.Titulo = "Productos"
                    frmMensaje.Mensaje = "¿Esta seguro de eliminar el código : " & codigo_producto & "?"
                    frmMensaje.ShowDialog()
                    If frmMensaje.Respuesta Then
                        Dim rpt As String = Producto_BL.eliminar(codigo_producto)
                        If rpt = "OK" Then
                            AlertControl1.Show(Me, "Éxito", "Se elimino en código: " & codigo_producto, "", My.Resources.accept)
                        ElseIf rpt = "ERROR" Then
                            AlertControl1.Show(Me, "Denegado", "No se elimino el código seleccionado", "", My.Resources.problema)
                        Else
                            AlertControl1.Show(Me, "Denegado", "El código se encontro en " & rpt & ", no puede ser eliminado.", "", My.Resources.problema)
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
                End If
                Exit Sub
            End If

            If (ManProductos = True) Then
                If Not codigo_producto = "" Then
                    Dim frmMensaje As New Mensaje_Confirmacion
                    frmMensaje.Titulo = "Productos"
                    frmMensaje.Mensaje = "¿Esta seguro de eliminar el código : " & codigo_producto & "?"
                    frmMensaje.ShowDialog()
                    If frmMensaje.Respuesta Then
                        Dim rpt As String = Producto_BL.eliminar(codigo_producto)
                        If rpt = "OK" Then
                            AlertControl1.Show(Me, "Éxito", "Se elimino en código: " & codigo_producto, "", My.Resources.accept)
                            Actualizar()
                        ElseIf rpt = "ERROR" Then
                            AlertControl1.Show(Me, "Denegado", "No se elimino el código seleccionado", "", My.Resources.problema)
                        Else
                            AlertControl1.Show(Me, "Denegado", "El código se encontro en " & rpt & ", no puede ser eliminado.", "", My.Resources.problema)
                        End If
                    End If
                Else
                    AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
                End If
                Exit Sub
            End If


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try



    End Sub

    ''' <summary>
    ''' Keeps colStock in step with the check box, matching the stock flag that Actualizar_Inicio
    ''' sends to the query.
    ''' </summary>
    Private Sub chkStockGlobal_CheckedChanged(sender As Object, e As EventArgs) Handles chkStockGlobal.CheckedChanged
        If chkStockGlobal.EditValue Then
            colStock.Visible = True
        Else
            colStock.Visible = False
        End If
    End Sub

    Private Sub CargarMarca()
        cbMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
    End Sub

    ''' <summary>
    ''' Narrows the next refresh to the product codes in the imported template. Each code is quoted
    ''' with any single quotes doubled, joined with commas, and the last comma is removed, so A1 and
    ''' O'K become 'A1','O''K'.
    ''' </summary>
    Private Sub btnImportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Dim codigosImportados As String
        Dim x As New ImportarPlantilla
        Dim numcolumnas As Integer = 0
        x.ShowDialog()
        If x.Tag = 1 Then
            codigosImportados = ""
            TB_Generar = x.Tabla
            For Each r As DataRow In TB_Generar.Rows
                codigosImportados = codigosImportados & "'" & r.Item("codigo_producto").ToString().Replace("'", "''") & "',"
            Next
            codigosImportados = codigosImportados.Substring(0, codigosImportados.Length - 1)
            ' This clause is snapshotted by Actualizar and cleared in Actualizar_Fin, so it
            ' affects only one refresh.
            filtroGeneral = "a.codigo_producto in (" & codigosImportados & ")"
            Actualizar()
        End If
    End Sub

    ''' <summary>
    ''' Works like btnImportar_ItemClick, but clears any pending import filter first, so cancelling
    ''' the dialog also drops it.
    ''' </summary>
    Private Sub btnActAtributos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActAtributos.ItemClick
        Dim codigosImportados As String
        Dim ActAtributos As New ImportarAtributos
        filtroGeneral = ""
        ActAtributos.ShowDialog()
        ' Tag is compared with the number 1 here, whereas the editors' Tag is compared with the
        ' string "1".
        If ActAtributos.Tag = 1 Then
            codigosImportados = ""
            TBExcel = ActAtributos.Tabla
            For Each r As DataRow In TBExcel.Rows
                codigosImportados = codigosImportados & "'" & r.Item("codigo_producto").ToString().Replace("'", "''") & "',"
            Next
            codigosImportados = codigosImportados.Substring(0, codigosImportados.Length - 1)
            filtroGeneral = "a.codigo_producto in (" & codigosImportados & ")"
            Actualizar()
        End If
    End Sub

End Class
