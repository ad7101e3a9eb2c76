' Shows warehouse stock balances in a pivot grid and manages saved pivot layouts ("plantillas")
' for that grid. CargarDatos copies the warehouse combo, filter text and search-type radio group
' into the properties, locks the buttons and starts BackgroundWorker1. The worker runs
' CargarDatos_Inicio, which fills TB or records Msje_Error. On completion, CargarDatos_Fin unlocks
' the buttons and binds TB or reports the error, so TB and Msje_Error are the state handed between
' the two halves. Layouts are stored as XML through BLPlantillas and listed as nav bar links whose
' Tag holds the template id.
Imports DevExpress.XtraBars
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports System.ComponentModel

Public Class AnalisisStock

    ''' <summary>
    ''' Read from the "flag_stock_cero_consultas" app setting in Inicio and passed unchanged to
    ''' Listar_Saldos_Almacen.
    ''' </summary>
    Dim Flag_Stock_Cero_Consultas As String
    ''' <summary>
    ''' An empty string means the last load succeeded; CargarDatos_Inicio writes it and
    ''' CargarDatos_Fin reads it.
    ''' </summary>
    Dim Msje_Error As String
    ''' <summary>
    ''' Written on the worker thread and bound to the pivot only in CargarDatos_Fin, after the
    ''' worker has completed.
    ''' </summary>
    Dim TB As DataTable
    Dim BESucursal As New Sucursal_BE
    ''' <summary>
    ''' A single instance that lists, fetches and adds templates for this form.
    ''' </summary>
    Dim BLPlantillas As New PlantillaERP_BL

    ''' <summary>
    ''' These four properties are the query parameters: CargarDatos fills them from the controls,
    ''' and CargarDatos_Analisis does the reverse so a caller can set them first and then run the
    ''' query.
    ''' </summary>
    Property TipoBusqueda As Definiciones.eTipoBusqueda
    Property idmodulo As Integer
    Property Codigo_Almacen As String
    Property Filtro As String

    ''' <summary>
    ''' Only a running load needs confirmation. Yes requests cancellation and lets the form close.
    ''' No or Cancel sets e.Cancel and keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub Con_ListaVentas_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnBuscar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        CargarDatos()
    End Sub
    ''' <summary>
    ''' Relabels grand-total headers. The default "Grand Total" becomes "TOTAL  ", and any other
    ''' grand-total text such as "Stock" becomes "TOTAL  Stock".
    ''' </summary>
    Private Sub PivotGridControl1_FieldValueDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs)
        If e.ValueType = PivotGridValueType.GrandTotal Then
            e.DisplayText = "TOTAL  " & IIf(e.DisplayText = "Grand Total", "", e.DisplayText)
        End If
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        CargarDatos_Inicio()
        ' Cancellation is checked once, after the query returns, so a running query is not
        ' interrupted. Flagging the result as cancelled makes RunWorkerCompleted skip binding.
        e.Cancel = BackgroundWorker1.CancellationPending
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' IsDisposed guards against touching controls after the form has closed while the query
        ' was running.
        If e.Cancelled OrElse Me.IsDisposed Then Exit Sub
        CargarDatos_Fin()
    End Sub
    Public Sub validaUsuario()
        Try
            ' In BarItemVisibility, 0 is Always and 1 is Never, so the export button is shown only
            ' when the user has export access.
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.AnalisisStock, Definiciones.eTipoAcceso.Exportar), 0, 1)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Exportar()
        Dim ExportOpts As New XlsExportOptionsEx
        Dim ExportXLsxOpts As New XlsxExportOptionsEx
        ExportOpts.ExportType = DevExpress.Export.ExportType.WYSIWYG
        ExportXLsxOpts.ExportType = DevExpress.Export.ExportType.WYSIWYG
        Dim NombreArchivo As String
        ' With POS_Online and a configured "ruta_xls", a timestamped .xls is written to that
        ' folder. The setting is concatenated directly to the file name, so it must end in a path
        ' separator, and the file is not opened. Otherwise the grid is exported as .xlsx to the
        ' temp folder and opened with its default application.
        If idmodulo = eModulo.POS_Online And System.Configuration.ConfigurationManager.AppSettings("ruta_xls") <> Nothing Then
            NombreArchivo = "Analisis_Stock_" & Date.Now.ToString("yyyyMMddHHmmss") & ".xls"
            PivotGridControl1.ExportToXls(System.Configuration.ConfigurationManager.AppSettings("ruta_xls") & NombreArchivo, ExportOpts)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", NombreArchivo), "OK", My.Resources.ok)
        Else
            ' GetTempFileName returns a unique path; appending a suffix gives the export its own
            ' distinct file name.
            NombreArchivo = My.Computer.FileSystem.GetTempFileName() & "_Analisis_Stock.xlsx"
            PivotGridControl1.ExportToXlsx(NombreArchivo, ExportXLsxOpts)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            Process.Start(NombreArchivo)
        End If
    End Sub
    ''' <summary>
    ''' Runs on Load. Controls are configured before any data is requested, and the data itself
    ''' loads only when CargarDatos runs.
    ''' </summary>
    Public Sub Inicio()
        validaUsuario()
        chkStockCorporativo.Visible = False
        Try
            Flag_Stock_Cero_Consultas = System.Configuration.ConfigurationManager.AppSettings("flag_stock_cero_consultas")
            validaUsuario()
            personaliza()
            CargaPlantillas()
            ' Both branches set the same combo source. POS_Online also checks CheckEdit1, which
            ' turns on row totals through CheckEdit1_CheckedChanged.
            If idmodulo = eModulo.POS_Online Then
                cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
                chkStockCorporativo.Visible = False
                CheckEdit1.EditValue = True
            Else
                cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
            End If

            ' Adjusts the z-order so the docked right panel is drawn above the group and the pivot
            ' grid.
            GroupControl1.SendToBack()
            PivotGridControl1.SendToBack()
            hideContainerRight.BringToFront()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Sets column visibility per system credential. The corporate-stock checkbox, which Inicio
    ''' hides, is shown again only for BIO and Demo.
    ''' </summary>
    Public Sub personaliza()
        Select Case CredencialSistema
            Case eCredencial.Tortevex, eCredencial.Brilero, eCredencial.Contadero, eCredencial.Ferreteria
                colCodigoBarras.Visible = False
                colTemporada.Visible = False
                colTalla.Visible = False
                colColor.Visible = False
            Case eCredencial.Prirafen
                colCajas.Visible = True
                colBotellas.Visible = True
                colCantidad.Visible = False
            Case eCredencial.BIO, eCredencial.Demo
                chkStockCorporativo.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Val yields 0 for a missing or non-numeric "idsucursal" setting, so nothing changes then. A
    ''' branch whose idalmacen is 0 also leaves the combo as it is.
    ''' </summary>
    Public Sub almacenPorDefecto()
        If Val(System.Configuration.ConfigurationManager.AppSettings("idsucursal")) > 0 Then
            BESucursal = Sucursal_BL.traerSucursalPorID(System.Configuration.ConfigurationManager.AppSettings("idsucursal"))

            If BESucursal.idalmacen <> 0 Then
                cbAlmacen.EditValue = CStr(BESucursal.idalmacen)
            End If
        End If

    End Sub
    Public Sub CargarDatos()
        If cbAlmacen.EditValue = Nothing Then
            Codigo_Almacen = ""
        Else
            Codigo_Almacen = cbAlmacen.EditValue
        End If
        If txtFlitro.EditValue = Nothing Then
            Filtro = ""
        Else
            Filtro = txtFlitro.EditValue
            If rgFiltro.SelectedIndex = 0 Then
                TipoBusqueda = eTipoBusqueda.Codigo
            ElseIf rgFiltro.SelectedIndex = 1 Then
                TipoBusqueda = eTipoBusqueda.Descripcion
            ElseIf rgFiltro.SelectedIndex = 2 Then
                TipoBusqueda = eTipoBusqueda.CodigoBarra
            ElseIf rgFiltro.SelectedIndex = 3 Then
                TipoBusqueda = eTipoBusqueda.Todos
            End If
        End If

        ' Disabling both triggers prevents a second RunWorkerAsync while busy, which would throw.
        ' CargarDatos_Fin re-enables them.
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        BarEditItem1.Visibility = BarItemVisibility.Always
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Public Sub CargarDatos_Inicio()
        Msje_Error = ""
        Try
            'consulta a procedimiento almacenado para TODOS LOS PRODUCTOS
            TB = ConsultasStock_BL.Listar_Saldos_Almacen(Me.Codigo_Almacen, "", Nothing, Nothing, Nothing, Me.Filtro, Me.TipoBusqueda, False, Flag_Stock_Cero_Consultas, False, chkStockCorporativo.EditValue)
            ' Applies only when the credential is Prirafen; other credentials bind the table
            ' exactly as it was returned.
            If CredencialSistema = eCredencial.Prirafen Then
                ' These two columns feed the pivot fields "cajas" and "botellas", which
                ' personaliza shows only for Prirafen. That is why they are added only under that
                ' credential.
                TB.Columns.Add("cajas", GetType(Integer))
                TB.Columns.Add("botellas", GetType(Integer))
                Dim tbdetalles As New DataTable
                For Each row As DataRow In TB.Rows
                    Dim cajas As Decimal = 0
                    Dim botellas As Decimal = 0
                    Dim cantidad As Decimal = 0
                    Dim residuo As Decimal = 0
                    Dim cantidad_repetida As Decimal = 0
                    Dim total_factor_repetidos As Decimal = 0
                    ' Unit "04" is taken as already counted in boxes, so cajas equals the stock
                    ' and botellas is 0. Any other unit is converted using its detail rows.
                    If row("codigo_unimed") <> "04" Then
                        tbdetalles = Unidad_Medida_BL.ListaDetalles(row("codigo_unimed"))
                        ' If a unit has no detail rows, cajas and botellas are left unset (DBNull)
                        ' for that row.
                        If tbdetalles.Rows.Count > 0 Then
                            For Each rowdetalle As DataRow In tbdetalles.Rows
                                ' Rows flagged "S" in flag_predeterminado are skipped. cajas and
                                ' botellas both take the last other detail row's factor. Example:
                                ' stock 27 with factor 12 gives cajas 2.25 and botellas 3.
                                If rowdetalle.Item("flag_predeterminado") <> "S" Then
                                    cajas = row.Item("stock_fecha") / rowdetalle.Item("factor_alm_multiplica_por")
                                    botellas = row.Item("stock_fecha") Mod rowdetalle.Item("factor_alm_multiplica_por")
                                End If
                            Next
                            ' Fix truncates toward zero, so 2.25 becomes 2 boxes, while botellas
                            ' keeps the Mod remainder.
                            row.Item("cajas") = Fix(cajas)
                            row.Item("botellas") = botellas
                        End If
                    Else
                        row.Item("cajas") = row.Item("stock_fecha")
                        row.Item("botellas") = 0
                    End If


                Next
            End If
            ' Marks the added column values as unchanged before the table is handed to the grid.
            TB.AcceptChanges()
        Catch ex As Exception
            ' The exception is caught here rather than rethrown, so the UI thread can show it in
            ' CargarDatos_Fin.
            Msje_Error = ex.Message
        End Try
    End Sub
    Public Sub CargarDatos_Fin()
        BarEditItem1.Visibility = BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        ' On error the pivot keeps its previous data source.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Sin Conexion", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            PivotGridControl1.DataSource = TB
            PivotGridControl1.BestFit()
        End If
    End Sub
    ''' <summary>
    ''' Pushes the properties into the controls and then runs the normal load, so the properties set
    ''' by a caller drive the query. It refuses while a load is still running.
    ''' </summary>
    Public Sub CargarDatos_Analisis()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            cbAlmacen.EditValue = _Codigo_Almacen
            txtFlitro.EditValue = _Filtro
            If _TipoBusqueda = eTipoBusqueda.Codigo Then
                rgFiltro.SelectedIndex = 0
            ElseIf _TipoBusqueda = eTipoBusqueda.Descripcion Then
                rgFiltro.SelectedIndex = 1
            ElseIf _TipoBusqueda = eTipoBusqueda.CodigoBarra Then
                rgFiltro.SelectedIndex = 2
            ElseIf _TipoBusqueda = eTipoBusqueda.Todos Then
                rgFiltro.SelectedIndex = 3
            End If
            CargarDatos()
        End If
    End Sub

    ''' <summary>
    ''' Checked shows row totals and row grand totals, unchecked hides both. Totals for single
    ''' values stay off in both cases.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.Checked Then
            PivotGridControl1.OptionsView.ShowRowTotals = True
            PivotGridControl1.OptionsView.ShowRowGrandTotals = True
            PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False
        Else
            PivotGridControl1.OptionsView.ShowRowTotals = False
            PivotGridControl1.OptionsView.ShowRowGrandTotals = False
            PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False

        End If
        PivotGridControl1.Refresh()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        CargarDatos()
    End Sub

