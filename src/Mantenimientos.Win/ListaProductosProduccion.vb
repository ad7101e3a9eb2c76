' A product picker form: it searches active products in the background and returns the rows the
' user ticks, with a quantity, to whatever opened it. Actualizar or Nuevo copies the filter inputs
' into fields on the UI thread and starts BackgroundWorker1. DoWork runs Actualizar_Inicio, which
' fills TB through Producto_BL.Listar_Todos2 using the list, price and warehouse ids set through
' the public properties. RunWorkerCompleted runs Actualizar_Fin, which binds TB to the grid or
' reports Msje_Error. Grabar copies the chosen rows into Filas and closes with Tag "1"; the exit
' buttons close with Tag "0".
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Public Class ListaProductosProduccion

    ''' <summary>
    ''' Holds the search result. The worker writes it, and the UI thread binds it and later reads it
    ''' in Grabar. Because it is the grid's data source, ticks and quantities edited in the grid
    ''' land in its rows. Each search replaces it, so selections from an earlier search are dropped.
    ''' </summary>
    Private TB As New DataTable
    Private _TBListaActual As DataTable = New DataTable


    ''' <summary>
    ''' These fields are filled on the UI thread before the worker starts, so Actualizar_Inicio
    ''' reads plain values and never touches controls from the worker thread.
    ''' </summary>
    Private Codigo_Categoria As String
    Private Codigo_Linea As String
    Private Filtro As String
    ''' <summary>
    ''' Passes an exception message from the worker to Actualizar_Fin; an empty string means the
    ''' query succeeded.
    ''' </summary>
    Private Msje_Error As String
    ''' <summary>
    ''' Reassigned only when filter text is given, so a search with empty Filtro passes whatever
    ''' value the previous search left.
    ''' </summary>
    Private TipoBusqueda As Definiciones.eTipoBusqueda
    Private _idlista As Integer
    Private _idprecio As Integer

    Private _idProveedor As Integer

    Private _idalmacen As Integer

    Private _codigo_moneda As String
    Private _codigo_almacen As String
    Private _centro_costo As String
    Private _fecha_entrega As Date
    Private _filtro_busqueda As String

    Private _Flag_Partida As Boolean

    ''' <summary>
    ''' Result of Grabar: the rows of TB with ok ticked and a nonzero cantidad, read after the form
    ''' closes with Tag "1".
    ''' </summary>
    Private _Filas As DataRow()
    Private _Partida As String

    Public Property idlista() As Integer
        Get

            Return (Me._idlista)
        End Get

        Set(ByVal Value As Integer)

            Me._idlista = Value
        End Set

    End Property

    Public Property idprecio() As Integer
        Get

            Return (Me._idprecio)
        End Get

        Set(ByVal Value As Integer)

            Me._idprecio = Value
        End Set

    End Property

    Public Property idalmacen() As Integer
        Get

            Return (Me._idalmacen)
        End Get

        Set(ByVal Value As Integer)

            Me._idalmacen = Value
        End Set

    End Property

    Public Property TBListaActual() As DataTable
        Get

            Return (Me._TBListaActual)
        End Get

        Set(ByVal Value As DataTable)

            Me._TBListaActual = Value


        End Set

    End Property

    Public Property Centro_costo() As String
        Get

            Return (Me._centro_costo)
        End Get

        Set(ByVal Value As String)

            Me._centro_costo = Value
        End Set

    End Property

    Public Property Codigo_almacen() As String
        Get

            Return (Me._codigo_almacen)
        End Get

        Set(ByVal Value As String)

            Me._codigo_almacen = Value
        End Set

    End Property

    Public Property Fecha_entrega() As Date
        Get

            Return (Me._fecha_entrega)
        End Get

        Set(ByVal Value As Date)

            Me._fecha_entrega = Value
        End Set

    End Property

    Public Property Filtro_busqueda() As String
        Get

            Return (Me._filtro_busqueda)
        End Get

        Set(ByVal Value As String)

            Me._filtro_busqueda = Value
        End Set

    End Property

    Public Property Flag_Partida() As Boolean
        Get

            Return (Me._Flag_Partida)
        End Get

        Set(ByVal Value As Boolean)

            Me._Flag_Partida = Value
        End Set

    End Property

    Public Property Codigo_moneda() As String
        Get

            Return (Me._codigo_moneda)
        End Get

        Set(ByVal Value As String)

            Me._codigo_moneda = Value
        End Set

    End Property

    Public Property Filas() As DataRow()
        Get

            Return (Me._Filas)
        End Get

        Set(ByVal Value As DataRow())

            Me._Filas = Value
        End Set

    End Property

    Public Property Partida() As String
        Get

            Return (Me._Partida)
        End Get

        Set(ByVal Value As String)

            Me._Partida = Value
        End Set

    End Property

    Public Property IdProveedor() As Integer
        Get

            Return (Me._idProveedor)
        End Get

        Set(ByVal Value As Integer)

            Me._idProveedor = Value
        End Set

    End Property

    ''' <summary>
    ''' While a query is running, Yes asks the worker to cancel and lets the close continue; No or
    ''' Cancel sets e.Cancel so the form stays open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.BackgroundWorker1.IsBusy Then
            Dim Rpta As New DialogResult
            Rpta = MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            If Rpta = Windows.Forms.DialogResult.Yes Then
                Me.BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If

    End Sub


    Private Sub Tran_VentaRapida_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Inicio()

    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag "0" marks a close without selection; Grabar sets "1" instead.
        Me.Tag = "0"
        Me.Close()

    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click

        Me.Tag = "0"
        Me.Close()

    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub


    ''' <summary>
    ''' Keeps ok and cantidad in step while a cell is edited, and commits each change to TB at once
    ''' so Grabar sees it. For example, ticking a product sets cantidad to 1, and then typing 5 in
    ''' cantidad leaves ok True with cantidad 5. Unticking also resets cantidad to 1, but Grabar
    ''' skips that row because ok is False.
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

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Inicio()
    End Sub


    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        Actualizar()

    End Sub


    Private Sub cbCategoria_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCategoria.EditValueChanged

        Cargar_Linea()

    End Sub

    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Nuevo()

    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Auditoria()

    End Sub
    ''' <summary>
    ''' Colours the grid's first two format conditions from the status rows '01' and '02' in
    ''' General.TB_Estados, then loads the category combo. If either status row is missing, indexing
    ''' (0) throws, and the catch shows the alert.
    ''' </summary>
    Public Sub Inicio()

        Try

            Dim estadoActivo As DataRow()
            estadoActivo = General.TB_Estados.Select("codigo_estado='01'")
            Me.gvProducto.FormatConditions(0).Appearance.BackColor = System.Drawing.Color.FromArgb(estadoActivo(0).Item("id_color"))

            Dim estadoInactivo As DataRow()
            estadoInactivo = General.TB_Estados.Select("codigo_estado='02'")
            Me.gvProducto.FormatConditions(1).Appearance.BackColor = System.Drawing.Color.FromArgb(estadoInactivo(0).Item("id_color"))

            cbCategoria.Properties.DataSource = FamiliaCategoria_BL.Lista_CB("")

            personaliza()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Public Sub personaliza()

    End Sub

    ''' <summary>
    ''' Runs on each category change and replaces the line combo's source with the lines of the
    ''' selected category.
    ''' </summary>
    Public Sub Cargar_Linea()

        Try

            cbLinea.Properties.DataSource = FamiliaLinea_BL.Lista_CB(cbCategoria.EditValue, False)

        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub

    Public Sub Actualizar()

        ' RunWorkerAsync throws if the worker is already busy, so a second search is refused with
        ' a message.
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
            Exit Sub
        End If

        ' A Nothing edit value becomes an empty string, so the query always receives a string.
        If Me.cbCategoria.EditValue = Nothing Then
            Codigo_Categoria = ""
        Else
            Codigo_Categoria = Me.cbCategoria.EditValue
        End If

        If Me.cbLinea.EditValue = Nothing Then
            Codigo_Linea = ""
        Else
            Codigo_Linea = Me.cbLinea.EditValue
        End If

        If Me.txtFlitro.EditValue = Nothing Then
            Filtro = ""
        Else
            Filtro = Me.txtFlitro.EditValue

            ' The radio group index picks the match mode: 0 any word, 1 description, 2 purchase
            ' code, 3 code. Any other index keeps the previous mode.
            If rgFiltro.SelectedIndex = 0 Then
                TipoBusqueda = Definiciones.eTipoBusqueda.Cualquier_palabra
            ElseIf rgFiltro.SelectedIndex = 1 Then
                TipoBusqueda = Definiciones.eTipoBusqueda.Descripcion
            ElseIf rgFiltro.SelectedIndex = 2 Then
                TipoBusqueda = Definiciones.eTipoBusqueda.CodigoCompra
            ElseIf rgFiltro.SelectedIndex = 3 Then
                TipoBusqueda = Definiciones.eTipoBusqueda.codigo
            End If
        End If

        ' Shows the busy indicator and disables Buscar; Actualizar_Fin reverses both whether the
        ' query succeeded or failed.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        btnBuscar.Enabled = False
        BackgroundWorker1.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Exceptions are caught into Msje_Error rather than raised, so the
    ''' completion handler can report them on the UI thread. The status filter is fixed to '01', so
    ''' only active products come back.
    ''' </summary>
    Public Sub Actualizar_Inicio()

        Msje_Error = ""

        Try
            TB = TelviZo.BusinessLogic.Producto_BL.Listar_Todos2(Filtro, TipoBusqueda, Codigo_Categoria, Codigo_Linea, "a.codigo_estado='01'", idlista, idprecio, idalmacen)

        Catch ex As Exception

            Msje_Error = ex.Message

        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork. On error it returns before rebinding, so the grid keeps
    ''' showing the previous result.
    ''' </summary>
    Public Sub Actualizar_Fin()

        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        btnBuscar.Enabled = True

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Exit Sub
        End If
        gcProducto.DataSource = TB
        Me.gvProducto.BestFitColumns()

    End Sub

    Public Sub Grabar()


        Try

            ' Moving focus out of the grid closes any open cell editor and posts its value;
            ' UpdateCurrentRow then commits the row to TB before it is filtered.
            Me.txtFlitro.Focus()
            gvProducto.UpdateCurrentRow()
            Me.txtFlitro.Focus()

            ' Zero rows means there is no search result to choose from.
            If gvProducto.RowCount = 0 Then
                AlertControl1.Show(Me, "Proceso denegado", "No ha elegido ningun producto.", "", My.Resources.problema)
                Exit Sub
            Else
                ' VB turns True into "True", giving the filter "ok='True' and cantidad<>0". A row
                ' ticked with cantidad 3 is kept, a row ticked with cantidad 0 is dropped, and an
                ' unticked row is dropped.
                Filas = TB.Select("ok='" & True & "' and cantidad<>0")
                If Filas.Length = 0 Then
                    AlertControl1.Show(Me, "Proceso denegado", "Debe elegido al menos un producto.", "", My.Resources.problema)
                    Exit Sub
                End If
            End If

            ' Tag "1" together with Filas tells the opener a selection was made.
            Me.Tag = "1"
            Me.Close()

        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub

    Public Sub Exportar()

        ' GetTempFileName creates an empty temporary file and returns its path. Appending
        ' "_Productos.xls" yields a second, new name beside it, which receives the export.
        Dim strarchivo = My.Computer.FileSystem.GetTempFileName & "_Productos.xls"

        gvProducto.ExportToXls(strarchivo)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        ' Opens the exported file with the application associated with .xls.
        System.Diagnostics.Process.Start(strarchivo)
    End Sub

    ''' <summary>
    ''' Opens the audit viewer for the focused row's idauditoria when the row has a product code,
    ''' then reruns the search with the current filter inputs.
    ''' </summary>
    Public Sub Auditoria()

        If gvProducto.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim Set_Auditoria As New Ver_Auditoria
            Set_Auditoria.Id_Registro = gvProducto.GetFocusedRowCellValue("idauditoria")
            Set_Auditoria.ShowDialog()
            Actualizar()
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub

    ''' <summary>
    ''' Opens the product editor modally, then searches by the code returned in its Id_Registro,
    ''' with category and line cleared, so the grid shows that product. It sets the fields directly
    ''' instead of reading the combos as Actualizar does.
    ''' </summary>
    Public Sub Nuevo()

        Try

            If BackgroundWorker1.IsBusy Then
                AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
                Exit Sub
            End If

            Dim Set_edit As New Man_Producto_Edit

            Set_edit.ShowDialog()
            Codigo_Categoria = ""
            Codigo_Linea = ""
            Filtro = Set_edit.Id_Registro
            TipoBusqueda = Definiciones.eTipoBusqueda.codigo

            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

            btnBuscar.Enabled = False
            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception

            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try

    End Sub

    ''' <summary>
    ''' Reruns the search exactly as the Buscar button does.
    ''' </summary>
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
End Class
