' A form that queries stock for a chosen brand and its warehouses and shows the result in a pivot
' grid, which can be exported to Excel. Choosing a brand fills the company and warehouse id lists,
' and the warehouse combo then supplies the ids for the query. A refresh disables the inputs and
' starts the hiloDatos background worker, whose DoWork runs actualizar_inicio to build TB, and
' whose completion runs actualizar_fin to re-enable the inputs and either bind TB or show
' msg_error. Pivot layouts are stored as XML templates, listed as nav bar links that restore them
' when clicked.
Imports System.Configuration
Imports Mantenimientos.Win.Util

Public Class RPL
    ''' <summary>
    ''' Filled on the worker thread and bound to the pivot grid only in actualizar_fin, once the
    ''' worker has finished.
    ''' </summary>
    Private TB As New DataTable
    Private TBMarcas As New DataTable
    Private TBAlmacenes As New DataTable
    ''' <summary>
    ''' Set by the worker when the query throws; actualizar_fin treats any non-empty value as
    ''' failure and then resets it to "".
    ''' </summary>
    Dim msg_error As String
    Dim sucursales As String
    ''' <summary>
    ''' Comma-separated company ids with no repeats, built by procesaAlmacenes and passed to the
    ''' stock query.
    ''' </summary>
    Dim empresas As String = ""
    ''' <summary>
    ''' Comma-separated warehouse ids built by procesaAlmacenes, then overwritten from cboAlmacenes
    ''' at the start of each query.
    ''' </summary>
    Dim almacenes As String = ""
    Dim BL As New TelviZo.BusinessLogic.ConsultasStock_BL
    Dim BLPlantillas As New TelviZo.BusinessLogic.PlantillaERP_BL
    Dim BLKardex As New TelviZo.BusinessLogic.Kardex_BL


    Sub inicio()
        ' Only brands whose flag_marca_tienda is 'S' are listed, and a null flag counts as 'N'.
        TBMarcas = TelviZo.BusinessLogic.Marca_BL.Listar_Todos("ISNULL(flag_marca_tienda,'N')='S'")
        cboMarcas.Properties.DataSource = TBMarcas

        TBAlmacenes = TelviZo.BusinessLogic.Almacen_BL.almacenesSucursales
        cboAlmacenes.Properties.DataSource = TBAlmacenes

        CargaPlantillas()

    End Sub

    Sub nuevo()
        Dim f As New Liquidaciones
        f.ShowDialog()
        ' The list is reloaded only when the dialog sets its Tag to "1".
        If f.Tag = "1" Then actualizar()
    End Sub

    Sub editar()
        ' The same visibility gate also applies when editar is reached by double-clicking the
        ' grid.
        If btnEditar.Visibility <> DevExpress.XtraBars.BarItemVisibility.Always Then Exit Sub

        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then

            Dim f As New CriteriosExteriorEdit
            f.Id = gvPrincipal.GetFocusedRowCellValue("")

            f.ShowDialog()
            If f.Tag = "1" Then actualizar()
        End If


    End Sub

    Sub anular()
        ' Rows with state "05" are skipped without a prompt; all other rows need confirmation
        ' before BL.Anula is called with the row's idpartida and idauditoria.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta = True Then
                If BL.Anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then

            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta = True Then
                ' Deletion is keyed on idpartida only, and the grid is refreshed only when the
                ' call reports success.
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idpartida")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Sub exportar()
        Util.LiberarMemoria()

        If System.IO.Directory.Exists("C:\Torberio-Data") = False Then
            Call System.IO.Directory.CreateDirectory("C:\Torberio-Data")
        End If
        ' The name carries the day-month-year and hour-minute-second of the export, so each file
        ' is stamped to the second.
        Dim archivo = "C:\Torberio-Data\RPL_" + Format(Now, "ddMMyyyy HHmmss") + ".xlsx"


        Dim options As New DevExpress.XtraPrinting.XlsxExportOptionsEx
        ' WYSIWYG keeps the pivot's on-screen layout, while Value mode and RawDataMode write cell
        ' values rather than their display text, and total summaries are left out.
        options.ExportType = DevExpress.Export.ExportType.WYSIWYG
        options.AllowFixedColumns = DevExpress.Utils.DefaultBoolean.True
        options.ShowGridLines = True
        options.ShowTotalSummaries = DevExpress.Utils.DefaultBoolean.False
        options.TextExportMode = DevExpress.XtraPrinting.TextExportMode.Value
        options.RawDataMode = True

        PivotGridControl1.ExportToXlsx(archivo, options)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

    End Sub


    Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Call Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If


    End Sub

    Sub salir()
        Me.Close()
    End Sub

    Sub actualizar()
        ' RunWorkerAsync throws if the worker is already running, so a second refresh is ignored
        ' until the first completes.
        If hiloDatos.IsBusy Then Exit Sub

        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' Inputs stay disabled until actualizar_fin re-enables them, so the worker reads combo
        ' values that cannot change mid-query.
        bloqueaBotones(False)

        ' Both grids are unbound before TB is replaced on the worker thread.
        PivotGridControl1.DataSource = Nothing
        PivotGridControl1.Refresh()

        gcPrincipal.DataSource = Nothing
        gcPrincipal.Refresh()

        hiloDatos.RunWorkerAsync()

        sucursales = cboAlmacenes.EditValue

    End Sub
    

    ''' <summary>
    ''' Enables or disables every editor and search control in GroupControl1 and every bar button,
    ''' with sw=True restoring them.
    ''' </summary>
    Sub bloqueaBotones(sw As Boolean)

        For Each item In GroupControl1.Controls 'bloqueando combos y boton buscar
            If TypeOf item Is DevExpress.XtraEditors.LookUpEdit _
                Or TypeOf item Is DevExpress.XtraEditors.SimpleButton _
                Or TypeOf item Is DevExpress.XtraEditors.DateEdit _
                Or TypeOf item Is DevExpress.XtraEditors.SpinEdit _
                Or TypeOf item Is DevExpress.XtraEditors.TextEdit Then
                item.enabled = sw
            End If
            If TypeOf item Is UC_Buscador_Nuevo Then item.enabled = sw
        Next

        For Each item In BarManager1.Items
            If TypeOf item Is DevExpress.XtraBars.BarLargeButtonItem _
                Or TypeOf item Is DevExpress.XtraBars.BarButtonItem Then
                ' Buttons with a non-empty Tag are left as they are, so their state is not changed
                ' by a refresh.
                If item.tag = "" Then
                    item.enabled = sw
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Runs on the background worker; exceptions are caught and stored in msg_error so
    ''' actualizar_fin can report them.
    ''' </summary>
    Sub actualizar_inicio()
        Try
            Dim lista_almacen As String

            Dim idempresa As Integer

            ' Corporate mode passes company id 0; otherwise the id comes from the idempresa app
            ' setting.
            If CType(chkCorporativo.EditValue, Boolean) = True Then
                idempresa = 0
            Else
                idempresa = ConfigurationManager.AppSettings("idempresa")
            End If


            Dim tbKardex As New DataTable
            almacenes = cboAlmacenes.EditValue

            'recuperando el idalmacen
            Dim lista As String = almacenes
            Dim sep As String() = lista.Split(",")
            ' Only the first id is used to find a warehouse name, e.g. "12,15" gives 12; Val turns
            ' an empty or non-numeric first part into 0.
            Dim idalmacen As Integer = Val(sep(0))

            ' If several rows match, the last one's name wins; if none match, lista_almacen stays
            ' Nothing.
            Dim selected As DataRow() = TBAlmacenes.[Select]("idalmacen='" & idalmacen & "'")
            For Each dr As DataRow In selected
                lista_almacen = dr("almacen")
            Next

            TB = TelviZo.BusinessLogic.ConsultasStock_BL.RPL(idempresa, almacenes, empresas, lista_almacen, idalmacen, cboMarcas.EditValue)

            Dim filtro As String

            ' Current stock for all products is loaded once and then looked up per row, rather
            ' than queried per product.
            tbKardex = BLKardex.StockActual("", 0)

            ' Each row's stock_CD is reset to 0 and then set from the kardex row with the same
            ' product code; e.g. a kardex cantidad of 8 gives 8, a product with no kardex row
            ' keeps 0, and if several rows match, the last one wins.
            For Each dr As DataRow In TB.Rows
                dr("stock_CD") = 0.0
                filtro = "codigo_producto='" & dr("codigo_producto") & "'"
                For Each dr2 As DataRow In tbKardex.Select(filtro)
                    dr("stock_CD") = dr2("cantidad")
                Next
            Next


            ' Marks the stock_CD edits as accepted, so the rows no longer show as modified.
            TB.AcceptChanges()

        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the worker completes and re-enables the inputs whether or not the query failed.
    ''' </summary>
    Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)

        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' TB is bound only on success, so after an error the grids stay empty from the
            ' clearing done in actualizar.
            PivotGridControl1.DataSource = TB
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

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub


    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs)
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As System.Object, e As System.EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub

    Private Sub btnExportarFull_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportarFull.ItemClick

    End Sub

    Private Sub btnBuscar_Click_1(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub cboMarcas_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboMarcas.EditValueChanged
        'filtrando almacenes
        procesaAlmacenes()
    End Sub

    ''' <summary>
    ''' Rebuilds almacenes and empresas from the selected brand's warehouses and pushes the
    ''' warehouse list into cboAlmacenes for the next query.
    ''' </summary>
    Sub procesaAlmacenes()
        Dim tb As New DataTable
        almacenes = ""
        empresas = ""

        ' An empty brand leaves both lists empty and cboAlmacenes unchanged.
        If cboMarcas.EditValue = "" Then Exit Sub

        tb = TelviZo.BusinessLogic.Sucursal_BL.traerAlmacenesPorSucursalMarca(cboMarcas.EditValue)

        For Each r As DataRow In tb.Rows
            almacenes += r("idalmacen") & ","
        Next

        For Each r As DataRow In tb.Rows
            Console.WriteLine(r("idempresa"))
            ' The search wraps ids in commas so that, e.g., id 1 does not match inside 11; rows
            ' with companies 1, 2, 1 give "1,2,".
            If InStr("," & empresas, "," & r("idempresa") & ",") = 0 Then empresas += r("idempresa") & ","
        Next
        ' Both lists come from the same rows, so when almacenes is non-empty empresas is too, and
        ' trimming each trailing comma cannot fail.
        If almacenes <> "" Then
            almacenes = almacenes.Substring(0, almacenes.Length - 1)
            empresas = empresas.Substring(0, empresas.Length - 1)
            cboAlmacenes.EditValue = almacenes
        End If
    End Sub

    Private Sub btnVerPlantillas_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnVerPlantilla.LinkClicked
        Dim f As New PlantillaXML_Lista
        f.VerTodos = True
        f.IDTipo = TelviZo.BusinessEntities.Definiciones.eTipoConsulta.PlantillasDashBoard
        ' The template links are rebuilt only when the list dialog returns OK.
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then CargaPlantillas()
    End Sub

    Sub CargaPlantillas()

        Dim tb As New DataTable

        Try
            ' Old links are cleared first, so a reload does not duplicate entries.
            NavLista2.ItemLinks.Clear()
            tb = BLPlantillas.Lista(TelviZo.BusinessEntities.Definiciones.eTipoConsulta.PlantillasDashBoard, True)
            For i As Integer = 1 To tb.Rows.Count
                Dim NavGrilla_01 As New DevExpress.XtraNavBar.NavBarItem
                NavGrilla_01.Caption = " - " & tb.Rows(i - 1)("plantilla")
                ' The item's Tag holds the template id that Mensajebtn reads back when the link is
                ' clicked.
                NavGrilla_01.Tag = tb.Rows(i - 1)("idplantilla")
                ' Names are numbered from 1 in list order, e.g. navVista_1 for the first template.
                NavGrilla_01.Name = "navVista_" & i
                AddHandler NavGrilla_01.LinkClicked, AddressOf Mensajebtn
                Me.NavLista2.ItemLinks.Add(NavGrilla_01)
            Next
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Mensajebtn(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Try
            Dim IDPlantilla As Integer
            IDPlantilla = CType(sender, DevExpress.XtraNavBar.NavBarItem).Tag
            ' The layout stored for the clicked template replaces the pivot's current fields and
            ' arrangement; data is then refreshed against that layout.
            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(IDPlantilla))
            PivotGridControl1.RefreshData()
            ' The form title takes the template caption, including its leading " - ".
            Me.Text = CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption, My.Resources.ok)

        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub GuardaPlantilla()
        Dim oPlantilla As New TelviZo.BusinessEntities.PlantillaERP_BE
        Try
            ' Id 0 together with the dashboard type makes Agregar store this as a new template.
            oPlantilla.IDPlantilla = 0
            oPlantilla.IDTipo = TelviZo.BusinessEntities.Definiciones.eTipoConsulta.PlantillasDashBoard

            Dim f As New PlantillaXML_Edit
            f.BEPlantillaXML = oPlantilla
            If f.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' The layout is written to a temp file with ".xml" appended to its name, and the
                ' file's text is stored as the template body.
                Dim archivo As String = My.Computer.FileSystem.GetTempFileName & ".xml"
                PivotGridControl1.SaveLayoutToXml(archivo)
                oPlantilla.Archivo = System.IO.File.ReadAllText(archivo)

                If BLPlantillas.Agregar(oPlantilla) Then
                    AlertControl1.Show(Me, "Grabado", "Se Grabo la Vista Actual", My.Resources.ok)
                    ' The nav list is reloaded so the new template appears as a link.
                    CargaPlantillas()
                Else
                    AlertControl1.Show(Me, "Error", "No se agrego la Vista, reintente", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnGuardaPlantilla_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnGuardaPlantilla.LinkClicked
        GuardaPlantilla()
    End Sub
End Class
