' A product-picking dialog that searches products with their prices and stock for the list, price
' type and warehouse set in its properties. The user ticks rows and enters quantities, then
' confirms, and the form closes with Tag "1" and Filas holding the ticked rows. A search runs in
' three steps: Actualizar copies the filter controls into fields on the UI thread,
' Actualizar_Inicio fills TB and Msje_Error on the BackgroundWorker thread, and Actualizar_Fin
' binds the result back on the UI thread. An Excel import narrows the search to the imported codes
' through filtroGeneral and pre-fills their quantities from TBExcel.
Imports System.ComponentModel
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Imports TelviZo
Public Class ListaProductosComercial

    ''' <summary>
    ''' Result of the last search. It is bound to the grid in Actualizar_Fin, and Grabar and the
    ''' mark/unmark methods read or change its rows.
    ''' </summary>
    Dim TB As New DataTable
    Dim _TBListaActual As DataTable = New DataTable

    ''' <summary>
    ''' Rows from the last Excel import. While it has rows, every later search copies its quantities
    ''' into the matching products, because nothing clears it afterwards.
    ''' </summary>
    Dim TBExcel As New DataTable
    ''' <summary>
    ''' Filter values captured on the UI thread before the worker starts, so that Actualizar_Inicio
    ''' never has to read controls from the worker thread.
    ''' </summary>
    Dim Codigo_Categoria As String, Codigo_Linea As String, Filtro As String
    ''' <summary>
    ''' Carries an exception message from the worker to Actualizar_Fin. An empty string means the
    ''' search succeeded.
    ''' </summary>
    Dim Msje_Error As String
    Dim TipoBusqueda As TelviZo.BusinessEntities.Definiciones.eTipoBusqueda
    Dim _idProveedor As Integer
    Dim _codigo_moneda As String
    Dim _codigo_almacen As String
    Dim _centro_costo As String
    Dim _fecha_entrega As Date
    Dim _filtro_busqueda As String
    ''' <summary>
    ''' Extra filter expression passed to the product query. The import sets it to a code list, and
    ''' Actualizar_Inicio appends the active-state condition to it.
    ''' </summary>
    Dim filtroGeneral As String
    Dim _Flag_Partida As Boolean
    Public Property flag_txd As String
    Public Property idlista As Int32
    Public Property idTipoPedido As Int32

    Public Property idprecio As Int32
    Public Property idalmacen As Int32

    ''' <summary>
    ''' Stock table used only when idalmacen is 116. It is matched on codigo_producto, and its
    ''' cantidad column replaces stock_fecha.
    ''' </summary>
    Public Property TBStock As DataTable
    ''' <summary>
    ''' Set by Grabar to the ticked rows of TB.
    ''' </summary>
    Dim _Filas As DataRow()
    Dim _Partida As String

    Public Property TBListaActual() As DataTable
        Get
            Return _TBListaActual
        End Get
        Set(ByVal value As DataTable)
            _TBListaActual = value
        End Set
    End Property

    Public Property Centro_costo() As String
        Get
            Return _centro_costo
        End Get
        Set(ByVal value As String)
            _centro_costo = value
        End Set
    End Property

    Public Property Codigo_almacen() As String
        Get
            Return _codigo_almacen
        End Get
        Set(ByVal value As String)
            _codigo_almacen = value
        End Set
    End Property

    Public Property Fecha_entrega() As Date
        Get
            Return _fecha_entrega
        End Get
        Set(ByVal value As Date)
            _fecha_entrega = value
        End Set
    End Property

    Public Property Filtro_busqueda() As String
        Get
            Return _filtro_busqueda
        End Get
        Set(ByVal value As String)
            _filtro_busqueda = value
        End Set
    End Property

    Public Property Flag_Partida() As Boolean
        Get
            Return _Flag_Partida
        End Get
        Set(ByVal value As Boolean)
            _Flag_Partida = value
        End Set
    End Property

    Public Property Codigo_moneda() As String
        Get
            Return _codigo_moneda
        End Get
        Set(ByVal value As String)
            _codigo_moneda = value
        End Set
    End Property

    Public Property Filas() As DataRow()
        Get
            Return _Filas
        End Get
        Set(ByVal value As DataRow())
            _Filas = value
        End Set
    End Property

    Public Property Partida() As String
        Get
            Return _Partida
        End Get
        Set(ByVal value As String)
            _Partida = value
        End Set
    End Property

    Public Property IdProveedor() As Integer
        Get
            Return _idProveedor
        End Get
        Set(ByVal value As Integer)
            _idProveedor = value
        End Set
    End Property
#Region "Eventos"


    ''' <summary>
    ''' While a search is running, Yes requests cancellation and lets the form close. No or Cancel
    ''' keeps the form open. CancelAsync only sets the worker's cancellation flag; it does not stop
    ''' the running work.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub Tran_VentaRapida_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub


    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag "0" marks a close without selection, and Grabar sets "1" on success.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub


    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' Ticking or unticking "ok" writes the pending value at once and resets cantidad to 1. Editing
    ''' cantidad ticks the row. UpdateCurrentRow pushes the change into TB, where Grabar later
    ''' filters it.
    ''' </summary>
    Private Sub GridView1_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvProducto.CellValueChanging
        If e.Column.FieldName = "ok" Then
            gvProducto.SetFocusedValue(e.Value)
            gvProducto.SetFocusedRowCellValue("cantidad", 1)
            gvProducto.UpdateCurrentRow()
        ElseIf e.Column.FieldName = "cantidad" Then
            gvProducto.SetFocusedRowCellValue("ok", True)
            gvProducto.UpdateCurrentRow()
        End If
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. Actualizar_Inicio touches only fields and tables, not controls.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub


    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub cbCategoria_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbCategoria.EditValueChanged
        Cargar_Linea()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Nuevo()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Auditoria()
    End Sub

