' Declares the designer half of a DevExpress editing form: the constructor builds its controls,
' Dispose releases the component container, and WithEvents fields hold the bars, buttons, grid,
' columns and lookup editors. It also keeps per-instance state: a business entity object, a
' working DataTable, an integer for auditing and a record id that callers set through a public
' property.
Imports System.Data.SqlClient
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Man_Erp_Acceso_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent creates and wires every control field below, so no control may be
    ''' touched before this call; until then they are all Nothing.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose releases the container, and components can be Nothing when no
        ' designer component was registered, so both checks are needed.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path so the form's own handle and child controls are
        ' released even when the container was skipped.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields; assigning a new object to a field
    ''' moves its handlers to that object.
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
    Friend WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbGrupo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbModulo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnMarcarTodo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnDesMarcarTodo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents ch As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' One entity instance is created per form, when the form is constructed.
    ''' </summary>
    Private BE As New TelviZo.BusinessEntities.Erp_Acceso_BE()
    ''' <summary>
    ''' Starts as an empty table rather than Nothing, so reading it before any fill sees zero rows
    ''' instead of a null reference.
    ''' </summary>
    Private TB As DataTable = New DataTable()
    Private IdAuditoria As Integer
    Private _Id_Registro As Integer

    ''' <summary>
    ''' Plain pass-through with no checks: any integer is accepted, and the value stays 0 until a
    ''' caller sets it.
    ''' </summary>
    Public Property Id_Registro As Integer
        Get
            Return _Id_Registro
        End Get
        Set(value As Integer)
            _Id_Registro = value
        End Set
    End Property
End Class
