' Maintains per-warehouse product limits: it lists each product's minimum and maximum and lets the
' user add, edit or delete one through a TopeEdit dialog. Loading the grid is split in three
' steps. CargarDatos copies the filter controls into fields on the UI thread and starts
' BackgroundWorker1. CargarDatos_Inicio fetches the table on the worker using only those fields.
' CargarDatos_Fin, run on completion, reports any error or binds the result. Every successful add,
' edit or delete calls CargarDatos again so the grid reflects the change.
Imports TelviZo.BusinessEntities.Definiciones
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports TelviZo.BusinessLogic.Almacen_BL
Imports TelviZo.BusinessLogic.Familia_Categoria_BL
Imports TelviZo.BusinessLogic.Unidad_Medida_BL
Imports System.Configuration

Public Class Topes
#Region "Variables y Propiedades"
    ''' <summary>
    ''' These filter fields are filled by CargarDatos before the worker starts, so the background
    ''' query never reads controls from another thread.
    ''' </summary>
    Dim Codigo_Categoria As String
    Dim Codigo_Linea() As String
    Dim Codigo_Temporada() As String
    Dim Codigo_Marca() As String
    Dim Filtro As String
    Dim Flag_Stock_Cero_Consultas As String
    Dim Msje_Error As String
    Dim idalmacen As Integer
    ''' <summary>
    ''' Written by the worker in CargarDatos_Inicio and read by CargarDatos_Fin after completion,
    ''' which is the only point where binding it to the grid is valid.
    ''' </summary>
    Dim TB As DataTable
    '''<summary> Variable para indicar el criterio de busqueda </summary>
    Dim TipoBusqueda As eTipoBusqueda
#End Region

#Region "Eventos"
    ''' <summary>
    ''' While a load is running, Yes asks the worker to cancel and lets the form close; No or Cancel
    ''' sets e.Cancel and keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Me.BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, _
                        MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                Me.BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub Con_ListaVentas_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub
    Private Sub cbCategoria_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbCategoria.EditValueChanged
        Cargar_Linea()
    End Sub
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Salir()
    End Sub
    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub
    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        CargarDatos()
    End Sub
    Private Sub btnVerKardex_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Kardex_Producto()
    End Sub
    Private Sub GridControl2_DoubleClick(sender As System.Object, e As System.EventArgs)
        Kardex_Producto()
    End Sub
    Private Sub GridControl1_DoubleClick(sender As System.Object, e As System.EventArgs)
        Kardex_Producto()
    End Sub
    ''' <summary>
    ''' Runs on a thread-pool thread, so CargarDatos_Inicio must touch only fields and never
    ''' controls.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        CargarDatos_Inicio()
    End Sub
    ''' <summary>
    ''' Completion is raised back on the thread that started the worker, which lets CargarDatos_Fin
    ''' update the grid and the bar items.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        CargarDatos_Fin()
    End Sub
