' Declares the controls and form-level state of a DevExpress form built around two grid tabs. One
' tab has date pickers, a company lookup and search and export buttons next to gcCostosPromedios.
' The other has its own company lookup and buttons next to gcCostoMin. The constructor builds
' every control through InitializeComponent, and Dispose releases the designer's component
' container. The DataTables, business-logic object and entity below are created once per form
' instance, so every handler that touches them shares the same objects.
Imports DevExpress.XtraEditors
imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports Utilitarios
Imports DevExpress.XtraGrid.Views.Grid

Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DMVentasEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent has to run first because it assigns the WithEvents fields, and until
    ''' then each of them is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is Nothing when the designer hosted no components, and a False disposing
        ' flag means the finalizer path, where managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's window handle and child controls are
        ' released whatever happened above.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets Handles clauses bind to them, and assigning a
    ''' different instance to one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcCostosPromedios As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvCostosPromedios As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn56 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBuscar2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExportar2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents id_color As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboEmpresa As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblEmpresa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcCostoMin As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvCostoMin As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboEmpCosMin As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnBuscarMin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExportarMin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents costo_anterior_obsoleto As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Each table starts with no columns or rows and lives as long as the form, so its contents
    ''' persist between searches until something clears or replaces it.
    ''' </summary>
    Dim TB As New DataTable
    Dim TB_DetalleDM As New DataTable
    Dim TB_DetalleCostoP As New DataTable
    Dim TB_DetalleDM2 As New DataTable

    ''' <summary>
    ''' A single business-logic instance is created with the form and reused for every call from it.
    ''' </summary>
    Dim BL_VentasBI As New VentasBI_BL
    Dim msg_error As String

    ''' <summary>
    ''' Typed as Object, so any member call through it is late-bound and resolved only at run time,
    ''' which compiles only with Option Strict Off.
    ''' </summary>
    Dim BL As Object

    ''' <summary>
    ''' The entity is built eagerly, so it is never Nothing when handlers read or fill its
    ''' properties.
    ''' </summary>
    Dim BE As New Producto_BE.DMVentasBE
    Dim TB_Import As New DataTable
    Dim dt As New DataTable
End Class
