' Designer-side part of a DevExpress form for product requests, holding its control declarations,
' its per-form working state and its teardown. The constructor runs InitializeComponent, and only
' after that call are the WithEvents control fields set. Dispose frees the components container
' first, then hands off to the base form.
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SolicitudProducto
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit dispose (disposing True), and a Nothing
        ' container is skipped; when called from finalization only the base cleanup runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs on every path, always after the container has been handled.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cboPlanCuentas As Win.UC_Buscador_Nuevo
    Friend WithEvents btnLimpiaCC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDistribucion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblTipoCompra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbTipoCompra As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colCuentaActivo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaGasto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaCosto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFlitro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnImportar As DevExpress.XtraBars.BarLargeButtonItem

    ''' <summary>
    ''' These tables are created with each form instance, so they start empty rather than Nothing
    ''' and are never shared between two open forms.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBCentroCosto As New DataTable
    Dim TBExcel As New DataTable
    Dim Codigo_Categoria As String
    Dim Codigo_Linea As String
    Dim Filtro As String
    Dim Msje_Error As String
    Dim filtro_general As String
    Dim TipoBusqueda As Definiciones.eTipoBusqueda

    Dim _idProveedor As Integer
    Dim _codigo_moneda As String
    Dim _Flag_Partida As Boolean
    Dim _centro_costo As String
    Dim _fecha_entrega As String
    Dim _codigo_almacen As String
    Dim _filtro_busqueda As String
    ''' <summary>
    ''' Unlike the tables above, these row arrays have no initializer, so they stay Nothing, not
    ''' empty, until assigned.
    ''' </summary>
    Dim _Filas() As DataRow
    Dim _Partida As String
    Dim _filasCC() As DataRow
    Dim _cuenta_contable As String
    Dim _centroCosto As DataTable
    Dim _tipo_compra As Integer

    Dim _idcategoria As Integer
    Dim _idlinea As Integer

    ''' <summary>
    ''' Any setup added here must come after InitializeComponent, because no control exists before
    ''' that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
