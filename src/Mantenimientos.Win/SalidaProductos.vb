' Declares the controls and per-instance state of a DevExpress form. The controls include a bar
' manager with large buttons, a docking panel, a grid whose view has several columns, a date
' editor, a text editor, a picture editor, many labels and three UC_Buscador_Nuevo controls.
' Because the control fields are WithEvents, methods with Handles clauses can attach to their
' events. Entity objects are created along with the form, while the DataTable and the string
' fields stay Nothing until other code assigns them. The constructor runs InitializeComponent, and
' Dispose releases the components container before the base form disposes.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SalidaProductos
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The designer assigns these fields, so renaming one here also means renaming it wherever the
    ''' designer code and the Handles clauses refer to it.
    ''' </summary>
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    ''' <summary>
    ''' Repository items such as this one are editor settings that grid columns use for editing.
    ''' They are not controls placed on the form themselves, and several columns can share one item.
    ''' </summary>
    Friend WithEvents cbTipoDoc As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' GridControl1 shows its data through GridView2, and the GridColumn fields below belong to
    ''' that view.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtNumero As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtComentario As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents lbSubLinea As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbLinea As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbCategoria As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbUM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbDisenio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbCodigo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbModelo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbTemporada As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbProducto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbMarca As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbColor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbGeneral As DevExpress.XtraEditors.LabelControl
    Friend WithEvents peFoto As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnImportar As DevExpress.XtraBars.BarLargeButtonItem
    ''' <summary>
    ''' These three fields share the UC_Buscador_Nuevo type, so each one raises the same set of
    ''' events and a handler has to name the instance it handles.
    ''' </summary>
    Friend WithEvents busMovimiento As UC_Buscador_Nuevo
    Friend WithEvents busAlmacen As UC_Buscador_Nuevo
    Friend WithEvents busGeneral As UC_Buscador_Nuevo

    ''' <summary>
    ''' These New initializers run when the form is constructed, before InitializeComponent in Sub
    ''' New. Each form instance therefore starts with its own fresh entity objects.
    ''' </summary>
    Private BEProd As New Producto_POS_BE
    Private BEPtoVenta As New Parametro_Punto_Venta_BE
    Private BE As New Kardex_POS_BE
    ''' <summary>
    ''' No New is given here, so tabla is Nothing until something assigns it, and any code that
    ''' reads it earlier must allow for that.
    ''' </summary>
    Private tabla As DataTable
    ''' <summary>
    ''' As an Integer field, contador starts at 0 for each new form.
    ''' </summary>
    Private contador As Integer
    ''' <summary>
    ''' At class level, Dim makes these fields Private. Each String starts as Nothing rather than an
    ''' empty string until it is assigned.
    ''' </summary>
    Dim Codigo_Almacen_PtoVta As String
    Dim Nombre_Tienda_PtoVta As String
    Dim Razon_Social_PtoVta As String
    Dim RUC_PtoVta As String
    Dim Direccion_PtoVta As String
    Dim Telefono_PtoVta As String
    Dim Doc_Part_Sal_PtoVta As String
    Dim Codigo_UniMed As String
    Dim Flag_No_Kardex_Prod As String
    Dim Desc_Prod As String

    ''' <summary>
    ''' InitializeComponent must run before any code touches the control fields, because they are
    ''' Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is False when the call comes from finalization, and in that case
        ' other managed objects must not be touched. The Nothing check covers a form whose
        ' designer never created the components container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own window handle and child controls are
        ' released whether or not components existed.
        MyBase.Dispose(disposing)
    End Sub

End Class
