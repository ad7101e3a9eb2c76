' Declares one part of a DevExpress editing form for promotion types, holding its bar, button,
' check box, radio button and text editor controls as designer fields. Dispose releases the
' designer's component container before the base form cleans up. Alongside the controls, the form
' keeps a TipoPromocion_BE entity, a TipoPromocion_BL object, an empty DataTable and an integer
' id, all created with the form. The constructor's only step is InitializeComponent, so any
' further setup must come after that call.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors.DXErrorProvider

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TipoPromocionEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, not when called from the finalizer,
        ' and only if the designer actually created the container, which stays Nothing when no
        ' component needed one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must still run in every case so the form's own handle and child controls
        ' are released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The bar manager and the four dock controls work as a set: bars docked at the form edges are
    ''' drawn inside these dock controls.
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
    Friend WithEvents lblTipoPromo As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Both bar buttons are declared WithEvents, so Handles clauses on them can react to clicks in
    ''' another part of the class.
    ''' </summary>
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    ''' <summary>
    ''' Validation rules attached to editors through this provider are checked only when it is asked
    ''' to validate.
    ''' </summary>
    Friend WithEvents DxValidationProvider1 As DXValidationProvider
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Each promotion option is shown as a check box inside a group box next to the text editors
    ''' that hold its amounts, for example the bought and paid quantities beside chkMxN.
    ''' </summary>
    Friend WithEvents chkOnomastico As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rbDiaOnomastico As System.Windows.Forms.RadioButton
    Friend WithEvents rbMesOnomastico As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkMxN As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtCantCompra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCantPago As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkDescuento As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPorcentaje As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCantMinimo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Three radio buttons cover day, month and range, and sharing GroupBox3 makes only one of them
    ''' selectable at a time.
    ''' </summary>
    Friend WithEvents rbRangoOnomastico As System.Windows.Forms.RadioButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCantTicketMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCantDiasDespues As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCantDiasAntes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtItemMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPrefcioOferta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkDescuentoDiferencial As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDescuentoSobreDescuento As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDescuentoGlobal As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtCantTicketMaxGlobal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkCombos As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkManual As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2doProducto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk3Grupos As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkReferente As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkXDNI As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' Each form instance creates its own entity, table and logic object, so nothing is shared
    ''' between two open editors.
    ''' </summary>
    Private BE As New TipoPromocion_BE
    Private TB As New DataTable
    Private BL As New TipoPromocion_BL
    ''' <summary>
    ''' _id starts at 0 until code assigns it.
    ''' </summary>
    Private _id As Int32

    ''' <summary>
    ''' InitializeComponent creates the WithEvents controls, and they stay Nothing until it has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
