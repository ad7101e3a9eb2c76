' A product picker dialog that searches products, lets the user tick rows and set quantities in a
' grid, and checks the selection before closing. Before showing it, the caller sets properties
' such as Entrada_salida, Idalmacen, Codigo_moneda and the flags. A search gathers filters from
' the controls in Actualizar and loads the table on BackgroundWorker1 in Actualizar_Inicio.
' Actualizar_Fin then binds the result on the UI thread and overlays stock and imported Excel
' quantities. Grabar runs the checks in order and, on success, leaves the chosen rows in Filas and
' Tag set to "1"; exits set Tag to "0".
Imports System.Configuration
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic.Producto_BL
Public Class ProductosInvetarios
    ''' <summary>
    ''' Backing table of the grid. Actualizar_Fin replaces it as a whole with each new search
    ''' result, and the edit handlers and Grabar all select from it.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Rows read by Importar_Excel. They are applied to the next search result only once and then
    ''' cleared.
    ''' </summary>
    Dim TBExcel As New DataTable
    ''' <summary>
    ''' Current stock rows per product from Kardex_BL.StockActual; used only by recalcular_stock.
    ''' </summary>
    Dim TBStock As New DataTable
    ''' <summary>
    ''' Filled on the worker thread and handed to TB only in Actualizar_Fin, so the bound grid never
    ''' changes while the worker runs.
    ''' </summary>
    Dim TBNuevo As DataTable
    Dim Codigo_Categoria As String
    Dim Codigo_Linea As String
    Dim Filtro As String
    ''' <summary>
    ''' Carries an exception message from the worker to the completion handler; empty means the
    ''' search succeeded.
    ''' </summary>
    Dim Msje_Error As String
    ''' <summary>
    ''' Extra SQL condition for the next search. The Excel import sets it, Actualizar_Inicio appends
    ''' the status conditions, and Actualizar_Fin resets it so conditions do not pile up across
    ''' searches.
    ''' </summary>
    Dim filtro_general As String
    Dim TipoBusqueda As eTipoBusqueda
    Dim BLKardex As New TelviZo.BusinessLogic.Kardex_BL

#Region "Propiedades"

    Private _idProveedor As Integer
    Private _codigo_moneda As String
    Private _codigo_almacen As String
    Private _centro_costo As String
    Private _fecha_entrega As Date
    Private _filtro_busqueda As String
    Private _maquinaria As Integer
    Private _Flag_Partida As Boolean
    Private _Partida As String
    ''' <summary>
    ''' Rows accepted by Grabar; exposed through Filas.
    ''' </summary>
    Private _Filas As DataRow()
    Private _fases As String
    Private _noValidaStock As Boolean
    Private _categoria As String
    Private _idalmacen As Integer
    Private _flag_separacion As String
    Private _idcategoria As Integer
    Private _TBCategoriasAlmacen As DataTable
    Private _entrada_salida As String


    ''' <summary>
    ''' When equal to eModulo.Inventarios, each search result gets its stock_fecha column refreshed
    ''' from the kardex.
    ''' </summary>
    Public Property IdModulo As Integer
    Public Property frente As Integer
    ''' <summary>
    ''' "S" switches the grid to a mode where quantities are forced to 0 and Grabar picks ticked
    ''' rows whose quantity is 0 instead of nonzero.
    ''' </summary>
    Public Property flag_cantidad_cero As String
    Public Property flag_buscaStockPorEmpresa As String
    Public Property flag_partida_consumo As String
    ''' <summary>
    ''' A blank value is turned into "N" before the search and compared against
    ''' isnull(a.flag_padre,'N').
    ''' </summary>
    Public Property flag_padre As String

    ''' <summary>
    ''' "S" enables the partida, maquinaria and frente controls in Inicio and passes the
    ''' items-with-stock setting to the search.
    ''' </summary>
    Public Property Entrada_salida() As String
        Get
            Return _entrada_salida
        End Get
        Set(ByVal value As String)
            _entrada_salida = value
        End Set
    End Property

    ''' <summary>
    ''' When it has rows, Grabar only accepts products whose idcategoria appears in it.
    ''' </summary>
    Public Property TBCategoriasAlmacen() As DataTable
        Get
            Return _TBCategoriasAlmacen
        End Get
        Set(ByVal value As DataTable)
            _TBCategoriasAlmacen = value
        End Set
    End Property

    Public Property Idcategoria() As Integer
        Get
            Return _idcategoria
        End Get
        Set(ByVal value As Integer)
            _idcategoria = value
        End Set
    End Property

    ''' <summary>
    ''' "S" makes Grabar check each ticked row's quantity against its disponible column.
    ''' </summary>
    Public Property Flag_separacion() As String
        Get
            Return _flag_separacion
        End Get
        Set(ByVal value As String)
            _flag_separacion = value
        End Set
    End Property

    Public Property categoria() As String
        Get
            Return _categoria
        End Get
        Set(ByVal value As String)
            _categoria = value
        End Set
    End Property


    Public Property Idalmacen() As Integer
        Get
            Return _idalmacen
        End Get
        Set(ByVal value As Integer)
            _idalmacen = value
        End Set
    End Property

    ''' <summary>
    ''' True skips the stock_fecha check in Grabar.
    ''' </summary>
    Public Property NoValidaStock() As Boolean
        Get
            Return _noValidaStock
        End Get
        Set(ByVal value As Boolean)
            _noValidaStock = value
        End Set
    End Property



    Public Property Fases() As String
        Get
            Return _fases
        End Get
        Set(ByVal value As String)
            _fases = value
        End Set
    End Property


    Public Property Maquinaria() As Integer
        Get
            Return _maquinaria
        End Get
        Set(ByVal value As Integer)
            _maquinaria = value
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

    Public Property IdProveedor() As Integer
        Get
            Return _idProveedor
        End Get
        Set(ByVal value As Integer)
            _idProveedor = value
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

    ''' <summary>
    ''' Currency that every selected row with a non-blank codigo_moneda must match in Grabar.
    ''' </summary>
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

