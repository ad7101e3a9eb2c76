' Declares a DevExpress editing form for a bank transfer. It has toolbar buttons for save, exit,
' print and viewing the entry, lookups for an origin and a destination bank account, and fields
' for amount, exchange rate, date, gloss and document. It also holds a grid whose columns use
' lookup, date and check-box editors. Next to the controls it keeps business-entity objects, data
' tables and integer identifiers that every member of the class shares. The constructor builds the
' controls first, and Dispose releases the component container before the base form.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TransferenciaChequesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field stays Nothing until InitializeComponent assigns it, so handlers tied
    ''' to these controls only take effect once the constructor has run.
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
    Friend WithEvents lbMarca As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents txtImporte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbBancoCuenta_Destino As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDocumento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busDocumento As UC_Buscador_Nuevo
    Friend WithEvents cbBancoCuenta_Origen As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnVerAsiento As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboClientes As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents Ba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboMonedas As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkDiferido As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkOk As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit

    ''' <summary>
    ''' These entity objects are created by field initializers, which run before the constructor
    ''' body, so they are never Nothing while the form exists.
    ''' </summary>
    Dim BE As Transferencia_Banco_BE = New Transferencia_Banco_BE
    Dim BE_Mov_Cta_Bco_I As Movimiento_Cuenta_Banco_BE = New Movimiento_Cuenta_Banco_BE
    Dim BE_Mov_Cta_Bco_E As Movimiento_Cuenta_Banco_BE = New Movimiento_Cuenta_Banco_BE
    Dim BE_Vou As Voucher_BE = New Voucher_BE
    ''' <summary>
    ''' Both identifiers start at zero until some member assigns them.
    ''' </summary>
    Dim IdAuditoria, IdVoucher As Integer
    ''' <summary>
    ''' Both tables start empty with no columns, so anything reading them depends on earlier code
    ''' having filled them.
    ''' </summary>
    Dim TB_Banco_Cuenta As DataTable = New DataTable
    Dim TBCheques As DataTable = New DataTable
    ''' <summary>
    ''' All three integers default to zero, so a zero value cannot be told apart from one that was
    ''' never set.
    ''' </summary>
    Private _Id_Registro, _Anio, _Mes As Integer
    ''' <summary>
    ''' _Padre has no initializer and the constructor does not set it, so it remains Nothing until
    ''' assigned from outside this constructor.
    ''' </summary>
    Private _Padre As Tran_Transferencia_Banco

    ''' <summary>
    ''' The constructor takes no arguments, so any identifiers or parent link must be supplied after
    ''' construction.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is False on finalizer calls, so managed components are released only
        ' on explicit disposal. The Nothing check covers a form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs on every path, so the form's own resources are released even when
        ' components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
