' Lets the user edit distribution rows for one product inside a DataTable that the caller
' supplies, then report back whether to keep the changes. The caller sets TB, Programa and
' Codigo_Producto before showing the form. Load runs Inicio, which checks access, fills the lookup
' combos, binds TB to the grid and filters it to that product. Grid editing is gated by the Editar
' flag, and Tag tells the caller how the form closed: "1" after Grabar, "0" after either exit
' button.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Reportes.Win
Partial Public Class Tran_Distribucion
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

    ''' <summary>
    ''' Inicio binds this table straight to GridControl2, so rows added or edited in the grid land
    ''' in the same table object the caller holds.
    ''' </summary>
    Public Property TB As DataTable
        Get
            Return _TB
        End Get
        Set(value As DataTable)
            _TB = value
        End Set
    End Property

    ''' <summary>
    ''' Valida_Usuario checks access rights against this value, so set it before the form loads.
    ''' </summary>
    Public Property Programa As TelviZo.BusinessEntities.General.ePrograma
        Get
            Return _Programa
        End Get
        Set(value As TelviZo.BusinessEntities.General.ePrograma)
            _Programa = value
        End Set
    End Property

    ''' <summary>
    ''' Used both as the grid filter value in Inicio and as the product code given to each new row,
    ''' so set it before the form loads.
    ''' </summary>
    Public Property Codigo_Producto As String
        Get
            Return _Codigo_Producto
        End Get
        Set(value As String)
            _Codigo_Producto = value
        End Set
    End Property

    Public Property Cantidad As Decimal
        Get
            Return _Cantidad
        End Get
        Set(value As Decimal)
            _Cantidad = value
        End Set
    End Property

    Public Property Fecha_Entrega As Date
        Get
            Return _Fecha_Entrega
        End Get
        Set(value As Date)
            _Fecha_Entrega = value
        End Set
    End Property

    Private Sub Tran_VentaRapida_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' "0" tells the caller to ignore any changes made in the grid.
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

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        GridView1.AddNewRow()
    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        ' Editar is checked in ShowingEditor. Without setting it first, ShowEditor would be
        ' cancelled.
        Editar = True
        GridView1.ShowEditor()
    End Sub

    Private Sub GridView1_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles GridView1.ShowingEditor
        ' Editing is refused unless Editar or a new row has enabled it.
        If Not Editar Then e.Cancel = True
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Moving to another row locks editing again, so every row needs its own Edit click.
        Editar = False
        Me.GridView1.BestFitColumns()
    End Sub
    Private Sub GridView1_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridView1.InitNewRow
        ' New rows get the form's product code, so they pass the Inicio filter and stay visible.
        Me.GridView1.SetRowCellValue(e.RowHandle, "codigo_producto", _Codigo_Producto)
        ' The sequence is one more than the view's row count at this moment. For example, if the
        ' view reports 3 rows, the new row gets 4.
        Me.GridView1.SetRowCellValue(e.RowHandle, "secuencia", Me.GridView1.RowCount + 1)
        Me.GridView1.SetRowCellValue(e.RowHandle, "partida", "")
        Me.GridView1.SetRowCellValue(e.RowHandle, "idalmacen", 0)
        Me.GridView1.SetRowCellValue(e.RowHandle, "centro_costo", "")
        Me.GridView1.SetRowCellValue(e.RowHandle, "idproyecto", 0)
        Me.GridView1.SetRowCellValue(e.RowHandle, "fecha_entrega", Now.Date)
        Me.GridView1.SetRowCellValue(e.RowHandle, "cantidad_solicitada", 0.0)
        Me.GridView1.SetRowCellValue(e.RowHandle, "idcentrogestion", "")

        ' A freshly added row opens straight into edit mode without needing the Edit button.
        Me.Editar = True
        Me.GridView1.ShowEditor()

    End Sub

    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Public Sub Valida_Usuario()
        Try
            ' The export button shows only for users who have Acceso_Especial_1 on this program.
            ' Otherwise it is hidden.
            Me.btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(Programa, TelviZo.BusinessEntities.Definiciones.eTipoAcceso.Acceso_Especial_1), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub
    Public Sub Inicio()
        Try
            Valida_Usuario()

            Me.cbPartida.DataSource = Partida_BL.Lista_CB("E")
            Me.cbAlmacen.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
            Me.cbProyecto.DataSource = Proyecto_BL.Lista_CB()
            Me.cbCC.DataSource = Centro_Costo_BL.Lista_CB_Detalles(0)
            Me.GridControl2.DataSource = TB
            ' TB may hold rows for several products. This custom filter shows only the rows whose
            ' codigo_producto matches the form's product.
            Me.GridView1.Columns("codigo_producto").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo(DevExpress.XtraGrid.Columns.ColumnFilterType.Custom, DBNull.Value, "codigo_producto='" & _Codigo_Producto & "'")
            Me.GridView1.BestFitColumns()
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()

        ' Commits any pending cell edit into TB before closing, so the last change is not lost.
        ' Tag "1" then tells the caller to accept the changes.
        Me.GridView1.UpdateCurrentRow()
        Me.Tag = "1"
        Me.Close()
    End Sub

    Public Sub Eliminar()

    End Sub

    Public Sub Exportar()

        ' A random name in the temp folder gives a unique path, and no empty .tmp file is left
        ' behind.
        Dim Archivo As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) & "_Solicitud_Distribucion.xls"
        ' Exports the grid as it is currently displayed, so only the filtered product's rows are
        ' written.
        Me.GridView1.ExportToXls(Archivo)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever application Windows associates with .xls files.
        System.Diagnostics.Process.Start(Archivo)

    End Sub
End Class