#End Region

#Region "Formulario"

    ''' <summary>
    ''' Closing during a search asks first; only Yes lets the form close, after requesting
    ''' cancellation, while No or Cancel keeps it open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Tran_VentaRapida_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' "0" marks an exit without a selection; Grabar sets "1" on success.
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' Editing a quantity ticks the row. In zero mode, every row with the same product code is set
    ''' back to 0 and the changes are accepted.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvProductos.CellValueChanged
        If e.Column.FieldName = "cantidad" Then
            gvProductos.SetFocusedRowCellValue("ok", True)
            If flag_cantidad_cero = "S" Then
                For Each fila As DataRow In TB.Select("codigo_producto='" & gvProductos.GetFocusedRowCellValue("codigo_producto") & "'")
                    fila("cantidad") = 0

                Next
                TB.AcceptChanges()
                gvProductos.RefreshData()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ticking a row gives it a default quantity: 0 in zero mode, otherwise 1. Both branches end
    ''' with UpdateCurrentRow and AcceptChanges, so the table keeps no pending row states.
    ''' </summary>
    Private Sub GridView1_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvProductos.CellValueChanging
        If e.Column.FieldName = "ok" Then
            If flag_cantidad_cero = "S" Then
                gvProductos.SetFocusedRowCellValue("cantidad", 0)
            Else
                gvProductos.SetFocusedRowCellValue("cantidad", 1)
            End If
            gvProductos.UpdateCurrentRow()
        Else
            If e.Column.FieldName = "cantidad" Then
                gvProductos.SetFocusedRowCellValue("ok", True)
                If flag_cantidad_cero = "S" Then
                    For Each fila As DataRow In TB.Select("codigo_producto='" & gvProductos.GetFocusedRowCellValue("codigo_producto") & "'")
                        fila("cantidad") = 0
                    Next
                    TB.AcceptChanges()
                End If
                gvProductos.UpdateCurrentRow()

            End If
        End If
        gvProductos.RefreshData()

        TB.AcceptChanges()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and therefore only reads fields prepared by Actualizar, never the
    ''' controls.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub

    ''' <summary>
    ''' Runs on the UI thread, where binding and alerts are allowed.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    ''' <summary>
    ''' The line list depends on the chosen category, so it is reloaded on every change, including
    ''' the values Inicio assigns.
    ''' </summary>
    Private Sub cbCategoria_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCategoria.EditValueChanged
        Cargar_Linea()
    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Nuevo()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Auditoria()
    End Sub

#End Region

#Region "Métodos"
    ''' <summary>
    ''' Column visibility is set in layers: Inicio first hides the optional columns, then applies
    ''' the DISMAY defaults, and personaliza runs last so its per-credential settings win.
    ''' </summary>
    Sub Inicio()

        Try


            cbCategoria.Properties.DataSource = TelviZo.BusinessLogic.FamiliaCategoria_BL.Lista_CB("")

            ' The partida, maquinaria and frente inputs only apply to outgoing movements ("S");
            ' each one is further switched by its own setting.
            If Entrada_salida = "S" Then
                If flag_partida_consumo = "S" Then
                    lblpartida.Visible = True
                    cboPartidas.Visible = True
                    cboPartidas.Filtro = ConfigurationManager.AppSettings("filtro_partidas_inventarios")
                Else
                    lblpartida.Visible = False
                End If
                If ConfigurationManager.AppSettings("flag_maquinaria_inventarios") = "S" Then
                    ColMaquinaria.Visible = True
                    cboMaquinaria.DataSource = TelviZo.BusinessLogic.ConsumoMaquinaria_BL.cbMaquinarias()
                Else
                    ColMaquinaria.Visible = False
                End If

                If ConfigurationManager.AppSettings("flag_requiere_frente") = "S" Then
                    cboFrente.Visible = True
                    lblfrente.Visible = True
                    ' The frente list is limited to the warehouse the caller passed in Idalmacen.
                    cboFrente.Filtro = "a.idalmacen=" & Idalmacen
                Else
                    lblfrente.Visible = False
                End If

            End If

            colCodigoCars.Visible = False
            colMoneda.Visible = False
            colImporte.Visible = False
            colDescuento.Visible = False
            colFlagAcuerdo.Visible = False
            colCompra.Visible = False
            colCodigoBotella.Visible = False
            colCodigoCaja.Visible = False

            If CredencialSistema = eCredencial.DISMAY Then
                colCodigoBotella.Visible = True
                colCodigoCaja.Visible = True
                colCantidad.Visible = False
                cbCategoria.EditValue = categoria
            End If


            ' With a warehouse set, Idcategoria preselects the category; because it runs after the
            ' DISMAY branch, it overrides categoria there.
            If Idalmacen <> 0 Then
                cbCategoria.EditValue = Idcategoria
            End If


            personaliza()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try


    End Sub

    ''' <summary>
    ''' Per-credential grid layout. An unmatched credential hides the lblVarios label and the
    ''' returnable-flag column.
    ''' </summary>
    Sub personaliza()

        Select Case CredencialSistema
            Case eCredencial.SELTETO
                colDisponible.Visible = True
                colDisponible.VisibleIndex = 3
            Case eCredencial.MIVENOR
                colCodigoCars.Visible = True
                colCodigoCars.Caption = "Codigo Alterno"
            Case eCredencial.DISMAY
                colFlag_Retornable.Visible = True
                lblVarios.Visible = False
                colCodigoCars.Visible = False
                colCodigoBotella.Visible = True
                colCodigoCaja.Visible = True
                colFlag_Retornable.Visible = True
                ColMaquinaria.Visible = False
                colStock.Visible = False
            Case eCredencial.DALVOTOR
                colStock.Visible = False
                colDisponible.Visible = True
                colDisponible.VisibleIndex = 3
            Case eCredencial.JALBETIX
                colEmpresa.Visible = True
                colEmpresa.VisibleIndex = 3
                cbEmpresa.DataSource = TelviZo.BusinessLogic.Empresa_BL.Lista_CB("")
                gcStockEmpresas.Visible = True

            Case Else
                lblVarios.Visible = False
                colFlag_Retornable.Visible = False
        End Select

    End Sub

    ''' <summary>
    ''' The category's EditValue goes straight to the line lookup; an empty category still triggers
    ''' a call.
    ''' </summary>
    Sub Cargar_Linea()
        Try
            cbLinea.Properties.DataSource = (TelviZo.BusinessLogic.FamiliaLinea_BL.Lista_CB(cbCategoria.EditValue, False))

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the filters from the controls into fields on the UI thread before starting the
    ''' worker. A rejected call while busy changes nothing.
    ''' </summary>
    Sub Actualizar()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            ' Each empty control becomes "" so the business layer never receives Nothing.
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
                ' Radio index to search type, for example index 2 gives Codigo_Anterior. With
                ' empty text TipoBusqueda is not set, so it keeps its previous value.
                If rgFiltro.SelectedIndex = 0 Then : TipoBusqueda = eTipoBusqueda.Todos
                ElseIf rgFiltro.SelectedIndex = 1 Then : TipoBusqueda = eTipoBusqueda.Descripcion
                ElseIf rgFiltro.SelectedIndex = 2 Then : TipoBusqueda = eTipoBusqueda.Codigo_Anterior
                ElseIf rgFiltro.SelectedIndex = 3 Then : TipoBusqueda = eTipoBusqueda.Codigo
                End If
            End If

            ' Shows the progress item and disables Buscar until Actualizar_Fin restores them.
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnBuscar.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Builds the final condition and loads the products. Example: empty filtro_general with
    ''' flag_padre blank gives " a.codigo_estado='01' and isnull(a.flag_padre,'N')='N' "; after an
    ''' import the same text follows the IN list joined with "and".
    ''' </summary>
    Sub Actualizar_Inicio()

        Msje_Error = ""

        Try
            If flag_padre = "" Then
                flag_padre = "N"
            End If

            If filtro_general = "" Then
                filtro_general = " a.codigo_estado='01' and isnull(a.flag_padre,'N')='" + flag_padre + "' "
            Else
                filtro_general += " and a.codigo_estado='01' and isnull(a.flag_padre,'N')='" + flag_padre + "' "
            End If
            ' The last argument is the flag_items_con_stock setting for outgoing movements and "N"
            ' otherwise.
            TBNuevo = TelviZo.BusinessLogic.Producto_BL.Listar_Todos2(Filtro, TipoBusqueda, Codigo_Categoria, Codigo_Linea, filtro_general, IdProveedor, Idalmacen, IIf(Entrada_salida = "S", ConfigurationManager.AppSettings("flag_items_con_stock"), "N"))
            ' Adds an empty idempresa column for later per-row use; it is not filled here.
            TBNuevo.Columns.Add("idempresa", GetType(System.Int32))
            TBNuevo.AcceptChanges()

        Catch ex As Exception
            ' The exception is kept rather than thrown so the completion handler can report it on
            ' the UI thread.
            Msje_Error = ex.Message
        End Try

    End Sub

    Sub Actualizar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnBuscar.Enabled = True

        ' On error the previous TB and grid binding stay as they were.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If

        TB = TBNuevo

        ' Stock is overlaid before binding, so the grid shows the refreshed stock_fecha at once.
        If IdModulo = TelviZo.BusinessEntities.General.eModulo.Inventarios Then
            recalcular_stock()
        End If


        gcProductos.DataSource = TB
        ' Imported Excel rows fill matching products. For example, a sheet row with code A1,
        ' cantidad 4 and precio_unitario 10 sets cantidad 4, importe 10 and ticks A1. If a code
        ' appears twice in the sheet, the last row wins.
        If Not IsNothing(TBExcel) Then
            If TBExcel.Rows.Count > 0 Then
                For Each fila As DataRow In TB.Rows
                    For Each row_excel As DataRow In TBExcel.Select("codigo_producto='" & Replace(fila("codigo_producto").ToString(), "'", "''") & "'")
                        fila("cantidad") = row_excel("cantidad")
                        fila("importe") = row_excel("precio_unitario")
                        fila("porc_descuento") = row_excel("porc_descuento")
                        fila("ok") = True
                    Next

                Next
                TB.AcceptChanges()
                filtro_general = ""
                ' Clearing prevents the import from being reapplied to later searches.
                TBExcel.Clear()
            End If

        End If

        gvProductos.BestFitColumns()
        filtro_general = ""
    End Sub

    ''' <summary>
    ''' Overwrites stock_fecha with the kardex quantity for warehouse Idalmacen. Products missing
    ''' from the stock table keep the value the search returned, and with several stock rows for one
    ''' code the last one wins.
    ''' </summary>
    Sub recalcular_stock()
        TBStock = Nothing
        TBStock = BLKardex.StockActual("R", Idalmacen)

        For Each code As Object In TB.Rows

            ' Single quotes in the code are doubled so a code like O'B stays a valid filter
            ' literal.
            For Each row As DataRow In TBStock.Select("codigo_producto='" & Replace(code("codigo_producto").ToString(), "'", "''") & "'")
                code("stock_fecha") = row("cantidad")
            Next

        Next

    End Sub

    ''' <summary>
    ''' Accepts the selection only after every check passes in order. Each failure shows an alert
    ''' and exits, leaving the form open and Tag unchanged.
    ''' </summary>
    Sub Grabar()
        Try


            ' Moving focus off the grid and calling UpdateCurrentRow commits a cell still being
            ' edited before the table is read.
            txtFlitro.Focus()
            gvProductos.UpdateCurrentRow()
            txtFlitro.Focus()


            If gvProductos.RowCount = 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe selecionar al menos un producto", "", My.Resources.problema)
                Exit Sub
            End If

            If Not IsNothing(cboPartidas) Then
                If cboPartidas.Visible = True Then
                    If cboPartidas.Codigo = Nothing Then
                        AlertControl1.Show(Me, "Proceso denegado", "Debe selecionar una Partida", "", My.Resources.problema)
                        Exit Sub
                    End If
                End If
            End If


            ' "ok='" & True & "'" yields ok='True'. Zero mode takes ticked rows with quantity 0,
            ' otherwise ticked rows with any nonzero quantity.
            If flag_cantidad_cero = "S" Then
                _Filas = TB.Select("ok='" & True & "' and cantidad=0")
            Else
                _Filas = TB.Select("ok='" & True & "' and cantidad<>0")
            End If

            If _Filas.Length = 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "Debe selecionar al menos un producto", "", My.Resources.problema)
                Exit Sub
            End If

            'verificacion de stock cuando es salida y se requiere separar
            If Flag_separacion = "S" Then
                ' Example: disponible 5 with cantidad 7 is denied, and disponible 0 is denied
                ' whatever the quantity. The first failing row stops the save.
                For Each dr As DataRow In TB.Select("cantidad<>0 and ok='" & True & "'")
                    If 0 >= dr("disponible") Then
                        AlertControl1.Show(Me, "Denegado", "El código " & dr("codigo_producto") & " no tiene stock disponible.", "", My.Resources.problema)
                        Exit Sub
                    Else
                        If (dr("cantidad")) > dr("disponible") Then
                            AlertControl1.Show(Me, "Denegado", "La cantidad del código " & dr("codigo_producto") & " supera la cantidad disponible.", "", My.Resources.problema)
                            Exit Sub
                        End If
                    End If

                Next

            End If

            If NoValidaStock = False Then
                If Not (TelviZo.BusinessEntities.General.CredencialSistema = eCredencial.DISMAY) Then
                    Dim nomuestra As Boolean = False
                    ' Runs only when outgoing without stock is disallowed and not in zero mode.
                    ' Example: stock_fecha 3 with cantidad 4 is rejected. Unlike the other checks,
                    ' every failing row gets its own alert before the single exit.
                    If ConfigurationManager.AppSettings("flag_salidaSinStock") = "N" And flag_cantidad_cero = "N" Then
                        For Each row As DataRow In TB.Select("ok='" & True & "'")
                            If row("stock_fecha") = 0 Or row("cantidad") > row("stock_fecha") Then
                                AlertControl1.Show(Me, "Proceso denegado", "El código " & row("codigo_producto") & " no tiene Stock y no puede ser seleccionado.", "", My.Resources.problema)
                                nomuestra = True
                            End If
                        Next

                        If nomuestra Then
                            Exit Sub
                        End If
                    End If
                End If
            End If
            'valiacion cuando se debe validar categoria de almacen
            If Not IsNothing(TBCategoriasAlmacen) Then
                If TBCategoriasAlmacen.Rows.Count > 0 Then
                    Dim filCat As DataRow()
                    For Each dr As DataRow In TB.Select("ok=" & True & "")
                        ' A product without a category cannot be checked against the allowed list,
                        ' so it is rejected.
                        If IsDBNull(dr("idcategoria")) Then
                            AlertControl1.Show(Me, "Denegado", "El código " & dr("codigo_producto") & " no tiene categoria definida, no puede continuar.", "", My.Resources.problema)
                            Exit Sub
                        End If
                        filCat = TBCategoriasAlmacen.Select("idcategoria=" & dr("idcategoria"))
                        If filCat.Count = 0 Then
                            AlertControl1.Show(Me, "Denegado", "La categoria del código " & dr("codigo_producto") & " no esta permitida en el almacén, no puede continuar.", "", My.Resources.problema)
                            Exit Sub
                        End If

                    Next
                End If
            End If

            ' Values from hidden controls are reported as 0 or "", so the caller never receives a
            ' stale value from an unused input.
            If Not IsNothing(busVarios) Then
                If busVarios.Visible = True Then
                    Maquinaria = busVarios.Codigo
                Else
                    Maquinaria = 0
                End If
            End If

            If Not IsNothing(cboPartidas) Then
                If cboPartidas.Visible = True Then
                    Partida = cboPartidas.Codigo
                Else
                    Partida = ""

                End If
            End If

            If Not IsNothing(cboFrente) Then
                If cboFrente.Visible = True Then
                    frente = cboFrente.Codigo
                Else
                    frente = 0
                End If
            End If

            Dim moneda As String
            ' Rows with a DBNull or blank currency pass; any other currency must equal
            ' Codigo_moneda exactly.
            For Each dr As DataRow In Filas
                moneda = IIf(IsDBNull(dr("codigo_moneda")), "", dr("codigo_moneda"))
                If moneda <> "" Then
                    If moneda <> Codigo_moneda Then
                        AlertControl1.Show(Me, "Denegado", "El codigo " & dr("codigo_producto") & " tiene una moneda diferente al de la OC.", "", My.Resources.problema)
                        Exit Sub
                    End If
                End If
            Next

            ' Tag "1" together with Filas and the properties set above is the result of the
            ' dialog.
            Me.Tag = "1"
            Filtro_busqueda = txtFlitro.EditValue
            gvProductos.UpdateCurrentRow()
            Me.Close()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Exportar()
        ' The .xls suffix is appended to a fresh temp file name, so each export writes a new file.
        Dim SaveFile As String = My.Computer.FileSystem.GetTempFileName & "_Productos.xls"
        gvProductos.ExportToXls(SaveFile)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with the program associated with .xls.
        Process.Start(SaveFile)
    End Sub

    ''' <summary>
    ''' Shows the audit record of the focused row, then searches again with the last filters.
    ''' </summary>
    Sub Auditoria()
        If gvProductos.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim frmAuditoria As New Ver_Auditoria
            frmAuditoria.Id_Registro = gvProductos.GetFocusedRowCellValue("idauditoria")
            frmAuditoria.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    ''' <summary>
    ''' Opens the product editor, then searches by code for the Id_Registro it reports. Category and
    ''' line are cleared so those filters cannot hide the new product.
    ''' </summary>
    Sub Nuevo()
        Try
            If BackgroundWorker1.IsBusy Then
                AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
                Exit Sub
            End If
            Dim Producto As New Man_Producto_Edit
            Producto.ShowDialog()

            Codigo_Categoria = ""
            Codigo_Linea = ""
            Filtro = Producto.Id_Registro
            TipoBusqueda = eTipoBusqueda.Codigo
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            btnBuscar.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


