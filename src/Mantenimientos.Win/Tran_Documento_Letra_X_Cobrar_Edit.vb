' Declares the controls, working data and cleanup of a DevExpress XtraForm that edits a document
' through a toolbar, header editors (dates, text, amounts, spin counts), two grids and two lookup
' user controls. The constructor runs field initializers first and then InitializeComponent. So
' the business-entity objects, lists and tables exist before any control is built, while every
' control field stays Nothing until InitializeComponent assigns it. Dispose releases the
' designer's component container before the base form tears itself down.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Documento_Letra_X_Cobrar_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is only created when the designer needs a container for non-visual parts, so
        ' it can be Nothing. The check avoids a NullReferenceException in that case. It also
        ' limits release to an explicit Dispose call (disposing = True), because other managed
        ' objects must not be touched from the finalizer path.
        If disposing AndAlso components IsNot Nothing Then
            ' Releases the non-visual designer components held in the container, such as the
            ' alert, bar manager and blending parts when they are registered there.
            components.Dispose()
        End If
        ' Runs whether or not disposing is True, so the base XtraForm always gets to free its
        ' window handle and child controls after the container is released.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents, so any method with a Handles clause on one of these
    ''' fields is unhooked from the old object and hooked to the new one whenever the field is
    ''' reassigned. Every field is Nothing until InitializeComponent assigns it, so touching one
    ''' before the constructor finishes throws.
    ''' </summary>
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    ''' <summary>
    ''' The large bar buttons report clicks through their ItemClick event rather than a Click event.
    ''' A handler for one of them therefore has to handle ItemClick.
    ''' </summary>
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents RepositoryItemMarqueeProgressBar3 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents deFechaEmision As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Repository items are editor templates that grid columns point to, so a single instance can
    ''' shape the in-cell editor of several columns at once. Changing one affects every column that
    ''' uses it.
    ''' </summary>
    Friend WithEvents cbUM As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents txt As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents cbPartida As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' busAuxiliar and busProyecto are two separate instances of the same user control type.
    ''' Handlers written for one do not fire for the other unless both are listed in the Handles
    ''' clause.
    ''' </summary>
    Friend WithEvents busAuxiliar As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnNoRegistrado As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents check As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents lbProyecto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busProyecto As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents btnVerAsiento As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnCambiarDetalle As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents txtTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbMoneda As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ch As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    ''' <summary>
    ''' GridControl2 and GridView1 are distinct from GridControl1 and GridView2. Note that the
    ''' number on a grid does not match the number on its view.
    ''' </summary>
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spCuota As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents XtraGridBlending2 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtDec As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents deFVence As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents lbTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colProyecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents spDias As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spFrecuencia As DevExpress.XtraEditors.SpinEdit

#Region " Declaraciones "
    ''' <summary>
    ''' New in the field declaration creates the entity as soon as the form object is built, before
    ''' InitializeComponent runs. Code can use it without a Nothing check until something assigns
    ''' Nothing to it.
    ''' </summary>
    Private BE As New Credito_BE
    ''' <summary>
    ''' The movement and document lists start empty rather than Nothing. A For Each over them before
    ''' any item is added runs zero times instead of throwing.
    ''' </summary>
    Private BE_Prov_Mov As New List(Of Provision_BE.MovimientoBE)
    ''' <summary>
    ''' Created eagerly like the other entities, so it is never Nothing when the form first starts.
    ''' </summary>
    Private BE_Vou As New Voucher_BE
    Private BE_Doc_Mov As New List(Of Documento_Transaccion_BE.MovimientoBE)
    Private BE_Doc As New List(Of Documento_Transaccion_BE)
    ''' <summary>
    ''' These integer IDs default to 0 until assigned, so 0 is what any reader sees before they are
    ''' set.
    ''' </summary>
    Private IdAuditoria As Integer
    Private IdVoucher As Integer
    ''' <summary>
    ''' Declared as Decimal, so adding amounts such as 0.10 ten times gives exactly 1.00, with no
    ''' binary floating-point drift.
    ''' </summary>
    Private Total As Decimal
    ''' <summary>
    ''' Both tables start with no columns and no rows. Columns must be defined before rows are added
    ''' or bound, and binding an empty table to a grid shows nothing.
    ''' </summary>
    Private TB As New DataTable
    Private TB_Cuota As New DataTable
#End Region

#Region "Propiedades"
    ''' <summary>
    ''' Defaults to 0 until set, so code that branches on this value treats an unset form the same
    ''' as one given 0.
    ''' </summary>
    Private _Id_Registro As Integer
    ''' <summary>
    ''' Holds a reference to a Tran_Documento_Letra_X_Cobrar instance and is Nothing until assigned.
    ''' Any call through it needs that assignment to have happened first.
    ''' </summary>
    Private _Padre As Tran_Documento_Letra_X_Cobrar
#End Region

    ''' <summary>
    ''' Field initializers above run before this body, and InitializeComponent must run before any
    ''' control field is read or configured.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
