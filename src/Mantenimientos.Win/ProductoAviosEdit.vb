' Declares a DevExpress editing form for a product record, with large toolbar buttons for saving
' and exiting, text, check and lookup editors for codes, descriptions, classification and flags,
' and two grids with their columns. The form also holds a product entity, a purchase entity, a
' characteristics business-logic object and several empty DataTables. These objects live as long
' as the form instance. Field initializers run as the object is built, before InitializeComponent
' in the constructor body, so the data objects exist before any control is created. Dispose frees
' the designer's component container and then hands off to the base form.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Repository

Imports Utilitarios

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProductoAviosEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False on the finalizer path, where managed objects must not be touched.
        ' components stays Nothing when the designer placed nothing in the container, so both
        ' checks guard the call.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, including the finalizer path, so the form's window
        ' handle and child controls are released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The bar manager owns Bar1 and Bar3 and works with the four dock controls that reserve the
    ''' form's edges for toolbars.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents lbReferencia As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' btnSalir and btnGrabar are toolbar items rather than controls, so their clicks are raised
    ''' through the bar manager's item events.
    ''' </summary>
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    ''' <summary>
    ''' A validation provider stores rules per editor and reports failures with error icons next to
    ''' the editors it checks.
    ''' </summary>
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents chEstado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chNoKardex As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chPercepcion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chInafecto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbTipoProducto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCodCompra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCodBarras As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtProducto2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkPlanificacion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMaquinaria As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtAbreviadoLineas As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' These lookups use the project's UC_Buscador_Nuevo user control instead of a DevExpress
    ''' LookUpEdit.
    ''' </summary>
    Friend WithEvents cboCaracteristicasAviosColores As UC_Buscador_Nuevo
    Friend WithEvents cboMateriales As UC_Buscador_Nuevo
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcHijos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvHijos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcColores As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvColores As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an in-place editor shared by grid columns, so a single check editor can
    ''' serve every row of a column.
    ''' </summary>
    Friend WithEvents chkOK As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGenerico As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboProveedor As UC_Buscador_Nuevo
    Friend WithEvents cbMarca As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbCategoria As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDescripcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbSubLinea As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbUnidadMedida As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbLinea As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtCodProveedor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboMedida As UC_Buscador_Nuevo
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTipoMedida As UC_Buscador_Nuevo
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOtros As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboProducto As UC_Buscador_Nuevo
    Friend WithEvents cboTipoProducto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbVigencia As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Each form instance gets its own entity objects, so values written to them carry over between
    ''' calls on the same form.
    ''' </summary>
    Dim BE As New Producto_BE
    Dim BECompra As New Producto_BE.CompraBE
    Dim BLCaracteristicas As New Caracteristicas_BL
    ''' <summary>
    ''' Both integers start at zero until code assigns them.
    ''' </summary>
    Dim IdAuditoria As Integer
    Dim Secuencia_Producto As Integer

    ''' <summary>
    ''' Each DataTable starts with no columns and no rows, so any schema comes from whatever fills
    ''' it later. Reading one before it is filled finds it empty, never Nothing.
    ''' </summary>
    Dim TB_Categoria As New DataTable
    Dim TB_Linea As New DataTable
    Dim TB_SubLinea As New DataTable
    Dim TBColores As New DataTable
    Dim TBHijos As New DataTable
    Dim TBVigencia As New DataTable
    Dim TBCaracteristicas As New DataTable

    ''' <summary>
    ''' These string auto-properties are Nothing until a caller assigns them. Code that reads them
    ''' must allow for Nothing as well as an empty string.
    ''' </summary>
    Public Property Id_Registro As String
    Public Property idclonar As String
    Public Property codigo_padre As String

    ''' <summary>
    ''' InitializeComponent creates and lays out every control declared above. Until it has run,
    ''' each WithEvents field is Nothing, so no other code on the form may touch a control before
    ''' this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
