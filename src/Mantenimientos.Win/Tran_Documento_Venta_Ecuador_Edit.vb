' Declares the controls and in-memory state of a DevExpress editing form: a bar manager with
' toolbar buttons, search and lookup controls, text boxes for amounts, and a grid, plus business
' entity objects, data tables and decimal running totals. The constructor runs
' InitializeComponent, and the Load event hands control to Inicio. A caller can set Id_Registro
' between creating the form and showing it, since Load only fires when the form is first
' displayed. Disposal releases the designer component container before the base form cleans up.
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Documento_Venta_Ecuador_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, because when disposing is
        ' False, managed objects may already be collected. The Nothing check also covers a form
        ' whose designer created no container-owned components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both branches, so the form's own window and control resources are
        ' released whatever value disposing has.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles on these fields receive their events.
    ''' Assigning a new instance to one of these fields moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents cbTipoDoc As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents txtObs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents RepositoryItemMarqueeProgressBar3 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImpuesto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDescuento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtInafecto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSubTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
    ''' <summary>
    ''' busDocumento, busCliente, busAlmacen and cboVendedor share the UC_Buscador_Nuevo type, so a
    ''' change to that control's behaviour affects all four at once.
    ''' </summary>
    Friend WithEvents busDocumento As UC_Buscador_Nuevo
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busCliente As UC_Buscador_Nuevo
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbMoneda As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents cbReferencia As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents busAlmacen As UC_Buscador_Nuevo
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCliente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNumero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEstablecimiento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPuntoEmision As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chIncluyeIGV As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnVerAsiento As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents cboVendedor As UC_Buscador_Nuevo
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTransporte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnRetencion As DevExpress.XtraBars.BarLargeButtonItem

    ''' <summary>
    ''' Field initializers run before the constructor body, so these objects exist before
    ''' InitializeComponent. They are never Nothing at Load time unless other code replaces them.
    ''' </summary>
    Private BE As New Documento_Transaccion_BE()
    Private BE_Kardex As New Kardex_BE()
    Private BE_Vou As New Voucher_BE()

    ''' <summary>
    ''' This starts as an empty list rather than Nothing, so code can loop over it or add to it
    ''' before any item has been loaded.
    ''' </summary>
    Private BEmovimiento As New List(Of Documento_Transaccion_BE.MovimientoBE)()
    ''' <summary>
    ''' Decimal starts at 0 and avoids the binary rounding error that Double would bring into
    ''' repeated sums.
    ''' </summary>
    Private TotalPU As Decimal

    ''' <summary>
    ''' These amounts all begin at 0 for a new form instance and keep whatever was last assigned
    ''' until the form is disposed.
    ''' </summary>
    Private SubTotal As Decimal
    Private Impuesto As Decimal
    Private Descuento As Decimal
    Private Inafecto As Decimal
    Private Total As Decimal
    Private IVA As Decimal


    ''' <summary>
    ''' At class level Dim means Private. Each table starts empty with no columns, so reading a
    ''' column by name before one is added throws.
    ''' </summary>
    Dim TB As New DataTable
    Dim TB_Referencia As New DataTable
    Dim TBFormaPago As New DataTable

    ''' <summary>
    ''' Integer and Int32 are the same type. These identifiers stay 0 until code assigns them, so 0
    ''' is what they hold before anything is loaded.
    ''' </summary>
    Private IdAuditoria As Integer
    Private IdKardex As Integer
    Private IdVoucher As Integer
    Private idSucursal As Int32
    ''' <summary>
    ''' Backing store for Id_Registro, read and written only through that property in the code
    ''' shown.
    ''' </summary>
    Dim _Id_Registro As Int32

    ''' <summary>
    ''' This object is created together with the form, like the entity objects declared above.
    ''' </summary>
    Dim BERetencion As New Retencion_BE

    ''' <summary>
    ''' This stays Nothing until it is assigned, so calling a String method on it before then throws
    ''' a NullReferenceException.
    ''' </summary>
    Dim centro_costo As String

    ''' <summary>
    ''' InitializeComponent must run before anything else uses the WithEvents fields, because until
    ''' it runs they are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The setter performs no validation, so zero, negative or repeated values are stored exactly
    ''' as given.
    ''' </summary>
    Public Property Id_Registro As Int32
        Get
            Return _Id_Registro
        End Get
        Set(value As Int32)
            _Id_Registro = value
        End Set
    End Property

    ''' <summary>
    ''' Load fires once, just before the form is first shown, so Inicio sees any Id_Registro value
    ''' the caller set after New.
    ''' </summary>
    Private Sub Tran_Documento_Venta_Ecuador_Edit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub
End Class