#End Region
#Region "Metodos"
    ''' <summary>
    ''' Colors the grid's first two format conditions from the id_color values of states '01' and
    ''' '02' in TB_Estados, taken as ARGB integers. A missing state row makes fila(0) throw, and the
    ''' catch turns that into an alert.
    ''' </summary>
    Public Sub Inicio()
        Try
            Dim fila() As DataRow = TB_Estados.Select("codigo_estado='01'")
            gvProducto.FormatConditions(0).Appearance.BackColor = System.Drawing.Color.FromArgb(fila(0).Item("id_color"))
            Dim fila2() As DataRow = TB_Estados.Select("codigo_estado='02'")
            gvProducto.FormatConditions(1).Appearance.BackColor = System.Drawing.Color.FromArgb(fila2(0).Item("id_color"))
            cbEmpresa.DataSource = Empresa_BL.Lista_CB("")

            ' A value of zero leaves the combo on its default selection.
            If idlista > 0 Then
                cboLista.Codigo = idlista
            End If

            If idprecio > 0 Then
                cboTipoPrecio.Codigo = idprecio
            End If

            If CredencialSistema = eCredencial.Tacometro Then
                colCodigoBotella.Visible = True
                colCodigoCaja.Visible = True
                colCantidad.Visible = False
            End If

            personaliza()

            cbCategoria.Enabled = True
            ' Warehouse 18 uses the supplies category list with 8 preselected. Warehouse 116 uses
            ' the full list and locks the combo on 1. Any other warehouse keeps the combo's
            ' existing data source.
            If idalmacen = 18 Then
                cbCategoria.Properties.DataSource = FamiliaCategoria_BL.Lista_CB_Pedidos_Suministros("")
                cbCategoria.EditValue = 8
            ElseIf idalmacen = 116 Then
                cbCategoria.Properties.DataSource = FamiliaCategoria_BL.Lista_CB("")
                cbCategoria.Enabled = False
                cbCategoria.EditValue = 1
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub personaliza()

        Select Case CredencialSistema
            Case eCredencial.Sapore, eCredencial.Verona
                colEmpresa.Visible = True
                gcStockEmpresas.Visible = True
        End Select

    End Sub

    Public Sub Cargar_Linea()
        Try
            cbLinea.Properties.DataSource = FamiliaLinea_BL.Lista_CB(cbCategoria.EditValue, False)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Refuses to start while a search is running. Empty controls become "". TipoBusqueda is
    ''' updated only when filter text is present, otherwise it keeps its previous value. The buttons
    ''' stay disabled until Actualizar_Fin re-enables them.
    ''' </summary>
    Public Sub Actualizar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If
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

        If txtFlitro.EditValue = Nothing Then
            Filtro = ""
        Else
            Filtro = txtFlitro.EditValue
            If rgFiltro.SelectedIndex = 0 Then
                TipoBusqueda = TelviZo.BusinessEntities.Definiciones.eTipoBusqueda.Todo
            ElseIf rgFiltro.SelectedIndex = 1 Then
                TipoBusqueda = TelviZo.BusinessEntities.Definiciones.eTipoBusqueda.Descripcion
            ElseIf rgFiltro.SelectedIndex = 2 Then
                TipoBusqueda = TelviZo.BusinessEntities.Definiciones.eTipoBusqueda.Descripcion_Compra
            ElseIf rgFiltro.SelectedIndex = 3 Then
                TipoBusqueda = TelviZo.BusinessEntities.Definiciones.eTipoBusqueda.Codigo
            End If
        End If


        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnBuscar.Enabled = False
        btnAuditoria.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Worker-thread half of the search. Errors are stored in Msje_Error instead of being shown,
    ''' since no control may be touched here.
    ''' </summary>
    Public Sub Actualizar_Inicio()

        Msje_Error = ""

        ' For example, after an import "a.codigo_producto in ('A1')" becomes "a.codigo_producto in
        ' ('A1') and a.codigo_estado='01'". The result is stored back in the field, so each later
        ' search appends the condition again.
        If filtroGeneral = Nothing Then
            filtroGeneral = "a.codigo_estado='01'"
        Else
            filtroGeneral = filtroGeneral & " and a.codigo_estado='01'"
        End If

        Try
            TB = Producto_BL.TraerProductosConPrecios(Filtro, TipoBusqueda, Codigo_Categoria, Codigo_Linea, filtroGeneral, idlista, idprecio, idalmacen)

            ' Warehouse 116 takes its stock from TBStock. Every row first gets 0, so a product
            ' missing from TBStock shows no stock. If a code appears more than once, the last
            ' matching row's cantidad is kept.
            If idalmacen = 116 Then
                For Each fila As DataRow In TB.Rows
                    fila.Item("stock_fecha") = 0
                Next

                For Each fila As DataRow In TB.Rows
                    Dim fila_stock() As DataRow = TBStock.Select("codigo_producto='" & fila.Item("codigo_producto") & "'")

                    For Each bille As DataRow In fila_stock
                        fila.Item("stock_fecha") = bille.Item("cantidad")
                    Next
                Next
            End If
            ' Pre-ticks the imported products and sets their quantity. Doubling apostrophes keeps
            ' a code such as O'B from breaking the Select expression, and the last matching Excel
            ' row wins.
            If Not IsNothing(TBExcel) AndAlso TBExcel.Rows.Count > 0 Then
                For Each fila As DataRow In TB.Rows
                    Dim fila_stock() As DataRow = TBExcel.Select("codigo_producto='" & Replace(fila.Item("codigo_producto").ToString(), "'", "''") & "'")
                    For Each bille As DataRow In fila_stock
                        fila.Item("cantidad") = bille.Item("cantidad")
                        fila.Item("ok") = True
                    Next
                Next
            End If


        Catch ex As Exception
            Msje_Error = ex.Message
        End Try



    End Sub


    ''' <summary>
    ''' Runs on the UI thread after the worker ends. On error the grid keeps its previous data
    ''' source, so the user still sees the last good result.
    ''' </summary>
    Public Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnBuscar.Enabled = True
        btnAuditoria.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            gcProducto.DataSource = TB
            gvProducto.BestFitColumns()
        End If

    End Sub

    ''' <summary>
    ''' Validates the selection before closing with Tag "1". Grabar does not check idTipoPedido 4, 6
    ''' or 7 against stock or price. On the first failing row it shows an alert and stops, leaving
    ''' Filas set and the form open.
    ''' </summary>
    Public Sub Grabar()
        Try
            ' Moving focus away from the grid ends any open cell editor, so a value still being
            ' typed reaches TB before it is filtered.
            txtFlitro.Focus()
            gvProducto.UpdateCurrentRow()
            txtFlitro.Focus()

            If gvProducto.RowCount = 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "No ha elegido ningun producto.", "", My.Resources.problema)
                Exit Sub
            End If

            ' The concatenation yields "ok='True' and cantidad<>0". At least one ticked row must
            ' have a non-zero quantity, although Filas then takes every ticked row, zero
            ' quantities included.
            Filas = TB.Select("ok='" & True & "' and cantidad<>0")

            If Filas.Length = 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe elegido al menos un producto.", "", My.Resources.problema)
                Exit Sub
            End If
            Filas = Nothing
            Filas = TB.Select("ok='" & True & "'")

            For Each fila As DataRow In Filas

                If Not (idTipoPedido = 6 Or idTipoPedido = 4 Or idTipoPedido = 7) Then

                    ' Example: cantidad 5 against stock_fecha 3 is refused, while 3 against 3
                    ' passes.
                    If fila.Item("cantidad") > fila.Item("stock_fecha") Then
                        AlertControl1.Show(Me, "Proceso denegado", "Debe seleccionar una cantidad igual o menor al stock para el código: " & fila.Item("codigo_producto"), "", My.Resources.problema)
                        Exit Sub
                    End If

                    ' Warehouse 18 accepts rows without a price, and every other warehouse
                    ' requires a price above zero.
                    If idalmacen <> 18 AndAlso fila.Item("precio") <= 0.0 Then
                        AlertControl1.Show(Me, "Proceso denegado", "El código: " & fila.Item("codigo_producto") & " no tiene precio.", "", My.Resources.problema)
                        Exit Sub
                    End If

                End If
            Next

            Me.Tag = "1"
            Me.Close()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Public Sub Exportar()

        ' GetTempFileName creates an empty temporary file. The export writes to a second path
        ' built by appending "_Productos.xls" to that name, and Process.Start opens it with the
        ' application associated with .xls.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName() & "_Productos.xls"

        gvProducto.ExportToXls(archivo)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        System.Diagnostics.Process.Start(archivo)


    End Sub

    ''' <summary>
    ''' Needs a focused row with a product code. Opens the audit viewer for that row's idauditoria
    ''' and, after it closes, repeats the search with the current filters.
    ''' </summary>
    Public Sub Auditoria()
        If gvProducto.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim ficha = New Ver_Auditoria
            ficha.Id_Registro = gvProducto.GetFocusedRowCellValue("idauditoria")
            ficha.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Opens the product editor modally, then searches by the code it returns in Id_Registro,
    ''' clearing category and line. filtroGeneral is left as it was, so an earlier import filter
    ''' still applies.
    ''' </summary>
    Public Sub Nuevo()
        Try

            If BackgroundWorker1.IsBusy Then
                AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
                Exit Sub
            End If
            Dim ficha = New Man_Producto_Edit
            ficha.ShowDialog()

            Codigo_Categoria = ""
            Codigo_Linea = ""
            Filtro = ficha.Id_Registro
            TipoBusqueda = TelviZo.BusinessEntities.Definiciones.eTipoBusqueda.Codigo
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnBuscar.Enabled = False
            btnAuditoria.Enabled = False
            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the product grid loads the focused product's stock per company into the side grid.
    ''' That grid is visible only for the credentials enabled in personaliza.
    ''' </summary>
    Private Sub GridControl2_Click(sender As System.Object, e As System.EventArgs) Handles gcProducto.Click

        Try

            If gvProducto.GetFocusedRowCellValue("codigo_producto") <> Nothing Then
                If gcProducto.Visible Then

                    Dim tbStockLocal As New DataTable
                    tbStockLocal = Kardex_BL.buscarStockPorEmpresa(gvProducto.GetFocusedRowCellValue("codigo_producto"), True)

                    gcStockEmpresas.DataSource = tbStockLocal
                    gvStockEmpresas.BestFitColumns()

                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub txtFlitro_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFlitro.KeyDown
        If e.KeyCode = Keys.Enter Then Me.Actualizar()
    End Sub

    ''' <summary>
    ''' The import form receives flag "S". filtroGeneral is cleared before the dialog, so a
    ''' cancelled import also removes an earlier code filter. Tag 1 means rows were imported.
    ''' </summary>
    Private Sub btnImportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Dim FMI As New Importar_Excel
        FMI.flag_suma_cantidades = "S"
        filtroGeneral = ""
        FMI.ShowDialog()

        If FMI.Tag = 1 Then
            Dim filtroCodigos As String = ""

            TBExcel = FMI.Tabla

            For Each fila As DataRow In TBExcel.Rows
                ' Builds a quoted IN list. Codes A1 and O'B give "'A1','O''B',", and the trailing
                ' comma is then cut off.
                filtroCodigos = filtroCodigos & "'" & Replace(fila.Item("codigo_producto").ToString(), "'", "''") & "',"
            Next

            filtroCodigos = filtroCodigos.Substring(0, filtroCodigos.Length - 1)

            filtroGeneral = "a.codigo_producto in (" & filtroCodigos & ")"

            Actualizar()
        End If
    End Sub

    ''' <summary>
    ''' The caption itself stores the toggle state, so renaming either caption text would stop the
    ''' button from working.
    ''' </summary>
    Private Sub btnMarcaDesmarca_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarcaDesmarca.ItemClick
        If btnMarcaDesmarca.Caption = "Marcar Todo" Then
            Marcar_Todo()
            btnMarcaDesmarca.Caption = "Desmarcar Todo"
        ElseIf btnMarcaDesmarca.Caption = "Desmarcar Todo" Then
            DesMarcar_Todo()
            btnMarcaDesmarca.Caption = "Marcar Todo"
        End If
    End Sub

    ''' <summary>
    ''' Only ok is set, so quantities stay as they are. AcceptChanges marks the rows as unchanged,
    ''' which leaves no pending edits in TB.
    ''' </summary>
    Public Sub Marcar_Todo()
        For Each fila As DataRow In TB.Rows
            fila.Item("ok") = True
        Next
        TB.AcceptChanges()
    End Sub

    Public Sub DesMarcar_Todo()

        For Each fila As DataRow In TB.Rows
            fila.Item("ok") = False
        Next
        TB.AcceptChanges()
    End Sub

#End Region


End Class