#End Region
#Region "Funciones y Procedimientos"

    ''' <summary>
    ''' Shows each of the four toolbar buttons only if the user has the matching access type on the
    ''' product maintenance program. If the permission check throws, an alert is shown and the
    ''' buttons keep their designer visibility.
    ''' </summary>
    Public Sub ValidaUsuario()
        Try
            btnNuevo.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible( _
                              TelviZo.BusinessEntities.General.ePrograma.MantenimientoProducto,
                              TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Insertar),
                              BarItemVisibility.Always, BarItemVisibility.Never)
            btnEditar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible( _
                                          TelviZo.BusinessEntities.General.ePrograma.MantenimientoProducto,
                                          TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Modificar),
                                          BarItemVisibility.Always, BarItemVisibility.Never)
            btnExportar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible( _
                              TelviZo.BusinessEntities.General.ePrograma.MantenimientoProducto,
                              TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Exportacion),
                              BarItemVisibility.Always, BarItemVisibility.Never)
            btnEliminar.Visibility = IIf(TelviZo.BusinessLogic.UsuarioBL.EsAccesible( _
                          TelviZo.BusinessEntities.General.ePrograma.MantenimientoProducto,
                          TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Eliminar),
                          BarItemVisibility.Always, BarItemVisibility.Never)


        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Salir()
            Me.Close()
    End Sub
    ''' <summary>
    ''' Does nothing while the grid is hidden. GetTempFileName creates an empty temp file, and the
    ''' suffix makes a separate path for the export. That new file is then opened with the program
    ''' associated with .xls.
    ''' </summary>
    Public Sub Exportar()
        If Me.gcProductos.Visible Then
            Dim Ruta_Temporal = My.Computer.FileSystem.GetTempFileName() + "_ExistenciasCriterios_Productos.xls"
            Me.gvProductos.ExportToXls(Ruta_Temporal)
            AlertControl1.Show(Me, "Exportar a Excel",
                               "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

            System.Diagnostics.Process.Start(Ruta_Temporal)
        End If
    End Sub
    ''' <summary>
    ''' Called whenever the category changes, so the line list always belongs to the selected
    ''' category.
    ''' </summary>
    Public Sub Cargar_Linea()
        Try
            Me.cbLinea.Properties.DataSource = TelviZo.BusinessLogic.Familia_Linea_BL.Lista_CB(Me.cbCategoria.EditValue, False)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Permissions are applied before the Try, then the combos are filled, and the first load is
    ''' started last so it reads the preselected warehouse.
    ''' </summary>
    Public Sub Inicio()
        ValidaUsuario()
        Try

            Dim Dt_Almacen As New DataTable
            Dt_Almacen = TelviZo.BusinessLogic.Almacen_BL.Lista_CB_Externo(False, "", 0)
            ' With no warehouses the combo is left unbound and empty, and CargarDatos then queries
            ' warehouse 0.
            If Dt_Almacen.Rows.Count > 0 Then
                Me.cbAlmacen.Properties.DataSource = Dt_Almacen
                Me.cbAlmacen.EditValue = Dt_Almacen.Rows(0)("idalmacen")
            End If
            Flag_Stock_Cero_Consultas = ConfigurationManager.AppSettings("flag_stock_cero_consultas")


            Me.cbCategoria.Properties.DataSource = TelviZo.BusinessLogic.Familia_Categoria_BL.Lista_CB(True, False)

            Me.cbMarca.Properties.DataSource = TelviZo.BusinessLogic.Marca_BL.Lista_CB(False, False)

            Me.cbTemporada.Properties.DataSource = TelviZo.BusinessLogic.Temporada_BL.Lista_CB(False)
            CargarDatos()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' An empty warehouse becomes 0 and an empty category an empty string before the query runs.
    ''' </summary>
    Public Sub CargarDatos()
        If Me.cbAlmacen.EditValue = Nothing Then
            idalmacen = 0
        Else
            idalmacen = Me.cbAlmacen.EditValue
        End If

        If Me.cbCategoria.EditValue = Nothing Then
            Codigo_Categoria = ""
        Else
            Codigo_Categoria = Me.cbCategoria.EditValue
        End If

        ' The checked combos hold a comma-separated string, so "L1, L2" becomes {"L1","L2"}. An
        ' empty selection yields one empty element rather than an empty array.
        Me.Codigo_Linea = Me.cbLinea.EditValue.ToString().Replace(" ", "").Split(",")
        Me.Codigo_Temporada = Me.cbTemporada.EditValue.ToString().Replace(" ", "").Split(",")
        Me.Codigo_Marca = Me.cbMarca.EditValue.ToString().Replace(" ", "").Split(",")
        If Me.txtFlitro.EditValue = Nothing Then
            Filtro = ""
        Else
            Filtro = Me.txtFlitro.EditValue
        End If
        Me.BarEditItem1.Visibility = BarItemVisibility.Always
        ' Disabling refresh until CargarDatos_Fin prevents a second RunWorkerAsync while the
        ' worker is busy, which BackgroundWorker rejects with an exception.
        Me.btnActualizar.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Exceptions are caught and stored as text in Msje_Error instead of being thrown. Clearing the
    ''' field first keeps an earlier failure from being reported again.
    ''' </summary>
    Public Sub CargarDatos_Inicio()
        Msje_Error = ""
        Try
            TB = TelviZo.BusinessLogic.Producto_BL.TraerTopes(idalmacen, Codigo_Categoria, Codigo_Linea, Codigo_Marca, Filtro)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' The progress item and the refresh button are restored before the error check, so a failed
    ''' load still leaves the form usable. On error the previous grid data stays in place.
    ''' </summary>
    Public Sub CargarDatos_Fin()
        Me.BarEditItem1.Visibility = BarItemVisibility.Never
        Me.btnActualizar.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If

        ' Only under this credential are the cajas and botellas columns recomputed from
        ' stock_fecha, using the unit conversion rows of each product's unit.
        If TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.Des Then
            Dim tbBuscar As New DataTable
            'separamos cajas y botellas
            For Each row As DataRow In TB.Rows
                Dim cajas As Decimal = 0
                Dim botellas As Decimal = 0

                ' Units other than "04" are split by a conversion factor. If the unit has no
                ' detail rows, cajas and botellas are left as the query returned them. If every
                ' detail row is flagged "S", both are written as 0.
                If row.Item("codigo_unimed") <> "04" Then
                    tbBuscar = TelviZo.BusinessLogic.Unidad_Medida_BL.ListaDetalles(row.Item("codigo_unimed"))
                    If tbBuscar.Rows.Count > 0 Then
                        For Each rowBuscar As DataRow In tbBuscar.Rows
                            If rowBuscar.Item("flag_predeterminado") <> "S" Then
                                ' Boxes and botellas both take the last non-default
                                ' conversion row's factor.
                                cajas = row.Item("stock_fecha") / rowBuscar.Item("factor_alm_multiplica_por")
                                botellas = row.Item("stock_fecha") Mod rowBuscar.Item("factor_alm_multiplica_por")
                            End If
                        Next
                        ' Worked example: stock 25 with factor 12 gives 25/12 = 2.08, and Fix
                        ' turns that into 2 cajas, while 25 Mod 12 leaves 1 in botellas.
                        row.Item("cajas") = Fix(cajas)
                        row.Item("botellas") = botellas
                    End If
                Else
                    ' For unit "04" the whole stock is counted as cajas with no remainder.
                    row.Item("cajas") = row.Item("stock_fecha")
                    row.Item("botellas") = 0
                End If
            Next
        End If
        Me.gcProductos.DataSource = TB
        Me.gvProductos.BestFitColumns()
    End Sub
    ''' <summary>
    ''' Opens a kardex window as an MDI child for the focused product in the selected warehouse. A
    ''' blank product code shows an error instead.
    ''' </summary>
    Sub Kardex_Producto()
        Dim krdProducto As New KardexProducto
        If Me.gcProductos.Visible Then
            If Me.gvProductos.GetFocusedRowCellValue("codigo_producto") <> "" Then
                krdProducto.MdiParent = Me.MdiParent
                krdProducto.Codigo_Almacen = Me.cbAlmacen.EditValue
                krdProducto.Id_Registro = Me.gvProductos.GetFocusedRowCellValue("codigo_producto")
                ' The range runs from day 1 of the current month to the current moment.
                krdProducto.Fecha_Ini = New DateTime(Now.Year, Now.Month, 1)
                krdProducto.Fecha_Fin = Now
                If krdProducto.Visible Then
                    krdProducto.Focus()
                    krdProducto.Cargar_Datos()
                Else
                    krdProducto.Show()
                End If
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub


    Private Sub btnAgregar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        agregar()
    End Sub
    ''' <summary>
    ''' The dialog is preset with the selected warehouse only when its value is positive. Otherwise
    ''' the user picks the warehouse in the dialog.
    ''' </summary>
    Sub agregar()
        Dim Frm As New TopeEdit
        If Val(cbAlmacen.EditValue) > 0 Then
            Frm.Idalmacen = cbAlmacen.EditValue
        End If
        Frm.ShowDialog()
        ' Tag 1 is how TopeEdit reports that the user confirmed. Any other Tag discards the
        ' entered limits.
        If Frm.Tag = 1 Then
            Dim ok As Boolean = TelviZo.BusinessLogic.Producto_BL.nuevoTope(Frm.Idalmacen, Frm.Minimo, Frm.Maximo, Frm.Codigo_producto)
            If ok = True Then
                AlertControl1.Show(Me, "Éxito", "Se guardo el nuevo tope.", "", My.Resources.accept1)
                ' After a save, the combo is switched to the warehouse that was saved, so the
                ' reload shows the new limit.
                Me.cbAlmacen.EditValue = Frm.Idalmacen
                idalmacen = Frm.Idalmacen
                CargarDatos()
            End If
        End If

    End Sub

    ''' <summary>
    ''' The focused row's warehouse and product identify the limit being edited. A False result from
    ''' actualizaTope shows nothing and leaves the grid unchanged.
    ''' </summary>
    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        If gvProductos.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim Frm As New TopeEdit
            Frm.Idalmacen = gvProductos.GetFocusedRowCellValue("idalmacen")
            Frm.Codigo_producto = gvProductos.GetFocusedRowCellValue("codigo_producto")
            Frm.ShowDialog()
            If Frm.Tag = 1 Then
                Dim ok As Boolean = TelviZo.BusinessLogic.Producto_BL.actualizaTope(Frm.Idalmacen, Frm.Minimo, Frm.Maximo, Frm.Codigo_producto)
                If ok = True Then
                    AlertControl1.Show(Me, "Éxito", "Se actualizo el registro.", "", My.Resources.accept)
                    CargarDatos()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletion happens only after the confirmation dialog returns True, and the grid is reloaded
    ''' only when the delete reports success.
    ''' </summary>
    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        If gvProductos.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim msjC As New Mensaje_Confirmacion
            msjC.Titulo = "Pregunta"
            msjC.Mensaje = "¿Esta seguro de eliminar el código: " & gvProductos.GetFocusedRowCellValue("codigo_producto") & "?"
            msjC.ShowDialog()
            If msjC.Respuesta = True Then
                ' The limit is identified by the pair of warehouse and product code from the
                ' focused row, the same key used when editing.
                Dim ok As Boolean = TelviZo.BusinessLogic.Producto_BL.eliminaTope(gvProductos.GetFocusedRowCellValue("idalmacen"), gvProductos.GetFocusedRowCellValue("codigo_producto"))
                If ok = True Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    CargarDatos()
                End If
            End If
        End If
    End Sub
#End Region
End Class
