' Declares the designer-managed half of a DevExpress edit form. It releases the form's component
' container on disposal, declares the text editors and the check-box grid on the form, and holds
' the tables, objects and public properties that the form's other code uses. The constructor must
' run InitializeComponent first, because each WithEvents field stays Nothing until then.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Reportes.Win
Imports DevExpress
Imports System.ComponentModel
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ReposicionesLocalEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on the Dispose() path. When disposing is False, on
        ' the finalizer path, they may already be collected. components stays Nothing if the
        ' designer added no such component.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both paths so the form's own handle and child controls are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class's other partial parts attach to these controls'
    ''' events. Each field is assigned when the designer code runs.
    ''' </summary>
    Friend WithEvents txtMarca As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOrderCycle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Seven check-box repository items act as in-place editors for grid columns, and one item can
    ''' be shared by several columns.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit8 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents txtRolDespacho As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtListaPrecio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl

    Dim dt As New DataTable
    Dim BE As New ReposicionesLocal_BE
    Dim BESucursal As New Sucursal_BE
    Private IdAuditoria As Integer
    ''' <summary>
    ''' These tables start empty and have no columns until some code fills them.
    ''' </summary>
    Dim TBMarcas As New DataTable
    Dim TBMarcasPorLocal As New DataTable
    ''' <summary>
    ''' These properties let the caller supply values before showing the form. If left unset, they
    ''' keep their defaults of 0, Nothing or False.
    ''' </summary>
    Public Property TBLocal As DataTable
    Public Property idlocal As Integer
    Public Property local As String
    Public Property idsucursal As Integer
    Public Property idpersona As Integer
    Public Property cubicaje As Decimal
    Public Property idalmacen As Integer
    Public Property prioridad As Integer
    Public Property curva_minima As Integer
    Public Property curva_maxima As Integer
    Public Property idempresa As Integer
    Public Property flag_nuevo As Boolean
    Public Property abreviado As String

    ''' <summary>
    ''' Any code that touches controls must come after InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
