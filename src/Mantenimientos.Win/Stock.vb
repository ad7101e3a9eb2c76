' Stock balance query form. The filter controls are copied into fields by CargarDatos, and
' BackgroundWorker1 then loads the balances into TB while the category pie chart is drawn on the
' UI thread. The completion handler binds TB to the grid, first adding box and bottle columns for
' one credential. TB is then shared by export, printing, the kardex window and recalculation.
' Recalculation runs BackgroundWorker2 once, then chains BackgroundWorker3 one product at a time,
' with Posicion as the row cursor and Msje_Error carrying each worker's failure to its completion
' handler.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Comprobantes
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Controls

Imports TelviZo.BusinessEntities.Reportes
Imports TelviZo.BusinessLogic
Imports System.Configuration
Imports System.Data.SqlClient
Imports Reportes.Win
Imports DevExpress.XtraReports.UI

Public Class Stock
#Region "Variables"
    ''' <summary>
    ''' Filter values copied from the controls on the UI thread so the background query reads
    ''' fields, not controls; line, season and brand hold the comma-separated multi-selections split
    ''' into code arrays.
    ''' </summary>
    Dim Codigo_Categoria As String
    Dim Codigo_Linea() As String
    Dim Codigo_Temporada() As String
    Dim Codigo_Marca() As String
    Dim Filtro As String
    ''' <summary>
    ''' Raw appsetting value read once in Inicio and passed unchanged to the stock query.
    ''' </summary>
    Dim Flag_Stock_Cero_Consultas As String
    ''' <summary>
    ''' Set by worker-thread code and read by the matching completion handler; an empty value means
    ''' the step succeeded.
    ''' </summary>
    Dim Msje_Error As String
    Dim codigo_almacen As Integer
    ''' <summary>
    ''' Index into TB of the product whose kardex is being recalculated by BackgroundWorker3.
    ''' </summary>
    Dim Posicion As Integer
    ''' <summary>
    ''' Last loaded stock result; grid, chart, printing and recalculation all read this same table,
    ''' and it stays Nothing until the first successful load.
    ''' </summary>
    Dim TB As DataTable
    ''' <summary>
    ''' Only reassigned when a text filter is entered, so an empty filter keeps the previous search
    ''' type.
    ''' </summary>
    Dim TipoBusqueda As eTipoBusqueda

    Dim BEsucursal As New Sucursal_BE

    ''' <summary>
    ''' When set by the caller before the form loads, it shows the cost column and is passed to the
    ''' stock query and to the kardex window.
    ''' </summary>
    Private _costos As Boolean
    Public Property Costos() As Boolean
        Get
            Return _costos
        End Get
        Set(value As Boolean)
            _costos = value
        End Set
    End Property

    Public Property idmodulo As Integer

#End Region

#Region "Eventos del Formulario"

    Dim Recalcular_Kardex_Inicio As Boolean
    Dim Recalcular_Kardex As Boolean

    ''' <summary>
    ''' Only the stock query worker is checked; answering Yes requests cancellation and lets the
    ''' form close, while any other answer keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub cbCategoria_EditValueChanged(sender As Object, e As EventArgs)
        Cargar_Linea()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        CargarDatos()
    End Sub

    Private Sub chGenerico_CheckedChanged_1(sender As Object, e As EventArgs)
        Agrupar_Generico()
    End Sub

    Private Sub btnVerKardex_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerKardex.ItemClick
        Kardex_Producto()
    End Sub

    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs)
        Kardex_Producto()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs)
        Kardex_Producto()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        CargarDatos_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        CargarDatos_Fin()
    End Sub

    Private Sub btnExpandir_CheckedChanged(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExpandir.CheckedChanged
        Expandir()
    End Sub

#End Region

#Region "Funciones y Procedimientos"

    ''' <summary>
    ''' Each toolbar button is shown only when the user has the matching access right on the stock
    ''' query program, and is hidden otherwise.
    ''' </summary>
    Public Sub ValidaUsuario()
        Try
            btnVerKardex.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CONSULTA_STOCK, eTipoAcceso.Ver) = True, BarItemVisibility.Always, BarItemVisibility.Never)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CONSULTA_STOCK, eTipoAcceso.Exportar) = True, BarItemVisibility.Always, BarItemVisibility.Never)
            btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CONSULTA_STOCK, eTipoAcceso.Imprimir) = True, BarItemVisibility.Always, BarItemVisibility.Never)
            btnRecalcular.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CONSULTA_STOCK, eTipoAcceso.Actualizar) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Does nothing while the grid is hidden. With the online POS module and a configured ruta_xls
    ''' folder, a timestamped file is written there; the setting is joined to the name directly, so
    ''' it must end in a path separator. Otherwise the file goes to a temp name and is opened with
    ''' the associated application.
    ''' </summary>
    Public Sub Exportar()
        If GridControl1.Visible = True Then
            Dim Archivo As String

            If idmodulo = General.eModulo.POS_Online And System.Configuration.ConfigurationManager.AppSettings("ruta_xls") <> Nothing Then
                Archivo = "ExistenciasCriterios_Productos_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".xls"
                GridView1.ExportToXls(System.Configuration.ConfigurationManager.AppSettings("ruta_xls") + Archivo)
                AlertControl1.Show(Me, "Exportar a Excel", String.Format("Archivo Excel {0} ha sido creado.", Archivo), "OK", My.Resources.ok)
            Else
                ' GetTempFileName creates an empty temp file; the export is written to a new name
                ' built from that path plus a suffix.
                Archivo = My.Computer.FileSystem.GetTempFileName() + "_ExistenciasCriterios_Productos.xls"
                GridView1.ExportToXls(Archivo)
                AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
                System.Diagnostics.Process.Start(Archivo)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloads the line choices for the selected category.
    ''' </summary>
    Public Sub Cargar_Linea()
        Try
            cbLinea.Properties.DataSource = FamiliaLinea_BL.Lista_CB(cbCategoria.EditValue, False)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the warehouse, category, brand and season lookups. The first warehouse returned is
    ''' preselected, and almacenPorDefecto may then replace it with the configured branch's
    ''' warehouse, so the order of these steps matters.
    ''' </summary>
    Public Sub Inicio()
        ValidaUsuario()
        Try
            Dim dt As New DataTable
            dt = Almacen_BL.Lista_CB_Externo(False, "", 0)
            If dt.Rows.Count > 0 Then
                cbAlmacen.Properties.DataSource = dt
                cbAlmacen.EditValue = dt.Rows(0).Item("idalmacen")
            End If

            Flag_Stock_Cero_Consultas = ConfigurationManager.AppSettings("flag_stock_cero_consultas")

            cbCategoria.Properties.DataSource = FamiliaCategoria_BL.Lista_CB("")
            cbMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
            cbTemporada.Properties.DataSource = Temporada_BL.Lista_CB(False)
            If Costos Then
                ColCosto.Visible = True
                ' The cost column only appears when the form was opened with Costos set.
                ColCosto.VisibleIndex = 5
            End If
            personaliza()
            almacenPorDefecto()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Applies only when the idsucursal appsetting is numerically positive; a branch with idalmacen
    ''' 0 leaves the current selection untouched.
    ''' </summary>
    Public Sub almacenPorDefecto()
        If Val(ConfigurationManager.AppSettings("idsucursal")) > 0 Then
            BEsucursal = Sucursal_BL.traerSucursalPorID(ConfigurationManager.AppSettings("idsucursal"))
            If BEsucursal.idalmacen <> 0 Then
                cbAlmacen.EditValue = BEsucursal.idalmacen
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ignored while a load is running. The filters are snapshotted into fields because DoWork runs
    ''' off the UI thread, and Refresh and Print stay disabled until CargarDatos_Fin re-enables
    ''' them.
    ''' </summary>
    Public Sub CargarDatos()

        If BackgroundWorker1.IsBusy = True Then Exit Sub
        If cbAlmacen.EditValue = Nothing Then
            codigo_almacen = 0
        Else
            codigo_almacen = cbAlmacen.EditValue
        End If

        If cbCategoria.EditValue = Nothing Then
            Codigo_Categoria = ""
        Else
            Codigo_Categoria = cbCategoria.EditValue
        End If
        ' Spaces are removed before splitting, so an edit value of "3, 5" becomes the codes "3"
        ' and "5".
        Codigo_Linea = cbLinea.EditValue.ToString.Replace(" ", "").Split(",")
        Codigo_Temporada = cbTemporada.EditValue.ToString.Replace(" ", "").Split(",")
        Codigo_Marca = cbMarca.EditValue.ToString.Replace(" ", "").Split(",")

        If txtFlitro.EditValue = Nothing Then
            Filtro = ""
        Else
            Filtro = txtFlitro.EditValue
            ' The radio index maps to the search type: 0 code, 1 description, 2 barcode, 3 all.
            If rgFiltro.SelectedIndex = 0 Then TipoBusqueda = eTipoBusqueda.PorCodigo
            If rgFiltro.SelectedIndex = 1 Then TipoBusqueda = eTipoBusqueda.PorDescripcion
            If rgFiltro.SelectedIndex = 2 Then TipoBusqueda = eTipoBusqueda.PorCodigodeBarras
            If rgFiltro.SelectedIndex = 3 Then TipoBusqueda = eTipoBusqueda.TODO
        End If

        beProgreso.Visibility = BarItemVisibility.Always
        btnActualizar.Enabled = False
        btnImprimir.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Adjusts column visibility per system credential; ZENDAZA and SOLVENIX get the same layout
    ''' with reserved and available columns shown.
    ''' </summary>
    Sub personaliza()
        Select Case CredencialSistema
            Case eCredencial.RALDERA
                colDisponible.Visible = False
            Case eCredencial.ZENDAZA
                ColTotalSeparado.Visible = True
                ColTotalSeparado.VisibleIndex = 4
                colDisponible.Visible = True
                colDisponible.VisibleIndex = 4
            Case eCredencial.SOLVENIX
                ColTotalSeparado.Visible = True
                ColTotalSeparado.VisibleIndex = 4
                colDisponible.Visible = True
                colDisponible.VisibleIndex = 4
        End Select
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. dibujar touches the chart control, so it is marshalled to the UI
    ''' thread through Invoke, and it runs before the completed event binds the grid; any exception
    ''' is kept in Msje_Error instead of escaping the worker.
    ''' </summary>
    Public Sub CargarDatos_Inicio()
        Msje_Error = ""
        Try
            TB = ConsultasStock_BL.Listar_Saldos_Almacen(codigo_almacen, Codigo_Categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro, TipoBusqueda, True, Flag_Stock_Cero_Consultas, Costos, False)
            Me.Invoke(New MethodInvoker(AddressOf dibujar))
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the worker ends. On error it only alerts, and the grid keeps its
    ''' previous data source.
    ''' </summary>
    Public Sub CargarDatos_Fin()
        beProgreso.Visibility = BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnImprimir.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Sin Conexion", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            ' For this credential the quantity column is replaced by boxes and bottles computed
            ' per row from the unit's conversion details.
            If CredencialSistema = eCredencial.RALDERA Then
                TB.Columns.Add("cajas", GetType(Integer))
                TB.Columns.Add("botellas", GetType(Integer))
                colcantidad.Visible = False
                colCajas.Visible = True
                colCajas.VisibleIndex = 2
                colBotellas.Visible = True
                colBotellas.VisibleIndex = 3

                Dim dtDetalles As New DataTable

                For Each dRowCab As DataRow In TB.Rows
                    Dim Cajas As Decimal = 0
                    Dim Botellas As Decimal = 0
                    ' Rows with unit "04" show the whole stock as boxes and zero bottles. For
                    ' other units, each non-default detail adds stock divided by its factor to
                    ' Cajas, and Botellas is the remainder; with stock 30 and factor 12 that gives
                    ' 2.5, truncated by Fix to 2 boxes, and 30 Mod 12 gives 6 bottles.
                    If dRowCab("codigo_unimed") <> "04" Then
                        dtDetalles = Unidad_Medida_BL.ListaDetalles(dRowCab("codigo_unimed"))
                        ' Units without detail rows leave both new columns empty.
                        If dtDetalles.Rows.Count > 0 Then
                            For Each dRowDet As DataRow In dtDetalles.Rows
                                If dRowDet("flag_predeterminado") <> "S" Then
                                    Cajas = Cajas + dRowCab("stock_fecha") / dRowDet("factor_alm_multiplica_por")
                                    Botellas = dRowCab("stock_fecha") Mod dRowDet("factor_alm_multiplica_por")
                                End If
                            Next
                            dRowCab("cajas") = Fix(Cajas)
                            dRowCab("botellas") = Botellas
                        End If
                    Else
                        dRowCab("cajas") = dRowCab("stock_fecha")
                        dRowCab("botellas") = 0
                    End If
                Next
                ' Marks the computed values as unchanged so the added columns do not show as
                ' pending edits.
                TB.AcceptChanges()
            End If

            Me.GridControl1.DataSource = TB
            GridView1.BestFitColumns()
        End If
    End Sub

    ''' <summary>
    ''' Opens the kardex of the focused product for the selected warehouse, from the first day of
    ''' the current month to now, and passes on the cost setting. Nothing happens while the grid is
    ''' hidden.
    ''' </summary>
    Public Sub Kardex_Producto()
        Dim frm As New KardexProducto

        If GridControl1.Visible = True Then
            If Me.GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
                frm.MdiParent = MdiParent
                frm.Codigo_Almacen = cbAlmacen.EditValue
                frm.Id_Registro = GridView1.GetFocusedRowCellValue("codigo_producto")
                frm.Fecha_Ini = New Date(Now.Year, Now.Month, 1)
                frm.Fecha_Fin = Now
                frm.Costos = Costos
                If frm.Visible = True Then
                    frm.Focus()
                    frm.Cargar_Datos()
                Else
                    frm.Show()
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hiding the grid also makes Exportar and Kardex_Producto do nothing, since both check
    ''' GridControl1.Visible.
    ''' </summary>
    Public Sub Agrupar_Generico()
        GridControl1.Visible = False
        btnExpandir.Visibility = BarItemVisibility.Always
        Expandir()
    End Sub

    Public Sub Expandir()

    End Sub
#End Region

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        CargarDatos()
    End Sub

    Private Sub btnImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        imprimir()
    End Sub

    ''' <summary>
    ''' Copies every row of TB, not the grid's filtered or sorted view, into the first table of the
    ''' report dataset, stamping each row with the current time, the warehouse text and a title
    ''' chosen by credential. The preview then opens with that dataset.
    ''' </summary>
    Public Sub imprimir()
        If IsNothing(TB) Then Exit Sub
        Dim DS As New DataSet
        DS = Rpt_Logistica_BL.reporteStock()
        Dim DR As DataRow

        For Each Drow As DataRow In TB.Rows
            DR = DS.Tables(0).NewRow()
            DR("fecha") = Now
            DR("almacen") = cbAlmacen.Text
            DR("codigo_producto") = Drow.Item("codigo_producto")
            DR("descripcion") = Drow.Item("producto")
            DR("cantidad") = Drow.Item("stock_fecha")
            DR("categoria") = Drow.Item("categoria")
            DR("linea") = Drow.Item("linea")
            DR("unidad_medida") = Drow.Item("unidad_medida")
            Select Case CredencialSistema
                Case eCredencial.BRADAFEN
                    DR("titulo") = "REPORTE DE STOCK DE MATERIALES"
                Case Else
                    DR("titulo") = "REPORTE DE STOCK"
            End Select

            DS.Tables(0).Rows.Add(DR)
        Next

        Dim rpt As New RPTInventarios
        rpt.SqlConnection1.ConnectionString = Conexion()
        rpt.DataSource = DS
        rpt.ShowPreview()

    End Sub

    Private Sub btnRecalcular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecalcular.ItemClick
        Recalcular()
    End Sub

    ''' <summary>
    ''' Refuses when no rows are loaded or any worker is running. After a confirmed dialog, whose
    ''' Tag is "1" and Respuesta true, it disables Refresh, Search and Exit and starts
    ''' BackgroundWorker2, which begins the per-product chain.
    ''' </summary>
    Public Sub Recalcular()
        If IsNothing(TB) Then
            AlertControl1.Show(Me, "Denegado", "No se encontraron códigos para recalcular.", "", My.Resources.problema)
            Exit Sub
        End If
        If TB.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Denegado", "No se encontraron códigos para recalcular.", "", My.Resources.problema)
            Exit Sub
        End If
        If BackgroundWorker1.IsBusy = True Or BackgroundWorker2.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        If BackgroundWorker3.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando un recalculo de producto, primero debe cancelarlo", "error", My.Resources.problema)
            Exit Sub
        End If

        Dim msj As New Mensaje_Confirmacion
        msj.Titulo = "Pregunta"
        msj.Mensaje = "¿Esta seguro de Recalcular los códigos actuales?"
        msj.ShowDialog()
        If msj.Tag = "1" Then
            If msj.Respuesta = True Then
                btnActualizar.Enabled = False
                btnBuscar.Enabled = False
                btnSalir.Enabled = False
                beProgreso.Visibility = BarItemVisibility.Always
                BackgroundWorker2.RunWorkerAsync()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on BackgroundWorker2 and only sets the flag that lets Kardex_Fin start the per-product
    ''' chain.
    ''' </summary>
    Public Sub Kardex_Inicio()
        Msje_Error = ""
        Try
            Recalcular_Kardex_Inicio = True
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Starts the chain at the first row of TB; each BackgroundWorker3 completion then starts the
    ''' next product from procesoFin2.
    ''' </summary>
    Public Sub Kardex_Fin()
        Try
            If Msje_Error <> "" Then
                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Else
                If Recalcular_Kardex_Inicio = True Then
                    Posicion = 0
                    BackgroundWorker3.RunWorkerAsync()
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on BackgroundWorker3 for the product at Posicion, recalculating its kardex in the
    ''' selected warehouse from January 1 to December 31 of the current year. The dates are built by
    ''' parsing day-first text.
    ''' </summary>
    Public Sub procesoInicio2()
        Msje_Error = ""
        Try
            Recalcular_Kardex = ConsultasStock_BL.Kardex_Producto_Recalculo(TB.Rows(Posicion).Item("codigo_producto"), cbAlmacen.EditValue, CDate("01/01/" & Now.Year), CDate("31/12/" & Now.Year))
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' A failed product is reported, and the chain still moves on. With 3 rows, products 0, 1 and 2
    ''' are processed; after the third, Posicion is 3, so the success alert shows and the disabled
    ''' buttons and progress bar are restored.
    ''' </summary>
    Public Sub procesoFin2()
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        End If
        Posicion = Posicion + 1
        If Posicion >= TB.Rows.Count Then
            AlertControl1.Show(Me, "Exito", "El proceso de Reclaculo de Kardex se realizo con exito", "", My.Resources.ok)
            btnActualizar.Enabled = True
            btnBuscar.Enabled = True
            btnSalir.Enabled = True
            beProgreso.Visibility = BarItemVisibility.Never
        Else
            BackgroundWorker3.RunWorkerAsync()
        End If
    End Sub

    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Kardex_Inicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        Kardex_Fin()
    End Sub

    Private Sub BackgroundWorker3_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker3.DoWork
        procesoInicio2()
    End Sub

    Private Sub BackgroundWorker3_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker3.RunWorkerCompleted
        procesoFin2()
    End Sub

    ''' <summary>
    ''' Builds one pie point per category from TB. The hashtable is keyed by idcategoria and stores
    ''' a DictionaryEntry of the category name and its summed stock_fecha, so each category is
    ''' summed once. Rows with a null idcategoria are skipped, as are categories whose sum is 0. For
    ''' example, rows (cat 1, 10), (cat 1, 5) and (cat 2, 0) yield a single point of 15 for category
    ''' 1.
    ''' </summary>
    Public Sub dibujar()
        Dim s1 As New DevExpress.XtraCharts.Series("DISTRIBUCIÓN POR CATEGORIAS", DevExpress.XtraCharts.ViewType.Pie)
        Dim sw As Integer = 0
        Me.ccStock.Series.Clear()
        Dim hstCategoria As New Hashtable

        For Each drow As DataRow In TB.Rows
            If hstCategoria.Contains(drow("idcategoria")) = False Then
                Dim dete As New DictionaryEntry
                dete.Key = drow("categoria")
                If IsDBNull(drow("idcategoria")) = True Then
                    Continue For
                End If
                ' The filter is built by concatenating the id, so it assumes a numeric
                ' idcategoria.
                dete.Value = TB.Compute("sum(stock_fecha)", "idcategoria=" & drow("idcategoria"))
                hstCategoria.Add(drow("idcategoria"), dete)
            End If
        Next

        Dim en As IDictionaryEnumerator = hstCategoria.GetEnumerator()
        Dim vEntrada As DictionaryEntry
        Dim vSalida As DictionaryEntry
        While en.MoveNext()
            vEntrada = en.Current
            vSalida = New DictionaryEntry
            vSalida = vEntrada.Value
            If vSalida.Value = 0 Then
                Continue While
            End If
            Dim vEt As String
            ' Trims the category name on both sides so padded names label the slices cleanly.
            vEt = RTrim(LTrim(vSalida.Key))
            s1.Points.Add(New DevExpress.XtraCharts.SeriesPoint(vEt, vSalida.Value))
            sw = 1
        End While

        Me.ccStock.Series.Add(s1)
        s1.LegendPointOptions.PointView = DevExpress.XtraCharts.PointView.Values
        s1.PointOptions.PointView = DevExpress.XtraCharts.PointView.ArgumentAndValues
        ' The labels show each value as a percentage of the pie total, with two decimals.
        s1.PointOptions.ValueNumericOptions.Format = DevExpress.XtraCharts.NumericFormat.Percent
        s1.PointOptions.ValueNumericOptions.Precision = 2

        CType(s1.Label, DevExpress.XtraCharts.PieSeriesLabel).ResolveOverlappingMode = DevExpress.XtraCharts.ResolveOverlappingMode.None

        Dim v As DevExpress.XtraCharts.PieSeriesView = s1.View
        v.Titles.Add(New DevExpress.XtraCharts.SeriesTitle())
        v.Titles(0).Text = s1.Name
        ' Slices are exploded only when they pass these filters: value at least 9 and argument not
        ' "Others"; runtime exploding also lets the user pull slices out.
        v.ExplodedPointsFilters.Add(New DevExpress.XtraCharts.SeriesPointFilter(DevExpress.XtraCharts.SeriesPointKey.Value_1, DevExpress.XtraCharts.DataFilterCondition.GreaterThanOrEqual, 9.0))
        v.ExplodedPointsFilters.Add(New DevExpress.XtraCharts.SeriesPointFilter(DevExpress.XtraCharts.SeriesPointKey.Argument, DevExpress.XtraCharts.DataFilterCondition.NotEqual, "Others"))
        v.ExplodeMode = DevExpress.XtraCharts.PieExplodeMode.UseFilters
        v.ExplodedDistancePercentage = 30
        v.RuntimeExploding = True
        v.HeightToWidthRatio = 99
    End Sub

End Class
