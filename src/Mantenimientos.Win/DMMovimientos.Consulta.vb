' Runs a pivot-grid query of warehouse movements with saved layouts and Excel export. Load fills
' the company, warehouse, category and movement combos, and starts a search at once when
' flag_interfaz is "S". Buscar builds one SQL condition string in the shared field Filtro on the
' UI thread, then starts BackgroundWorker1. Buscar_Incio, on the worker, only calls the data layer
' with fechaIni, fechaFin and Filtro. Buscar_Fin rebinds the grid or reports msg_error. Closing
' during a search asks whether to cancel. A completion that is cancelled, or that arrives after
' the form is disposed, is ignored.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.Spreadsheet.Export
Imports DevExpress.Printing

Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports System.ComponentModel
Partial Public Class DMMovimientos
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property flag_interfaz As String
    Public Property idmodulo As Int32
    ''' <summary>
    ''' Answering Yes requests cancellation and lets the form close; No or Cancel keeps it open.
    ''' CancelAsync only sets CancellationPending, so the running data call continues until it
    ''' returns.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnBuscar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnBuscar.ItemClick
        Buscar()
    End Sub

    Private Sub PivotGridControl1_DoubleClick(sender As Object, e As EventArgs)
        Stock_Actual()
        OP()
    End Sub

    ''' <summary>
    ''' Prefixes grand-total headers with "TOTAL  " and drops the stock "Grand Total" text. For
    ''' example, "Grand Total" becomes "TOTAL  " and "Stock Total" becomes "TOTAL  Stock Total".
    ''' </summary>
    Private Sub PivotGridControl1_FieldValueDisplayText(sender As Object, e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs)
        If e.ValueType = DevExpress.XtraPivotGrid.PivotGridValueType.GrandTotal Then
            e.DisplayText = "TOTAL  " & IIf(e.DisplayText = "Grand Total", "", e.DisplayText)


        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Buscar_Incio()
        ' Cancellation is checked only after the data call returns. Setting e.Cancel makes
        ' RunWorkerCompleted skip Buscar_Fin.
        If BackgroundWorker1.CancellationPending Then e.Cancel = True
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The completion can arrive after the user closed the form, so disposed or cancelled runs
        ' must not touch the controls.
        If e.Cancelled OrElse Me.IsDisposed Then Exit Sub
        Buscar_Fin()
    End Sub

    Private Sub btnOP_ItemClick(sender As Object, e As ItemClickEventArgs)

        OP()
    End Sub

    Private Sub btnStockActual_ItemClick(sender As Object, e As ItemClickEventArgs)
        Stock_Actual()
    End Sub

    Public Sub CargarDatos()

        ' With "S", the search starts before the combos get their data sources. It uses the
        ' pickers' current values and no combo filters. Otherwise both dates default to now.
        If flag_interfaz = "S" Then
            Flag_Logistica = True
            Buscar()
        Else
            deFechaInicio.EditValue = Now
            deFechaFin.EditValue = Now
        End If
        ' TBTemp keeps the full warehouse list so cboEmpresas_EditValueChanged can narrow it per
        ' company without another query.
        TBTemp = Almacen_BL.traerTodosCorp()
        cboEmpresas.Properties.DataSource = Empresa_BL.Lista_CB("")
        cboAlmacenes.Properties.DataSource = TBTemp
        TBCategoria = Familia_Categoria_BL.Lista_Cateogiras_CB()
        cboCategoria.Properties.DataSource = TBCategoria
        TBMovimiento = Almacen_BL.Listar_Todos_Movimientos()
        cboMovimiento.Properties.DataSource = TBMovimiento


        validaUsuario()
        CargaPlantillas()

        personaliza()

    End Sub
    Sub personaliza()

    End Sub
    ''' <summary>
    ''' Builds Filtro from the pickers and combos on the UI thread, so the worker never touches
    ''' controls. rgFiltro index 0 searches the code, 1 the name, 2 the barcode and 3 all three. For
    ''' example, text "A1" with index 2 and companies "1,2" gives "b.codigo_barras like '%A1%' and
    ''' a.idempresa in (1,2)".
    ''' </summary>
    Public Sub Buscar()
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        Filtro = ""
        If txtFlitro.EditValue = Nothing Then
            Filtro = ""
        ElseIf rgFiltro.SelectedIndex = 0 Then
            Filtro = "a.codigo_producto like '%" & txtFlitro.EditValue.ToString().Replace("'", "''") & "%'"
        ElseIf rgFiltro.SelectedIndex = 1 Then
            Filtro = "b.producto like '%" & txtFlitro.EditValue.ToString().Replace("'", "''") & "%'"

        ElseIf rgFiltro.SelectedIndex = 2 Then
            Filtro = "b.codigo_barras like '%" & txtFlitro.EditValue.ToString().Replace("'", "''") & "%'"
        ElseIf rgFiltro.SelectedIndex = 3 Then
            Filtro = "(a.codigo_producto like '%" & txtFlitro.EditValue.ToString().Replace("'", "''") & "%' or b.producto like '%" & txtFlitro.EditValue.ToString().Replace("'", "''") & "%' or b.codigo_barras like '%" & txtFlitro.EditValue.ToString().Replace("'", "''") & "%')"

        End If


        If cboEmpresas.EditValue <> "" Then Filtro = Filtro & " and a.idempresa in (" & cboEmpresas.EditValue & ")"
        If cboAlmacenes.EditValue <> "" Then Filtro = Filtro & " and a.idalmacen in (" & cboAlmacenes.EditValue & ")"
        If cboCategoria.EditValue <> "" Then Filtro = Filtro & " and b.idcategoria in (" & cboCategoria.EditValue & ")"
        If cboMovimiento.EditValue <> "" Then Filtro = Filtro & " and a.idmovimiento in (" & cboMovimiento.EditValue & ")"

        ' Buttons stay disabled and the grid stays empty until Buscar_Fin. The previous table is
        ' disposed before the new query fills TB.
        btnBuscar.Enabled = False
        btnBuscarDatos.Enabled = False
        BarEditItem1.Visibility = BarItemVisibility.Always
        PivotGridControl1.DataSource = Nothing
        PivotGridControl1.Refresh()
        TB.Dispose()
        Util.LiberarMemoria()
        BackgroundWorker1.RunWorkerAsync()


    End Sub
    ''' <summary>
    ''' The only work done on the worker thread. An exception is kept in msg_error so Buscar_Fin can
    ''' show it on the UI thread.
    ''' </summary>
    Public Sub Buscar_Incio()
        Try
            TB = VentasBI_BL.DMMovimiento(fechaIni, fechaFin, Filtro)
        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' Filtro is reset after every run. On error the grid stays empty, because Buscar already
    ''' cleared its data source.
    ''' </summary>
    Public Sub Buscar_Fin()

        btnBuscar.Enabled = True
        btnBuscar.Enabled = True
        btnBuscarDatos.Enabled = True
        BarEditItem1.Visibility = BarItemVisibility.Never

        Filtro = ""
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            PivotGridControl1.DataSource = TB
            PivotGridControl1.BestFit()
            Console.Write(Now)
        End If
    End Sub

    Public Sub Exportar()
        Dim options As New XlsxExportOptionsEx With {.ExportType = DevExpress.Export.ExportType.WYSIWYG}
        Dim rutaArchivo As String
        ' For the POS_Online module with ruta_xlsx configured, the file goes to that folder under
        ' a timestamped name (yyyyMMddHHmmss) and is not opened. The setting is joined to the name
        ' directly, so it must end with a path separator. Otherwise the file is written to a temp
        ' path and opened.
        If idmodulo = eModulo.POS_Online And Not String.IsNullOrEmpty(ConfigurationManager.AppSettings("ruta_xlsx")) Then

            rutaArchivo = "AnalisisMovimientos_" & System.DateTime.Now.ToString("yyyyMMddHHmmss") & ".xlsx"
            PivotGridControl1.ExportToXlsx(ConfigurationManager.AppSettings("ruta_xlsx") & rutaArchivo, options)
            AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", rutaArchivo), "OK", My.Resources.ok)
        Else
            rutaArchivo = My.Computer.FileSystem.GetTempFileName() & "_AnalisisMovimientos.xlsx"
            PivotGridControl1.ExportToXlsx(rutaArchivo, options)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            Process.Start(rutaArchivo)
        End If
    End Sub
    Public Sub Stock_Actual()

    End Sub

    Public Sub OP()
    End Sub

    Private Sub btnBuscarDatos_Click(sender As Object, e As EventArgs) Handles btnBuscarDatos.Click
        Buscar()
    End Sub
    Private Sub btnVerPlantillas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnVerPlantillas.LinkClicked
        Dim f As New PlantillaXML_Lista
        f.VerTodos = True
        f.IDTipo = Definiciones.eTipoConsulta.DMMovimientos
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then CargaPlantillas()

    End Sub
    ''' <summary>
    ''' Rebuilds the saved-layout list for this query type. Each item's Tag carries the template id,
    ''' and each click is routed to Mensajebtn.
    ''' </summary>
    Sub CargaPlantillas()
        Dim tbConsulta As New DataTable
        Try
            NavLista2.ItemLinks.Clear()
            tbConsulta = BLPlantillas.Lista(Definiciones.eTipoConsulta.DMMovimientos, True)
            Dim Item As DevExpress.XtraNavBar.NavBarItem
            For i As Integer = 1 To tbConsulta.Rows.Count
                Item = New DevExpress.XtraNavBar.NavBarItem()
                Item.Caption = " - " & tbConsulta.Rows(i - 1).Item("plantilla")
                Item.Tag = tbConsulta.Rows(i - 1).Item("idplantilla")
                Item.Name = "navVista_" & i
                AddHandler Item.LinkClicked, AddressOf Mensajebtn
                NavLista2.ItemLinks.Add(Item)
            Next
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)

        End Try

    End Sub

    ''' <summary>
    ''' Restores the grid layout stored under the clicked item's template id and shows the item
    ''' caption as the form title.
    ''' </summary>
    Sub Mensajebtn(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Try
            Dim IDPlantilla As Integer = CType(CType(sender, DevExpress.XtraNavBar.NavBarItem).Tag, Integer)
            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(IDPlantilla))
            PivotGridControl1.RefreshData()
            Me.Text = CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & CType(sender, DevExpress.XtraNavBar.NavBarItem).Caption, My.Resources.ok)

        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)

        End Try

    End Sub
    ''' <summary>
    ''' Stores the current grid layout as a new template of this query type. The layout passes
    ''' through a temp XML file, and the list is reloaded after a successful add.
    ''' </summary>
    Sub GuardaPlantilla()
        Dim plantillaBE As New PlantillaERP_BE
        Try
            With plantillaBE
                .IDPlantilla = 0
                .IDTipo = Definiciones.eTipoConsulta.DMMovimientos
                Dim nf As New PlantillaXML_Edit
                nf.BEPlantillaXML = plantillaBE
                If nf.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim archivo As String = My.Computer.FileSystem.GetTempFileName() & ".xml"
                    PivotGridControl1.SaveLayoutToXml(archivo)
                    .Archivo = IO.File.ReadAllText(archivo)
                    If BLPlantillas.Agregar(plantillaBE) Then
                        AlertControl1.Show(Me, "Grabado", "Se Grabo la Vista Actual", My.Resources.ok)
                        CargaPlantillas()
                    Else
                        AlertControl1.Show(Me, "Error", "No se agrego la Vista, reintente", My.Resources.problema)
                    End If
                End If
            End With
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)

        End Try

    End Sub
    Private Sub btnGuardaPlantilla_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnGuardaPlantilla.LinkClicked
        GuardaPlantilla()
    End Sub
    Public Sub validaUsuario()

        Try
            ' The export button is visible only to users with modification access to the
            ' AnalisisBI program.
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.AnalisisBI, eTipoAcceso.Modificacion), BarItemVisibility.Always, BarItemVisibility.Never)

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the warehouse list from TBTemp for the selected companies. For example, "1,2"
    ''' selects rows matching "idempresa in (1,2)". ImportRow copies only the columns named
    ''' idalmacen and almacen into the new table. An empty selection exits and leaves the current
    ''' list as it is.
    ''' </summary>
    Private Sub cboEmpresas_EditValueChanged(sender As Object, e As EventArgs) Handles cboEmpresas.EditValueChanged
        If cboEmpresas.EditValue = Nothing Then Exit Sub
        Dim TBM As New DataTable
        TBM.Columns.Add("idalmacen", GetType(Integer))
        TBM.Columns.Add("almacen", GetType(String))
        TBM.AcceptChanges()
        Dim ListaM() As DataRow = TBTemp.Select("idempresa in (" & cboEmpresas.EditValue & ")")
        For Each dr As DataRow In ListaM
            TBM.ImportRow(dr)
        Next
        TBM.AcceptChanges()
        cboAlmacenes.Properties.DataSource = TBM
    End Sub

End Class
