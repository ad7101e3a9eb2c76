' Runs a pivot-grid query of client sales with saved grid layouts, Excel and text export, and
' printing through a report template. On load it fills the filter combos, sets the dates to the
' current month and lists the saved layouts. A search disables the toolbar and starts
' BackgroundWorker1. Its DoWork calls hilo_inicio, which reads the filter controls on the UI
' thread, builds two SQL condition fragments and asks the business layer for the table.
' RunWorkerCompleted calls hilo_fin, which re-enables the toolbar and binds the result. The two
' halves pass data only through the shared fields TB, msg_error, fechaIni and fechaFin.
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Utils.Frames
Imports DevExpress.Charts.Model
Imports System.ComponentModel
Imports System.Configuration
Imports SP_MantenimientosTableAdapters
Imports TelviZo
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Partial Public Class DMClientes
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property idmodulo As Integer

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    Private Sub btnBuscar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Buscar()
    End Sub

    ''' <summary>
    ''' Replaces every grand-total header text with "Total". The method has no Handles clause, so it
    ''' takes effect only while attached to the grid's FieldValueDisplayText event.
    ''' </summary>
    Private Sub PivotGridControl1_FieldValueDisplayText(sender As Object, e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs)

        If e.ValueType = DevExpress.XtraPivotGrid.PivotGridValueType.GrandTotal Then
            e.DisplayText = "Total"
        End If
    End Sub

    Public Sub CargarDatos()

        ' The default range runs from day 1 of the current month up to now. For example, on day 17
        ' it covers days 1 through 17 of that month.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now()

        cboSucursal.Properties.DataSource = Sucursal_BL.Lista_CBCorp2
        cboCanal.Properties.DataSource = Canal_BL.traerCanales
        cboMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)

        ' The category source is set before Cargar_Linea, because the line list is built from
        ' whatever cboCategoria currently holds.
        Dim TBCategoria As DataTable = FamiliaCategoria_BL.Lista_CB2(True)
        cboCategoria.Properties.DataSource = TBCategoria

        Cargar_Linea()

        '' Cargar Ubigeos
        cboDepartamento.Filtro = "codigo_pais='167' and tipo_ubigeo=1 "

        cbZona.Properties.DataSource = Zonas_Comercial_BL.Listar_Todos("")

        personaliza()

        CargaPlantillas()


    End Sub

    ''' <summary>
    ''' Reloads the product-line combo for the selected category. It clears the data source and
    ''' value first, so a line id from the previous category cannot remain selected. Failures are
    ''' shown in an alert instead of being thrown.
    ''' </summary>
    Public Sub Cargar_Linea()
        Try
            cboLinea.Properties.DataSource = Nothing
            cboLinea.EditValue = Nothing

            TB_Linea = FamiliaLinea_BL.Lista_CB2(cboCategoria.EditValue, False, True)
            cboLinea.Properties.DataSource = TB_Linea
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub personaliza()

        Dim cre As General.eCredencial = General.CredencialSistema

    End Sub

    ''' <summary>
    ''' Disables every toolbar action until hilo_fin runs, so a second search cannot start while the
    ''' worker is busy. Calling RunWorkerAsync on a busy BackgroundWorker throws.
    ''' </summary>
    Public Sub Buscar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnImprimir.Enabled = False
        btnExportar.Enabled = False

        btnExportarTXT.Enabled = False

        Util.LiberarMemoria()
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Doubles single quotes so the text can sit inside a quoted SQL literal. For example, O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Function TextoSQL(ByVal valor As Object) As String
        Return Replace(CStr(valor), "'", "''")
    End Function

    ''' <summary>
    ''' Runs on the worker thread and fills the shared fields fechaIni, fechaFin and TB. Any
    ''' exception is stored in msg_error so hilo_fin, on the UI thread, can report it.
    ''' </summary>
    Public Sub hilo_inicio()
        Try
            Dim item, filtro_ubigeo As String
            Dim cliente As Double
            item = ""
            filtro_ubigeo = ""
            ' Controls must be read on the thread that created them. Me.Invoke blocks until the
            ' lambda returns, so item, filtro_ubigeo and cliente are complete before the data call
            ' below.
            Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub()
            '' Obtener Fechas

            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue

            '' Llenar Grilla


            If Not cboTemporada.Descripcion = "" Then

                item += "  and x.item  = '" & TextoSQL(cboTemporada.Descripcion) & "' "

            End If
            ' cboMarca holds a comma-separated id list that goes straight into IN. For example,
            ' "3,7" yields " and g.codigo_marca in (3,7) ". An empty value adds no brand
            ' condition.
            If cboMarca.EditValue <> "" Then
                item += "  and g.codigo_marca in (" & cboMarca.EditValue & ") "
            End If

            If Not IsNothing(cboCategoria.EditValue) Then

                ' A category or line value of 0 means "all" and adds no condition.
                If cboCategoria.EditValue <> 0 Then
                    item += "  and f.idcategoria = '" & cboCategoria.EditValue & "' "
                End If

            End If

            If Not IsNothing(cboLinea.EditValue) Then

                If cboLinea.EditValue <> 0 Then
                    item += "  and h.idlinea = '" & cboLinea.EditValue & "' "
                End If

            End If

            If cboSucursal.EditValue <> "" Then
                item += "  and a.IDSUCURSAL in (" & cboSucursal.EditValue & ") "
            End If

            If cboCanal.EditValue <> "" Then
                item += " and  d.IDCANAL in (" & cboCanal.EditValue & ") "
            End If

            ' rgFiltro picks the field to search: 0 is product code, 1 is product name, any other
            ' index is both. For example, "abc" with index 2 gives "(a.codigo_producto like
            ' '%abc%' or a.producto like '%abc%')".
            If txtFiltro.EditValue <> "" Then
                If rgFiltro.SelectedIndex = 0 Then
                    item += " and a.codigo_producto like '%" & TextoSQL(txtFiltro.EditValue) & "%' "
                ElseIf rgFiltro.SelectedIndex = 1 Then
                    item += " and a.producto like '%" & TextoSQL(txtFiltro.EditValue) & "%' "
                Else
                    item += " and (a.codigo_producto like '%" & TextoSQL(txtFiltro.EditValue) & "%' or a.producto like '%" & TextoSQL(txtFiltro.EditValue) & "%') "
                End If
            End If

            ' Location conditions go into a separate fragment, filtro_ubigeo, which is passed to
            ' the data call apart from the product and sales conditions in item.
            If cboDepartamento.Descripcion <> "" Then
                filtro_ubigeo += "  and departamento = '" & TextoSQL(cboDepartamento.Descripcion) & "' "
            End If
            If cboProvincia.Descripcion <> "" Then
                filtro_ubigeo += "  and provincia = '" & TextoSQL(cboProvincia.Descripcion) & "' "
            End If
            If cboDistrito.Descripcion <> "" Then
                filtro_ubigeo += "  and distrito = '" & TextoSQL(cboDistrito.Descripcion) & "' "
            End If

            ' The zone is matched by its displayed text, not by its id. A zone value of 0 means no
            ' zone condition.
            If cbZona.EditValue <> 0 Then

                filtro_ubigeo += " and  zona ='" & TextoSQL(cbZona.Text) & "' "
            End If

            ' Val returns 0 when the code text does not begin with a number, so an empty client
            ' selection is passed as 0.
            cliente = Val(cboClientes.Codigo)
            End Sub))

            ' Each fragment is either empty or a run of conditions, each prefixed with "and".
            TB = VentasBI_BL.DMClientes(fechaIni, fechaFin, item, cliente, filtro_ubigeo)

        Catch ex As Exception
            ' When this path is taken, TB is not reassigned and still holds the previous search's
            ' table.
            msg_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread through RunWorkerCompleted, so it can touch controls directly.
    ''' </summary>
    Public Sub hilo_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnImprimir.Enabled = True
        btnExportar.Enabled = True

        btnExportarTXT.Enabled = True

        ' The error is cleared after it is shown so the next search starts clean. The grid is
        ' still rebound below, to whatever TB held before the failed search.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            TB.AcceptChanges()

        End If

        PivotGridControl1.DataSource = TB
        PivotGridControl1.BestFit()

    End Sub

    Public Sub Exportar()
        Dim options As New DevExpress.XtraPrinting.XlsxExportOptionsEx()
        options.ExportType = DevExpress.Export.ExportType.WYSIWYG
        options.TextExportMode = TextExportMode.Value
        options.AllowCellMerge = DefaultBoolean.False
        options.AllowGrouping = DefaultBoolean.False
        ' GetTempFileName creates an empty temp file. Appending the suffix gives a new, distinct
        ' path, which is then opened with the program associated with .xlsx.
        Dim _fileName As String = My.Computer.FileSystem.GetTempFileName & "_DMClientes.xlsx"
        PivotGridControl1.ExportToXlsx(_fileName, options)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(_fileName)
    End Sub

    Public Sub ExportarTXT()

        Dim _fileName As String = My.Computer.FileSystem.GetTempFileName & "_DMClientes.txt"
        PivotGridControl1.ExportToText(_fileName)

        AlertControl1.Show(Me, "Exportar a TXT", "Archivo TXT creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(_fileName)
    End Sub

    ''' <summary>
    ''' Builds one report row per row of TB. Each row copies the company logo and the header values
    ''' from the config file, the picker dates, and the document, product, quantity and amount
    ''' columns. The client name comes from the first row of cboClientes.Tabla, or DBNull when
    ''' nothing is selected.
    ''' </summary>
    Public Sub Imprimir()

        Try
            Dim report As New Reportes.Win.RPTAnalisisVentas
            Dim dt As New DataTable, ds As New DataSet, row1 As DataRow = Nothing
            Dim repx As String = My.Computer.FileSystem.GetTempFileName & "_repx"

            '' Obtener Datos

            Dim BLComercial As New TelviZo.BusinessLogic.RPTComercial_BL
            Dim BEEMpresa As New Empresa_BE

            ds = BLComercial.analisisVentas()
            BEEMpresa = Empresa_BL.Obtener(CInt(ConfigurationManager.AppSettings("idempresa")), True)

            For Each row As DataRow In TB.Rows

                row1 = ds.Tables(0).NewRow
                row1.Item("empresa_logo") = BEEMpresa.Logo
                row1.Item("empresa_nombre") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                row1.Item("empresa_ruc") = ConfigurationManager.AppSettings("ruc_empresa")
                row1.Item("empresa_direccion") = ConfigurationManager.AppSettings("direccion_empresa")
                row1.Item("documento") = row.Item("documento")
                row1.Item("producto") = row.Item("producto")

                row1.Item("fecha_inicio") = deFechaInicio.EditValue
                row1.Item("fecha_fin") = deFechaFin.EditValue
                row1.Item("fecha_emision") = row.Item("fecha_documento2")
                row1.Item("cliente") = If(cboClientes.Tabla IsNot Nothing AndAlso cboClientes.Tabla.Rows.Count > 0, cboClientes.Tabla.Rows(0).Item("persona"), DBNull.Value)
                row1.Item("cantidad") = row.Item("cantidad")
                row1.Item("importe_total") = row.Item("importe_total")

                ds.Tables(0).Rows.Add(row1)

            Next

            ds.Tables(0).AcceptChanges()

            '' Obtener Plantilla

            dt = Plantilla_BL.Lista_CB(5014, "S")

            If IsNothing(dt) OrElse dt.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continuar.", "", My.Resources.problema)
                Exit Sub
            End If

            System.IO.File.WriteAllText(repx, CStr(dt.Rows(0).Item("archivo")))
            report.LoadLayout(repx)

            report.DataSource = ds
            ' The report's own SQL connection is pointed at the application's connection string
            ' before the preview opens.
            report.SqlConnection1.ConnectionString = General.Conexion

            report.ShowRibbonPreview()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    ''' <summary>
    ''' RunWorkerCompleted is raised on the thread that started the worker, here the UI thread,
    ''' which is why hilo_fin runs from it and not from DoWork.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub



   ''   Aregar opciones de Plantillas

    Private Sub btnVerPlantillas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnVerPlantillas.LinkClicked

        Dim frm As New PlantillaXML_Lista
        frm.VerTodos = True
        frm.IDTipo = CType(5007, Definiciones.eTipoConsulta)
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            CargaPlantillas()
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds the navigation list of saved layouts of type 5007. It clears the list first so
    ''' reloading does not duplicate entries. Each item's Tag holds the template id that Mensajebtn
    ''' later reads, and items are named navVista_1, navVista_2 and so on.
    ''' </summary>
    Public Sub CargaPlantillas()
        Dim tbPVP As New DataTable
        Try

            '' Preparar Lista 1

            navLista2.ItemLinks.Clear()

            tbPVP = BLPlantillas.Lista(CType(5007, Definiciones.eTipoConsulta), True)

            For x = 1 To tbPVP.Rows.Count

                Dim itemPVP As New DevExpress.XtraNavBar.NavBarItem
                itemPVP.Caption = " - " & tbPVP.Rows(x - 1).Item("plantilla")
                itemPVP.Tag = tbPVP.Rows(x - 1).Item("idplantilla")
                itemPVP.Name = "navVista_" & x

                AddHandler itemPVP.LinkClicked, AddressOf Mensajebtn

                navLista2.ItemLinks.Add(itemPVP)

            Next

        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the layout XML for the id in the clicked item's Tag into the grid and uses the item
    ''' caption as the form title.
    ''' </summary>
    Public Sub Mensajebtn(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Try
            Dim _valor As Integer = CInt(DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Tag)
            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(_valor))
            PivotGridControl1.RefreshData()
            Text = DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & DirectCast(sender, DevExpress.XtraNavBar.NavBarItem).Caption, My.Resources.ok)
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the current grid layout as a new template, with id 0 and type 5007. The edit dialog
    ''' fills the entity's other fields. On OK, the layout is written to a temp XML file and read
    ''' back into Archivo. After a successful add, the list is reloaded so the new view appears.
    ''' </summary>
    Public Sub GuardaPlantilla()
        Dim _plantilla As New PlantillaERP_BE
        Try
            '' Guardar Plantilla
            _plantilla.IDPlantilla = 0
            _plantilla.IDTipo = 5007

            Dim frm As New PlantillaXML_Edit
            frm.BEPlantillaXML = _plantilla
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim _fileName As String = My.Computer.FileSystem.GetTempFileName & ".xml"
                PivotGridControl1.SaveLayoutToXml(_fileName)
                _plantilla.Archivo = System.IO.File.ReadAllText(_fileName)
                If BLPlantillas.Agregar(_plantilla) Then
                    AlertControl1.Show(Me, "Grabado", "Se Grabo la Vista Actual", My.Resources.ok)
                    CargaPlantillas()
                Else
                    AlertControl1.Show(Me, "Error", "No se agrego la Vista, reintente", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnGuardaPlantilla_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnGuardaPlantilla.LinkClicked
        GuardaPlantilla()
    End Sub

    Private Sub btnBuscar_Click_1(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    ''' <summary>
    ''' Turns row totals and row grand totals on or off together. Totals for single values stay off
    ''' in both states.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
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

    ''' <summary>
    ''' When a department is chosen, the province lookup is cleared and then filtered by the first
    ''' two characters of the department's codigo_ubigeo_real. For example, "150000" gives
    ''' left(...,2)='15'.
    ''' </summary>
    Private Sub cboDepartamento_Actualizado(ByVal Valor As String) Handles cboDepartamento.Actualizado
        cboProvincia.Limpiar()
        If Not cboDepartamento.Tabla Is Nothing Then
            If cboDepartamento.Tabla.Rows.Count > 0 Then
                Dim _ubigeo As String = cboDepartamento.Tabla.Rows(0).Item("codigo_ubigeo_real")
                cboProvincia.Filtro = "codigo_pais='167' and tipo_ubigeo=2 and left(codigo_ubigeo_real,2)='" & _ubigeo.Substring(0, 2) & "'"
            End If
        End If
    End Sub

    ''' <summary>
    ''' When a province is chosen, the district lookup is cleared and then filtered by the first
    ''' four characters of the province's code. For example, "150100" gives left(...,4)='1501'.
    ''' </summary>
    Private Sub cboProvincia_Actualizado(ByVal Valor As String) Handles cboProvincia.Actualizado
        cboDistrito.Limpiar()
        If Not cboProvincia.Tabla Is Nothing Then
            If cboProvincia.Tabla.Rows.Count > 0 Then
                Dim _ubigeo As String = cboProvincia.Tabla.Rows(0).Item("codigo_ubigeo_real")
                Dim _prov As String = _ubigeo.Substring(0, 4)
                cboDistrito.Filtro = "codigo_pais='167' and tipo_ubigeo=3 and left(codigo_ubigeo_real,4)='" & _ubigeo.Substring(0, 4) & "'"
            End If
        End If
    End Sub

    Private Sub btnExportarTXT_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportarTXT.ItemClick
        ExportarTXT()
    End Sub
End Class
