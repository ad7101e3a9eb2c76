' Drives the price-list edit form: loading a list's header and items, merging catalog products,
' generics, lines and seasons into it, recalculating net prices as the user edits, and exporting
' grids to Excel. Load calls CargarDatos, which applies permissions, fills the header controls
' and, for an existing list, starts BackgroundWorker1. Listar clears the grids, disables the
' action buttons and starts BackgroundWorker1 or BackgroundWorker2. The DoWork handlers only fill
' shared DataTables and record failures in Msje_Error. Their completion handler Fin re-enables the
' buttons and either reports the error or binds TB_Prod. Closing while a worker runs asks whether
' to cancel.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports System.Data.SqlClient
Imports Utilitarios
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class ListaPrecioEdit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Eventos"

    ''' <summary>
    ''' Only the first busy worker in the order 1, 2, 4 is asked about; answering Yes requests
    ''' cancellation and lets the form close, while No or Cancel keeps it open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        ElseIf BackgroundWorker2.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker2.CancelAsync()
            Else
                e.Cancel = True
            End If
        ElseIf BackgroundWorker4.IsBusy = True Then
            If MessageBox.Show("¿Desea Cancelar la Grabacion?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker4.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub Man_Lista_Precio_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub Man_Lista_Precio_Edit_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        ' A new list (_Id_Registro = 0) gets the first warehouse and currency preselected; this
        ' runs on Shown, after Load has already given cbMoneda its data source in CargarDatos.
        If _Id_Registro = 0 Then
            cbAlmacen.ItemIndex = 0
            cbMoneda.ItemIndex = 0
        End If
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub btnListar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListar.Click
        Listar()
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so CargarDatos_Inicio only fills tables and Msje_Error; the grid is
    ''' bound afterwards by Fin, which runs on the UI thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        CargarDatos_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Fin()
    End Sub

    ''' <summary>
    ''' Started by Listar when rgFlag's first option is chosen; its completion is handled by Fin
    ''' exactly as for BackgroundWorker1.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Sincronizar_Inicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        Fin()
    End Sub

    Private Sub BackgroundWorker4_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker4.DoWork
        Grabar_Inicio()
    End Sub

    Private Sub BackgroundWorker4_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker4.RunWorkerCompleted
        Grabar_Fin()
    End Sub

    Private Sub cbCategoria_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCategoria.EditValueChanged
        Cargar_Linea()
    End Sub

    Private Sub GridView2_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvGenericos.CellValueChanged
        ' Rows without a positive secuencia are skipped; Val turns an empty or non-numeric value
        ' into 0.
        If Val(gvGenericos.GetFocusedRowCellValue("secuencia")) > 0 Then
            ' precio_pub and precio_dist are not in this list, so setting them below raises
            ' CellValueChanged again without re-entering the recalculation.
            If e.Column.FieldName = "precio_publico" Or e.Column.FieldName = "porc_descuento_publico" Or e.Column.FieldName = "flag_precio_oferta" Or e.Column.FieldName = "precio_oferta" _
            Or e.Column.FieldName = "precio_unitario" Or e.Column.FieldName = "porc_descuento" Or e.Column.FieldName = "flag_oferta_distribuidor" Or e.Column.FieldName = "precio_oferta_distribuidor" Then
                ' Public net price is the offer price when flag_precio_oferta is S, otherwise
                ' precio_publico less its discount percentage, e.g. 100 with 15 percent gives 100
                ' - 15 = 85.
                If gvGenericos.GetFocusedRowCellValue("flag_precio_oferta") = "S" Then
                    gvGenericos.SetFocusedRowCellValue("precio_pub", gvGenericos.GetFocusedRowCellValue("precio_oferta"))
                Else
                    gvGenericos.SetFocusedRowCellValue("precio_pub", gvGenericos.GetFocusedRowCellValue("precio_publico") - (gvGenericos.GetFocusedRowCellValue("precio_publico") * (gvGenericos.GetFocusedRowCellValue("porc_descuento_publico") / 100)))
                End If
                ' Distributor net price follows the same rule with the distributor fields, e.g.
                ' precio_unitario 80 with porc_descuento 10 gives 72, unless
                ' flag_oferta_distribuidor is S.
                If gvGenericos.GetFocusedRowCellValue("flag_oferta_distribuidor") = "S" Then
                    gvGenericos.SetFocusedRowCellValue("precio_dist", gvGenericos.GetFocusedRowCellValue("precio_oferta_distribuidor"))
                Else
                    gvGenericos.SetFocusedRowCellValue("precio_dist", gvGenericos.GetFocusedRowCellValue("precio_unitario") - (gvGenericos.GetFocusedRowCellValue("precio_unitario") * (gvGenericos.GetFocusedRowCellValue("porc_descuento") / 100)))
                End If
            End If
        End If
        gvGenericos.BestFitColumns()
    End Sub

    Private Sub GridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvProductos.CellValueChanged
        ' Commits the edited cell to the bound table at once so TB_Prod reflects it, but only for
        ' rows that have a product code; an empty or missing code compares equal to "" and is
        ' skipped.
        If gvProductos.GetFocusedRowCellValue("codigo_producto") <> "" Then
            gvProductos.UpdateCurrentRow()
        End If
        gvProductos.BestFitColumns()
    End Sub

#End Region

#Region "Metodos"

    Public Sub ValidaUsuario()
        Try
            ' Module 29 checks rights on the Lista_de_Precios program, any other module on
            ' Aprobar_Lista_Precios; IIf gives 0 (BarItemVisibility.Always) when the right is
            ' granted and 1 (Never) otherwise.
            Select Case idmodulo
                Case 29
                    btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Lista_de_Precios, eTipoAcceso.Edicion), 0, 1)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Lista_de_Precios, eTipoAcceso.Exportacion), 0, 1)
                    btnAgregar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Lista_de_Precios, eTipoAcceso.Seleccion), 0, 1)

                Case Else
                    btnGrabar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Aprobar_Lista_Precios, eTipoAcceso.Edicion), 0, 1)
                    btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Aprobar_Lista_Precios, eTipoAcceso.Exportacion), 0, 1)
                    btnAgregar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Aprobar_Lista_Precios, eTipoAcceso.Seleccion), 0, 1)

            End Select

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

    Public Sub Cargar_Linea()
        Try
            ' Line lookup for the currently selected category; called each time cbCategoria
            ' changes, so the line list follows the category.
            cbLinea.Properties.DataSource = Familia_Linea_BL.Lista_CB(cbCategoria.EditValue, False)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Exportar()
        ' Exports only the grid on the selected tab; any other tab page does nothing.
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then          'Productos

            ' GetTempFileName creates a unique temp file and the suffix builds a new name beside
            ' it, so each export gets its own path; Process.Start then opens the workbook with the
            ' program associated with .xlsx.
            Dim targetPath As String = My.Computer.FileSystem.GetTempFileName & "_Productos.xlsx"
            Me.gvProductos.ExportToXlsx(targetPath)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(targetPath)

        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then      'Genericos

            Dim targetPath As String = My.Computer.FileSystem.GetTempFileName & "_Genericos.xlsx"
            Me.gvGenericos.ExportToXlsx(targetPath)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(targetPath)

        ElseIf XtraTabControl1.SelectedTabPage Is XtraTabPage3 Then      'Lineas

            Dim targetPath As String = My.Computer.FileSystem.GetTempFileName & "_Descuentos_Linea.xlsx"
            Me.gvLineas.ExportToXlsx(targetPath)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(targetPath)
        End If
    End Sub

    Public Sub CargarDatos()
        ' Permissions are applied before loading so the toolbar reflects the user's rights even if
        ' loading fails below.
        ValidaUsuario()

        Try
            ' chMaestro is locked when Flag_maestro is 1, but it is reopened further down when the
            ' loaded header's Flag_Maestro is S.
            If Flag_maestro = 1 Then
                chMaestro.Enabled = False
            Else
                chMaestro.Enabled = True
            End If

            cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")

            'Permitir que el grid siempre este en edicion
            Editar = True
            gvProductos.ShowEditor()

            ' A new list loads empty product and detail tables by asking for id 0; an existing one
            ' fills the header controls from BE and leaves the item load to BackgroundWorker1.
            If _Id_Registro = 0 Then
                'Nuevo
                Me.Text = "Lista de Precios"
                TB_Prod = ListaPrecio_BL.traerListaPreciosDetalleItem(0, 0, "")
                TBDet = ListaPrecio_BL.traerListaPreciosDetalle(0)
            Else
                'Editar
                Me.Text = "Lista de Precios (# " & _Id_Registro & ")"
                BE = ListaPrecio_BL.Obtener_Cabecera(_Id_Registro)
                TB_Lista_Precios = TipoPrecio_BL.traerPrecios
                txtDesc.EditValue = BE.Lista
                cbMoneda.EditValue = BE.Codigo_Moneda
                chPrecioEdit.EditValue = BE.Flag_Precio_Editable
                chDsctoEdit.EditValue = BE.Flag_Descuento_Editable
                chMaestro.EditValue = BE.Flag_Maestro
            End If

            If BE.Flag_Maestro = "S" Then chMaestro.Enabled = True

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

        ' Started outside the Try, so it runs even if header loading failed; Fin then binds
        ' TB_Prod or shows Msje_Error.
        If _Id_Registro > 0 Then
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Public Sub Listar()
        'Cargar Filtros Escogidos
        If cbCategoria.EditValue = Nothing Then
            Codigo_Categoria = ""
        Else
            Codigo_Categoria = cbCategoria.EditValue
        End If

        If txtFlitro.EditValue = Nothing Then
            Filtro = ""
        Else
            Filtro = txtFlitro.EditValue

            If rgFiltro.SelectedIndex = 0 Then 'Codigo
                TipoBusqueda = eTipoBusqueda.Codigo
            ElseIf rgFiltro.SelectedIndex = 1 Then 'Descripcion
                TipoBusqueda = eTipoBusqueda.Descripcion
            ElseIf rgFiltro.SelectedIndex = 2 Then 'Descripcion Larga
                TipoBusqueda = eTipoBusqueda.descripcionlarga
            ElseIf rgFiltro.SelectedIndex = 3 Then 'Todos
                TipoBusqueda = eTipoBusqueda.Todos
            End If
        End If

        'Preparamos la carga de datos
        gcProductos.DataSource = Nothing
        ' The grids are emptied and the save, delete and list buttons disabled while a worker
        ' runs, and BarEditItem1 is shown (0 = Always); Fin reverses all of this.
        gcGenericos.DataSource = Nothing
        gcLineas.DataSource = Nothing
        GridControl4.DataSource = Nothing
        BarEditItem1.Visibility = 0
        btnGrabar.Enabled = False
        btnEliminar.Enabled = False
        btnListar.Enabled = False

        'Cargar Filtros Adicionales
        If rgFlag.Visible = False Then
            ' With rgFlag hidden there is no option to choose, so only the saved items are
            ' reloaded.
            BackgroundWorker1.RunWorkerAsync()
            Exit Sub
        End If
        ' Option 0 merges catalog items not yet in the list through BackgroundWorker2; option 1
        ' reloads only what was saved through BackgroundWorker1.
        If rgFlag.SelectedIndex = 0 Then           'Listar los Productos - Genericos: Generar Nuevos Productos
            BackgroundWorker2.RunWorkerAsync()
        ElseIf rgFlag.SelectedIndex = 1 Then       'Listar detalles guardados
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Public Sub CargarDatos_Inicio()
        ' Cleared first so an earlier error does not outlive a successful reload; exceptions are
        ' stored rather than shown because this runs off the UI thread.
        Msje_Error = ""

        Try
            TB_Prod = ListaPrecio_BL.traerListaPreciosDetalleItem(_Id_Registro, 0, "")
            TBDet = ListaPrecio_BL.traerListaPreciosDetalle(_Id_Registro)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    Public Sub Sincronizar_Inicio()
        Msje_Error = ""

        Try
            ' Reloads the saved items first so the merge compares against current data; an error
            ' there is recorded in Msje_Error, yet the merge below still runs.
            CargarDatos_Inicio()
            ' Candidate rows from the catalog, filtered by the values Listar stored; these
            ' temporary tables are only read here.
            TB_TMP_Producto = Producto_POS_BL.ListarTodos_ListaPrecio(Codigo_Categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro, TipoBusqueda)
            TB_TMP_Generico = Generico_BL.ListarTodos_ListaPrecio(Codigo_Categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro, TipoBusqueda)
            TB_TMP_Linea = Familia_Linea_BL.Listar_Todos(Codigo_Categoria, Codigo_Linea, False)
            TB_TMP_Temp = Temporada_BL.Listar_Todos(Codigo_Temporada, False)

            For Each drR As DataRow In TB_TMP_Producto.Rows
                ' Single quotes are doubled to escape them inside the DataTable.Select expression,
                ' e.g. a code O'B becomes 'O''B'. Only codes with no match are appended.
                Dim drEnc = TB_Prod.Select("codigo='" & drR("codigo").ToString().Replace("'", "''") & "'")
                If drEnc.Length = 0 Then
                    Dim dr As DataRow
                    dr = TB_Prod.NewRow
                    dr("ok") = False
                    ' secuencia continues after the current row count, e.g. a table with 5 rows
                    ' gives the new row 6; a positive secuencia is what lets the generics grid
                    ' recalculate prices.
                    dr("secuencia") = TB_Prod.Rows.Count + 1
                    dr("codigo") = drR("codigo")
                    dr("descripcion") = drR("descripcion")
                    ' New items start with zero prices and both offer flags N, so their derived
                    ' prices stay 0 until edited.
                    dr("precio_publico") = 0.0
                    dr("porc_descuento_publico") = 0.0
                    dr("precio_pub") = 0.0
                    dr("flag_precio_oferta") = "N"
                    dr("precio_oferta") = 0.0
                    dr("precio_unitario") = 0.0
                    dr("porc_descuento") = 0.0
                    dr("precio_dist") = 0.0
                    dr("flag_oferta_distribuidor") = "N"
                    dr("precio_oferta_distribuidor") = 0.0
                    TB_Prod.Rows.Add(dr)
                End If
            Next
            'Genericos
            For Each drR As DataRow In TB_TMP_Generico.Rows
                ' Generics are merged into TB_Gen with the same matching, numbering and defaults
                ' as products.
                Dim drEnc = TB_Gen.Select("codigo='" & drR("codigo").ToString().Replace("'", "''") & "'")
                If drEnc.Length = 0 Then
                    Dim dr As DataRow
                    dr = TB_Gen.NewRow
                    dr("ok") = False
                    dr("secuencia") = TB_Gen.Rows.Count + 1
                    dr("codigo") = drR("codigo")
                    dr("descripcion") = drR("descripcion")
                    dr("precio_publico") = 0.0
                    dr("porc_descuento_publico") = 0.0
                    dr("precio_pub") = 0.0
                    dr("flag_precio_oferta") = "N"
                    dr("precio_oferta") = 0.0
                    dr("precio_unitario") = 0.0
                    dr("porc_descuento") = 0.0
                    dr("precio_dist") = 0.0
                    dr("flag_oferta_distribuidor") = "N"
                    dr("precio_oferta_distribuidor") = 0.0
                    TB_Gen.Rows.Add(dr)
                End If
            Next
            'Lineas
            For Each drR As DataRow In TB_TMP_Linea.Rows
                ' Lines are matched on the pair of category and line codes, so the same line code
                ' under another category counts as a new row.
                Dim drEnc = TB_Linea.Select("codigo_categoria='" & drR("codigo_categoria").ToString().Replace("'", "''") & "' AND codigo_linea='" & drR("codigo_linea").ToString().Replace("'", "''") & "'")
                If drEnc.Length = 0 Then
                    Dim dr As DataRow
                    dr = TB_Linea.NewRow
                    dr("ok") = False
                    dr("codigo_categoria") = drR("codigo_categoria")
                    dr("codigo_linea") = drR("codigo_linea")
                    dr("categoria") = drR("categoria")
                    dr("linea") = drR("linea")
                    dr("porc_descuento") = 0.0
                    dr("porc_descuento_publico") = 0.0
                    TB_Linea.Rows.Add(dr)
                End If
            Next

            'Temporada
            For Each drR As DataRow In TB_TMP_Temp.Rows
                ' Seasons are matched on codigotemporada alone and added with only their code and
                ' name.
                Dim drEnc = TB_Temp.Select("codigotemporada='" & drR("codigotemporada").ToString().Replace("'", "''") & "'")
                If drEnc.Length = 0 Then
                    Dim dr As DataRow
                    dr = TB_Temp.NewRow
                    dr("ok") = False
                    dr("codigotemporada") = drR("codigotemporada")
                    dr("temporada") = drR("temporada")
                    TB_Temp.Rows.Add(dr)
                End If
            Next
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    Public Sub Fin()
        ' Runs on the UI thread after BackgroundWorker1 or 2; hides the progress item (1 = Never)
        ' and re-enables the buttons before checking for errors, so the form is usable either way.
        BarEditItem1.Visibility = 1
        btnGrabar.Enabled = True
        btnEliminar.Enabled = True
        btnListar.Enabled = True

        ' On error the alert is shown and no grid is rebound.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Sin Conexion", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If
        ' Only the products grid is bound here; each load replaces TB_Prod, so binding after the
        ' worker finishes shows the new table.
        gcProductos.DataSource = TB_Prod
        gvProductos.BestFitColumns()
    End Sub

#End Region

End Class
