' Declares part of a DevExpress XtraForm that holds banded grid columns and bands, in-grid
' repository editors, private data tables and a Planeamiento_BL object, plus two public integer
' properties that callers can set. The constructor only calls InitializeComponent.
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PlanListaRowData
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms

    Friend WithEvents GridColumn106 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn94 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn95 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn96 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn97 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gbReal As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn98 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn99 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gbAlmacen As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn101 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' Repository items such as this lookup are editors that grid columns can use to edit their
    ''' cells, not controls placed on the form.
    ''' </summary>
    Friend WithEvents cbAlmacen As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemBreadCrumbEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemBreadCrumbEdit
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox

    ''' <summary>
    ''' Every table and the DataSet are created with New as the form is built, so they are never
    ''' Nothing, though they start with no columns or rows.
    ''' </summary>
    Private TB As New DataTable
    Private TB_Linea As New DataTable

    Private TBDetalle As New DataTable
    Private TBDetalleFase As New DataTable


    Private DS As New DataSet
    Private msg_error As String
    ''' <summary>
    ''' Each form instance creates its own Planeamiento_BL object.
    ''' </summary>
    Private BL As New Planeamiento_BL

    ''' <summary>
    ''' Both properties hold 0 until a caller assigns them.
    ''' </summary>
    Public Property NroFase As Integer
    Public Property IdPlan As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
