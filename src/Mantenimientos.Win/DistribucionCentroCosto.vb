' A dialog that edits rows of a DataTable the caller passes in through TB, along with product
' code, warehouse, quantity and date values. On load, Inicio fills the lookup editors and binds
' two grids to that same table. The first grid is filtered to the current product and warehouse;
' the second shows the table as bound. Editing is gated by the Editar flag, which the Edit button
' or a new row sets and a change of focused row clears. Grabar closes with Tag "1" and the exit
' buttons close with Tag "0", so the two outcomes can be told apart.
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessLogic.Ayuda
Imports TelviZo.BusinessLogic.Almacen_BL
Imports TelviZo.BusinessLogic.Documento_BL
Imports TelviZo.BusinessLogic.SeguridadBL
Imports TelviZo.BusinessEntities.Ventas
Public Class DistribucionCentroCosto
    ''' <summary>
    ''' Checked by GridView1_ShowingEditor: while False, the grid refuses to open an editor, so
    ''' cells stay read-only until the user asks to edit.
    ''' </summary>
    Private Editar As Boolean

    ''' <summary>
    ''' Holds the caller's table itself rather than a copy, so grid edits change the caller's rows
    ''' directly.
    ''' </summary>
    Private _TB As New DataTable
    Public Property Importe As Decimal

    ''' <summary>
    ''' Must be assigned before the form loads, because Inicio binds both grids to it once at load
    ''' time and does not rebind later.
    ''' </summary>
    Public Property TB As DataTable
        Get
            Return _TB
        End Get
        Set(value As DataTable)
            _TB = value
        End Set
    End Property
    Private _Programa As ePrograma
    Public Property Programa As ePrograma
        Get
            Return _Programa
        End Get
        Set(value As ePrograma)
            _Programa = value
        End Set
    End Property
    Private _Codigo_Producto As String
    ''' <summary>
    ''' Together with Idalmacen, this selects the rows the first grid shows and is written into
    ''' every new row.
    ''' </summary>
    Public Property Codigo_Producto As String
        Get
            Return _Codigo_Producto
        End Get
        Set(value As String)
            _Codigo_Producto = value
        End Set
    End Property

    Private _Cantidad As Decimal
    Public Property Cantidad As Decimal
        Get
            Return _Cantidad
        End Get
        Set(value As Decimal)
            _Cantidad = value
        End Set
    End Property

    Private _Fecha_Entrega As Date
    Public Property Fecha_Entrega As Date
        Get
            Return _Fecha_Entrega
        End Get
        Set(value As Date)
            _Fecha_Entrega = value
        End Set
    End Property
    Private _idalmacen As Integer
    Public Property Idalmacen As Integer
        Get
            Return _idalmacen
        End Get
        Set(value As Integer)
            _idalmacen = value
        End Set
    End Property

    Private Sub Tran_VentaRapida_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()

    End Sub


    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Tag "0" marks an exit without Grabar, in contrast to the "1" that Grabar sets.
        Me.Tag = "0"
        Me.Close()
    End Sub
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Tag = "0"
        Me.Close()
    End Sub
    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        GridView1.AddNewRow()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Editar = True
        GridView1.ShowEditor()
    End Sub

    Private Sub GridView1_ShowingEditor(sender As Object, e As CancelEventArgs)
        If Not Editar Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' Moving to another row locks editing again, so each row needs its own Edit click or must be a
    ''' new row.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        Editar = False
        GridView1.BestFitColumns()

    End Sub

    ''' <summary>
    ''' Defaults for a new row. The sequence is the grid's visible row count plus one, and that
    ''' count is limited by the product and warehouse filter, so numbering follows only this
    ''' product's rows.
    ''' </summary>
    Private Sub GridView1_InitNewRow(sender As Object, e As InitNewRowEventArgs)
        GridView1.SetRowCellValue(e.RowHandle, "codigo_producto", _Codigo_Producto)
        GridView1.SetRowCellValue(e.RowHandle, "secuencia", GridView1.RowCount + 1)
        GridView1.SetRowCellValue(e.RowHandle, "partida", "")
        GridView1.SetRowCellValue(e.RowHandle, "idalmacen", _idalmacen)
        GridView1.SetRowCellValue(e.RowHandle, "centro_costo", "")
        GridView1.SetRowCellValue(e.RowHandle, "idproyecto", 0)
        GridView1.SetRowCellValue(e.RowHandle, "fecha_entrega", Now.Date)
        GridView1.SetRowCellValue(e.RowHandle, "cantidad_solicitada", 0.0000)
        GridView1.SetRowCellValue(e.RowHandle, "idcentrogestion", "")
        ' Turns editing on and opens the editor at once, so the user can type into the new row
        ' without pressing Edit.
        Editar = True
        GridView1.ShowEditor()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub


    Public Sub Valida_Usuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub Inicio()
        Try
            Valida_Usuario()
            ' These sources feed the lookup editors of the grid columns. Both cost-center lookups
            ' share one DataTable.
            cbPartida.DataSource = Partida_BL.Lista_CB("E")
            cbAlmacen.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
            cbProyecto.DataSource = Proyecto_BL.Lista_CB()
            Dim DT As DataTable = Centro_Costo_BL.Lista_CB_Detalles(0)
            cbCC.DataSource = DT
            cbCC2.DataSource = DT
            ' Both grids share TB, so a change made in one shows up in the other.
            GridControl1.DataSource = TB
            ' Builds the filter text from both values. For example, product "P01" and warehouse 3
            ' give codigo_producto='P01' and idalmacen = 3.
            GridView1.Columns("codigo_producto").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo(DevExpress.XtraGrid.Columns.ColumnFilterType.Value, DBNull.Value, "codigo_producto='" & _Codigo_Producto & "' and idalmacen = " & Idalmacen)
            GridView1.BestFitColumns()
            GridControl3.DataSource = TB
            GridView3.BestFitColumns()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Grabar()
        ' Pushes the focused row's pending edit into TB. Without it, the last value typed would
        ' not reach the table before the form closes.
        GridView1.UpdateCurrentRow()
        ' Tag "1" marks the close as confirmed, distinct from the exit buttons' "0".
        Me.Tag = "1"
        Me.Close()

    End Sub

    Public Sub Eliminar()

    End Sub


    Public Sub Exportar()
        ' Exports only the grid on the selected tab: the filtered first grid on XtraTabPage1,
        ' otherwise GridView3.
        If XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
            ' A random name in the temp folder makes a new path, and the .xls extension lets
            ' Process.Start open it in the associated program.
            Dim nombreArchivo As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) + "_Solicitud_Distribucion.xls"
            GridView1.ExportToXls(nombreArchivo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(nombreArchivo)
        Else
            ' Same steps as above, applied to GridView3.
            Dim nombreArchivo As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) + "_Solicitud_Distribucion.xls"
            GridView3.ExportToXls(nombreArchivo)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(nombreArchivo)
        End If
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub
End Class