#End Region

    Private Sub txtFlitro_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFlitro.KeyDown
        If e.KeyCode = Keys.Enter Then
            Actualizar()
        End If
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub


    ''' <summary>
    ''' When enabled, clicking the grid loads stock per company for the focused product into the
    ''' second grid.
    ''' </summary>
    Private Sub GridControl2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcProductos.Click

        If flag_buscaStockPorEmpresa = "S" Then
            Try

                If gcProductos.Visible = True Then
                    If gvProductos.GetFocusedRowCellValue("codigo_producto") <> Nothing Then
                        If gcProductos.Visible = True Then
                            Dim TBEmp As New DataTable

                            TBEmp = TelviZo.BusinessLogic.Kardex_BL.buscarStockPorEmpresa(gvProductos.GetFocusedRowCellValue("codigo_producto"), True)

                            gcStockEmpresas.DataSource = TBEmp
                            gvStockEmpresas.BestFitColumns()
                        End If

                    End If
                End If

            Catch ex As Exception
                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Import is refused during a search. Tag 1 from the import form means rows were accepted; an
    ''' empty sheet ends without a search.
    ''' </summary>
    Private Sub btnImportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If
        Dim form As New Importar_Excel
        form.Width = 620
        form.Height = 440

        form.ShowDialog()

        If form.Tag = 1 Then
            Dim filtroCodigos As String = ""
            TBExcel = form.Tabla
            For Each fila As DataRow In TBExcel.Rows
                ' Each code becomes a quoted SQL literal with single quotes doubled. Example:
                ' codes A1 and O'B give 'A1','O''B' once the trailing comma is cut. A sheet with
                ' no rows leaves the string empty, and the import then stops without a search.
                filtroCodigos += "'" & Replace(fila("codigo_producto").ToString(), "'", "''") & "',"
            Next
            If filtroCodigos = "" Then
                Exit Sub
            End If
            filtroCodigos = filtroCodigos.Substring(0, filtroCodigos.Length - 1)
            ' Replaces any earlier condition; Actualizar_Inicio appends the status conditions, and
            ' Actualizar_Fin later applies TBExcel's quantities to the rows found.
            filtro_general = "a.codigo_producto in (" & filtroCodigos & ")"
            Actualizar()

        End If

    End Sub
End Class
