' Declares the fields of a DevExpress editing form used to record a transfer between two bank
' accounts. The form has two lookup editors for the origin and destination accounts, text and date
' editors for the transfer data, and a bar with save, print, view-entry and exit buttons. It also
' holds business entities for the transfer, two account movements and a voucher. The constructor
' calls InitializeComponent before anything else, and Dispose releases the designer's component
' container.
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic.SqlServer

Imports DevExpress.XtraEditors.Repository
Imports System.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Transferencia_Banco_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' BarManager1 owns the bars and the four dock controls that follow. Declaring them WithEvents
    ''' lets handlers bind to them with Handles clauses.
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
    ''' <summary>
    ''' Validation rules attached to the editors are checked through this provider.
    ''' </summary>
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

#Region "1. Declaraciones"

    ''' <summary>
    ''' BE holds the transfer being edited. The two movement entities below are separate instances,
    ''' so each account side can be filled independently.
    ''' </summary>
    Private BE As New Transferencia_Banco_BE
    Private BE_Mov_Cta_Bco_I As New Movimiento_Cuenta_Banco_BE
    Private BE_Mov_Cta_Bco_E As New Movimiento_Cuenta_Banco_BE

    ''' <summary>
    ''' The IDs declared next default to 0 until code assigns them.
    ''' </summary>
    Private BE_Vou As New Voucher_BE
    Private IdAuditoria As Int32
    Private IdVoucher As Integer
    ''' <summary>
    ''' TB_Banco_Cuenta starts as an empty DataTable rather than Nothing, so it can be bound or
    ''' filled without a null check.
    ''' </summary>
    Private TB_Banco_Cuenta As New DataTable

    ''' <summary>
    ''' These default to 0 and Nothing until set. Code that reads them before assignment sees those
    ''' defaults.
    ''' </summary>
    Private _Id_Registro As Int32
    Private _Anio As Int32
    Private _Mes As Int32
    Private _Padre As Tran_Transferencia_Banco

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the call comes from finalization, and managed components must
        ' not be touched. The container is also Nothing when the designer added no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is disposed in every case so its own resources are released.
        MyBase.Dispose(disposing)
    End Sub

End Class
