' Declares the controls and private state of a DevExpress XtraForm whose fields suggest entry of
' amounts (quantity, unit price, tax, non-taxable and total), a gloss, a debit/credit choice and
' two search controls. The fields are Friend WithEvents, so event handlers declared with Handles
' clauses can attach to them. The constructor runs InitializeComponent before anything else.
' Dispose releases the components container together with the form.
Imports TelviZo.BusinessEntities.Documento_Recepcion_BE
Imports TelviZo.BusinessLogic.Documento_Recepcion_BL
Imports System.Data.Common

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Documento_Recepcion_Compra_No_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents rebinds any Handles-based event handlers whenever one of these fields is
    ''' assigned a new control instance.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents busCentroCostos As UC_Buscador_Nuevo
    Friend WithEvents lbCC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busGeneral As UC_Buscador_Nuevo
    Friend WithEvents txtImporte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbGeneral As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgDebeHaber As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbTipoCalculo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtNoAfecto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImpuesto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCantidad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPU As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' _IGV and _Flag_No_IGV start at 0 and False until some code assigns them.
    ''' </summary>
    Dim _IGV As Decimal
    Dim _Flag_No_IGV As Boolean

    ''' <summary>
    ''' _Anio, _Glosa and _Codigo start as 0, Nothing and Nothing. Code that reads them before they
    ''' are set must handle those defaults.
    ''' </summary>
    Dim _Anio As Integer
    Dim _Glosa As String
    Dim _Codigo As String
    ''' <summary>
    ''' _BE is created with the form, so each form instance gets its own DetalleBE and it is never
    ''' Nothing when a handler first runs.
    ''' </summary>
    Dim _BE As New DetalleBE

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only the explicit Dispose path (disposing True) disposes the components container, and
        ' only if it exists. The finalizer path leaves managed objects alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs so the form's own handle and resources are released even when
        ' components is Nothing.
        MyBase.Dispose(disposing)
    End Sub
End Class