#Region "Plantillas"
    ''' <summary>
    ''' Rebuilds the list of saved layouts. Clearing first keeps repeated calls from duplicating
    ''' links. The loop is 1-based so names run navVista_1..n, while rows are read at i-1.
    ''' </summary>
    Public Sub CargaPlantillas()
        Dim tbPlantillas As New DataTable

        Dim ItemLink As DevExpress.XtraNavBar.NavBarItem
        Try
            NavBarGroup2.ItemLinks.Clear()
            tbPlantillas = BLPlantillas.Lista(Definiciones.eTipoConsulta.AnalisisStock, True)
            For i As Integer = 1 To tbPlantillas.Rows.Count
                ItemLink = New DevExpress.XtraNavBar.NavBarItem
                ItemLink.Caption = " - " & tbPlantillas.Rows(i - 1).Item("plantilla")
                ItemLink.Tag = tbPlantillas.Rows(i - 1).Item("idplantilla")
                ItemLink.Name = "navVista_" & i

                ' Every link shares one handler; it finds the template through the idplantilla
                ' stored in Tag.
                AddHandler ItemLink.LinkClicked, AddressOf Mensajebtn

                NavBarGroup2.ItemLinks.Add(ItemLink)
            Next
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Mensajebtn(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Try
            ' Loads the stored XML layout into the grid and refreshes it. The link caption then
            ' becomes the window title.
            Dim idPlantilla As Integer = CType(CType(sender, DevExpress.XtraNavBar.NavBarItem).Tag, Integer)
            Me.PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(idPlantilla))
            Me.PivotGridControl1.RefreshData()
            Me.Text = CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption, My.Resources.ok)

        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)

        End Try
    End Sub

    ''' <summary>
    ''' Saves the current grid layout as a new template. IDPlantilla 0 and the AnalisisStock type
    ''' are set before the edit dialog fills in the rest. Nothing is saved unless the dialog returns
    ''' OK.
    ''' </summary>
    Public Sub GuardaPlantilla()
        Dim BETempPlantilla As New PlantillaERP_BE
        Try
            BETempPlantilla.IDPlantilla = 0
            BETempPlantilla.IDTipo = Definiciones.eTipoConsulta.AnalisisStock
            Dim frmAgregaPlantilla As New PlantillaXML_Edit
            frmAgregaPlantilla.BEPlantillaXML = BETempPlantilla
            If frmAgregaPlantilla.ShowDialog() = DialogResult.OK Then
                Dim temporal As String = My.Computer.FileSystem.GetTempFileName()
                Dim archivo As String = temporal & ".xml"
                Try
                    PivotGridControl1.SaveLayoutToXml(archivo)
                    BETempPlantilla.Archivo = IO.File.ReadAllText(archivo)
                Finally
                    IO.File.Delete(archivo)
                    IO.File.Delete(temporal)
                End Try
                If BLPlantillas.Agregar(BETempPlantilla) Then
                    AlertControl1.Show(Me, "Grabado", "Se Grabo la Vista Actual", My.Resources.ok)
                    ' Reloads the links so the new template appears right away.
                    CargaPlantillas()
                Else
                    AlertControl1.Show(Me, "Error", "No se agrego la Vista, reintente", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)

        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Opens the template list with VerTodos set and reloads the links on OK, since templates may
    ''' have been edited or removed.
    ''' </summary>
    Private Sub btnVerPlantilla_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnVerPlantilla.LinkClicked
        Dim frmListaPlantillas As New PlantillaXML_Lista
        frmListaPlantillas.VerTodos = True
        frmListaPlantillas.IDTipo = Definiciones.eTipoConsulta.AnalisisStock

        If frmListaPlantillas.ShowDialog = DialogResult.OK Then
            CargaPlantillas()
        End If
    End Sub

    Private Sub btnGuardaPlantilla_LinkClicked1(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnGuardaPlantilla.LinkClicked
        GuardaPlantilla()

    End Sub

End Class
