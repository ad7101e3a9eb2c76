' Declares the state and the controls of a DevExpress XtraForm named AnalisisCompra. It holds a
' date pair, an error text, a DataTable and a PlantillaERP_BL instance, alongside pivot grid
' fields, tab pages, a gauge, a chart, text and check editors, and a bar progress item. Because
' the class is Partial, every other declaration of AnalisisCompra shares these fields.
' Construction must run InitializeComponent before any control field is used. Dispose releases the
' component container before the base form.
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraGrid.Views.Tile

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AnalisisCompra
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' fechaIni and fechaFin hold Date's default value, midnight of 1 January year 1, until code
    ''' assigns them.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' msje_error starts as Nothing, not as an empty string.
    ''' </summary>
    Dim msje_error As String
    ''' <summary>
    ''' TB starts as Nothing, because no DataTable is created when it is declared.
    ''' </summary>
    Dim TB As DataTable
    ''' <summary>
    ''' Because of New, each form instance gets its own PlantillaERP_BL, created by the field
    ''' initializer before the constructor body runs.
    ''' </summary>
    Dim BLPlantillas As New PlantillaERP_BL

    ''' <summary>
    ''' The field initializers have already run when InitializeComponent creates and assigns the
    ''' control fields. Any control read before this call is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose (disposing True), not from
        ' finalization. The Nothing check skips a container that was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the form itself is always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls. Each field stays Nothing until
    ''' InitializeComponent assigns it.
    ''' </summary>
    Friend WithEvents PivotGridField32 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField33 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GaugeControl2 As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents CircularGauge2 As DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PivotGridField34 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField35 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField36 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField37 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField38 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField40 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents beProgreso As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents PivotGridField42 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField41 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField43 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents PivotGridField44 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents PivotGridField39 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField45 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' The Global qualifier resolves UC_Buscador_Nuevo from the root namespace, so a same-named
    ''' type in a nearer namespace cannot shadow it.
    ''' </summary>
    Friend WithEvents cboProveedores As Global.Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PivotGridField46 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField47 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField48 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField49 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField50 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField51 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField52 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField53 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField54 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField55 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField56 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField57 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField58 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField59 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField60 As DevExpress.XtraPivotGrid.PivotGridField
End Class
