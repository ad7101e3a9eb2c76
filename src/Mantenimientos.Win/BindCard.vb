' A Windows form that queries per-product stock with initial, entry, exit and final cost columns
' for a date range. The query can be filtered by warehouse, category, line, season, brand and
' search text. It shows the result in a grid, exports it to Excel, opens a KardexProducto window
' for the focused product, and prints it through a stored report layout. CargarDatos copies the
' editor values into private fields and starts BackgroundWorker1. On the worker thread,
' CargarDatos_Inicio fills TB or Msje_Error, and CargarDatos_Fin then shows the outcome on the UI
' thread. imprimir reuses TB and the date range captured for the last load.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.IO
Imports System.Drawing.Imaging
Imports Reportes.Win.ReportesPredefinidos

Public Class BindCard

#Region "Variables"

    ''' <summary>
    ''' Filter values that CargarDatos copies from the editors, so the worker thread reads plain
    ''' fields instead of touching controls.
    ''' </summary>
    Private codigo_categoria As Integer
    Private Codigo_Linea() As String
    Private Codigo_Temporada() As String
    Private Codigo_Marca() As String
    Private Filtro As String
    Private Flag_Stock_Cero_Consultas As String
    ''' <summary>
    ''' Carries an exception message from the worker thread to CargarDatos_Fin; an empty string
    ''' means the load succeeded.
    ''' </summary>
    Private Msje_Error As String
    Private codigo_almacen As String
    ''' <summary>
    ''' Table filled by CargarDatos_Inicio, bound to the grid by CargarDatos_Fin and copied by
    ''' imprimir; it stays Nothing until the first load, which imprimir checks.
    ''' </summary>
    Private TB As DataTable
    Private TipoBusqueda As Definiciones.eTipoBusqueda
    Private desde As Date
    Private hasta As Date

    ''' <summary>
    ''' While a load is running, answering Yes requests cancellation and lets the form close; No or
    ''' Cancel keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    Private Sub cbCategoria_EditValueChanged(sender As Object, e As EventArgs) Handles cbCategoria.EditValueChanged
        Cargar_Linea()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnExportar_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        CargarDatos()
    End Sub
    Private Sub btnVerKardex_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerKardex.ItemClick
        Kardex_Producto()
    End Sub
    Private Sub GridControl2_DoubleClick(sender As Object, e As System.EventArgs)
        Kardex_Producto()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As System.EventArgs) Handles GridControl1.DoubleClick
        Kardex_Producto()
    End Sub

    ''' <summary>
    ''' Runs on a background thread, which is why CargarDatos_Inicio works only with the fields
    ''' captured beforehand.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        CargarDatos_Inicio()
    End Sub


    ''' <summary>
    ''' The completion event can arrive after the user closed the form during a load, so nothing is
    ''' touched once the form is disposed.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If Me.IsDisposed OrElse Me.Disposing Then
            Exit Sub
        End If
        CargarDatos_Fin()
    End Sub

#End Region

#Region "Metodos"

    Public Sub ValidaUsuario()
        Try
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The suffix is appended to a fresh temp name, so the export goes to its own file, which is
    ''' then opened with the application associated with .xls.
    ''' </summary>
    Public Sub Exportar()
        If GridControl1.Visible Then
            Dim path As String = My.Computer.FileSystem.GetTempFileName + "_StockFecha_Productos.xls"
            GridView1.ExportToXls(path)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            Process.Start(path)
        End If

    End Sub
    ''' <summary>
    ''' Runs on every category change, so the line list always belongs to the currently selected
    ''' category.
    ''' </summary>
    Public Sub Cargar_Linea()

        Try
            cbLinea.Properties.DataSource = FamiliaLinea_BL.Lista_CB(CStr(cbCategoria.EditValue), False)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Runs once on Load; the warehouse list is bound only when it has rows, and the dates default
    ''' to the first day of the current month through now.
    ''' </summary>
    Public Sub Inicio()
        ValidaUsuario()
        Dim Tabla As DataTable
        Try
            Tabla = Almacen_BL.Lista_CB_Externo(False, "", 0)
            If Tabla.Rows.Count > 0 Then
                cbAlmacen.Properties.DataSource = Tabla
            End If

            Flag_Stock_Cero_Consultas = "N"

            CType(cbCategoria.Properties, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DataSource = FamiliaCategoria_BL.Lista_CB("")
            cbMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
            cbTemporada.Properties.DataSource = Temporada_BL.Lista_CB(False)

            deDesde.EditValue = New Date(Now.Year, Now.Month, 1)
            deHasta.EditValue = Now

            ' Costos is read here at Load, so the caller must set it before showing the form for
            ' the cost columns to appear at positions 11 to 14.
            If Costos Then
                colCostoInicial.Visible = True
                colCostoEntrada.Visible = True
                colCostoSalida.Visible = True
                colCostoFinal.Visible = True
                colCostoInicial.VisibleIndex = 11
                colCostoEntrada.VisibleIndex = 12
                colCostoSalida.VisibleIndex = 13
                colCostoFinal.VisibleIndex = 14
            End If
            personaliza()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub personaliza()
    End Sub

    ''' <summary>
    ''' A click while a load is running is ignored, so the shared fields are never overwritten
    ''' mid-query.
    ''' </summary>
    Public Sub CargarDatos()
        If BackgroundWorker1.IsBusy Then
            Exit Sub
        End If

        desde = deDesde.EditValue
        hasta = deHasta.EditValue

        ' An empty editor is sent as 0; codigo_almacen is a String, so it holds "0".
        If cbAlmacen.EditValue = Nothing Then
            codigo_almacen = 0
        Else
            codigo_almacen = cbAlmacen.EditValue
        End If


        If cbCategoria.EditValue = Nothing Then
            codigo_categoria = 0
        Else
            codigo_categoria = cbCategoria.EditValue
        End If

        ' Multi-select editors return comma-separated values; removing spaces and splitting turns
        ' "3, 7" into {"3","7"}.
        Codigo_Linea = cbLinea.EditValue.ToString.Replace(" ", "").Split(",")
        Codigo_Temporada = cbTemporada.EditValue.ToString.Replace(" ", "").Split(",")
        Codigo_Marca = cbMarca.EditValue.ToString.Replace(" ", "").Split(",")

        ' TipoBusqueda changes only when search text is present, and an index above 3 leaves it
        ' unchanged, so it keeps its previous value in those cases.
        If txtFlitro.EditValue = Nothing Then
            Filtro = ""
        Else
            Filtro = txtFlitro.EditValue

            If rgFiltro.SelectedIndex = 0 Then
                TipoBusqueda = Definiciones.eTipoBusqueda.Codigo
            ElseIf rgFiltro.SelectedIndex = 1 Then
                TipoBusqueda = Definiciones.eTipoBusqueda.Descripcion
            ElseIf rgFiltro.SelectedIndex = 2 Then
                TipoBusqueda = Definiciones.eTipoBusqueda.CodigoBarra
            ElseIf rgFiltro.SelectedIndex = 3 Then
                TipoBusqueda = Definiciones.eTipoBusqueda.TipoBusquedaT
            End If
        End If


        ' Shows the progress item and disables refresh and print until CargarDatos_Fin restores
        ' them.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnActualizar.Enabled = False
        btnImprimir.Enabled = False

        BackgroundWorker1.RunWorkerAsync()

    End Sub
    Public Sub CargarDatos_Inicio()

        Msje_Error = ""
        Try

            ' Passes Costos to the query, and the empty string and False as its last fixed
            ' arguments.
            TB = ConsultasStock_BL.bindCard(codigo_almacen, codigo_categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro, TipoBusqueda, desde, hasta, Flag_Stock_Cero_Consultas, "", Costos, False)
            TB.Columns.Add("costo_final", GetType(Decimal))
            If Costos Then
                For Each row As DataRow In TB.Rows
                    ' Missing costs count as zero, e.g. 100 initial + 40 entry − 25 exit gives
                    ' 115.
                    row.Item("costo_final") = IIf(IsDBNull(row.Item("costo_inicial")), 0, row.Item("costo_inicial")) + IIf(IsDBNull(row.Item("costo_entrada")), 0, row.Item("costo_entrada")) - IIf(IsDBNull(row.Item("costo_salida")), 0, row.Item("costo_salida"))
                Next
            Else
                ' Without Costos, every cost is forced to 0 so neither the grid nor the printed
                ' report carries cost values.
                For Each row As DataRow In TB.Rows
                    row.Item("costo_inicial") = 0
                    row.Item("costo_entrada") = 0
                    row.Item("costo_salida") = 0
                    row.Item("costo_final") = 0
                Next
            End If

            ' Marks the computed values as unchanged rows, so the table reads as freshly loaded.
            TB.AcceptChanges()
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' On failure, the grid keeps whatever it showed before and the message is cleared for the next
    ''' run.
    ''' </summary>
    Public Sub CargarDatos_Fin()

        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnImprimir.Enabled = True

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Sin Conexion", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Msje_Error = ""
        Else

            GridControl1.DataSource = TB
            GridView1.BestFitColumns()

        End If

    End Sub

    ''' <summary>
    ''' Opens a new window for the focused row's codigo_producto, using the date editors' current
    ''' values rather than the range captured at the last load.
    ''' </summary>
    Public Sub Kardex_Producto()
        Dim c As New KardexProducto()
        If GridControl1.Visible Then
            ' A focused row with an empty product code shows an alert instead of opening the
            ' kardex.
            If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
                c.MdiParent = Me.MdiParent
                c.Codigo_Almacen = cbAlmacenx.EditValue
                c.Id_Registro = GridView1.GetFocusedRowCellValue("codigo_producto")
                c.Fecha_Ini = deDesde.EditValue
                c.Fecha_Fin = deHasta.EditValue
                c.Costos = Costos
                If c.Visible Then
                    c.Focus()
                    c.Cargar_Datos()
                Else
                    c.Show()
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If

    End Sub


#End Region

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click

        CargarDatos()


    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        imprimir()
    End Sub
    ''' <summary>
    ''' Set by the caller; it drives column visibility in Inicio, the query flag, cost zeroing, the
    ''' kardex window and the choice of print template.
    ''' </summary>
    Property Costos As Boolean

    ''' <summary>
    ''' Prints the last loaded result; before any load TB is Nothing and nothing happens.
    ''' </summary>
    Public Sub imprimir()


        Try
            If IsNothing(TB) Then
                Exit Sub
            End If
            Dim ds As New DataSet

            Dim be As New TelviZo.BusinessEntities.Empresa_BE
            Dim dt As New DataTable

            be = TelviZo.BusinessLogic.Empresa_BL.Obtener(CInt(System.Configuration.ConfigurationManager.AppSettings("idempresa")), True)

            ' Works on a copy so the company and date columns added for the report never appear in
            ' the grid's table.
            dt = TB.Copy
            dt.Columns.Add("empresa_nombre", GetType(String))
            dt.Columns.Add("empresa_ruc", GetType(String))
            dt.Columns.Add("empresa_telefono", GetType(String))
            dt.Columns.Add("empresa_direccion", GetType(String))
            dt.Columns.Add("empresa_logo", GetType([Byte]()))
            dt.Columns.Add("fecha_inicio", GetType(Date))
            dt.Columns.Add("fecha_fin", GetType(Date))

            ' Every row carries the same header values from the application settings, the company
            ' logo, and the range of the last load.
            For Each row As DataRow In dt.Rows
                row.Item("empresa_nombre") = System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                row.Item("empresa_ruc") = System.Configuration.ConfigurationManager.AppSettings("ruc_empresa")
                row.Item("empresa_telefono") = System.Configuration.ConfigurationManager.AppSettings("telefono_empresa")
                row.Item("empresa_direccion") = System.Configuration.ConfigurationManager.AppSettings("direccion_empresa")
                row.Item("empresa_logo") = be.Logo
                row.Item("fecha_inicio") = desde
                row.Item("fecha_fin") = hasta

            Next
            dt.AcceptChanges()
            ds.Tables.Add(dt)
            ' The report's data source is taken by this name below.
            ds.Tables(0).TableName = "BINDCARD"

            Dim pr As New Reportes.Win.RPTBindCard
            Dim fileName, plantilla As String
            ' LoadLayout reads from a file, so the stored layout text is first written to a temp
            ' file; Costos selects which of two templates is fetched.
            fileName = My.Computer.FileSystem.GetTempFileName & "_repx"
            plantilla = ""
            If Costos Then
                plantilla = Plantilla_BL.traerPlantilla(5020, "S")
            Else
                plantilla = Plantilla_BL.traerPlantilla(5021, "S")
            End If

            ' With no stored template for the chosen variant, printing stops with an alert.
            If plantilla = "" Then
                AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                Exit Sub
            End If
            File.WriteAllText(fileName, plantilla)
            pr.LoadLayout(fileName)
            ' The report's own connection is pointed at the application's connection string before
            ' the preview opens.
            pr.SqlConnection1.ConnectionString = General.Conexion()
            pr.DataSource = ds.Tables("BINDCARD")
            pr.ShowRibbonPreview()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
