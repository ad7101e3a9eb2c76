' Partial definition of a DevExpress form holding the grid column, bar button and split container
' fields that the form's event handlers can bind to, along with the working tables and filter
' state the form keeps between calls. The constructor builds the controls through
' InitializeComponent, and Dispose releases the component container before the base form cleans
' up.
Imports TelviZo.Reportes.Win
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports System.Windows.Forms.Application
Imports DevExpress.XtraGrid.Views.Grid


Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views
Imports Utilitarios.Tools
Imports Utilitarios.Reportes_Exportaciones
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Man_Producto
    Inherits XtraForm

    ''' <summary>
    ''' Container for non-visual components; it can stay Nothing, which is why Dispose checks it
    ''' first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets handlers attach with Handles clauses, and assigning a new instance moves
    ''' those handlers to it.
    ''' </summary>
    Friend WithEvents GridColumn19 As Columns.GridColumn
    Friend WithEvents GridColumn20 As Columns.GridColumn
    Friend WithEvents GridColumn21 As Columns.GridColumn
    Friend WithEvents colFlagPadre As Columns.GridColumn
    Friend WithEvents chkFlagPadre As Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn22 As Columns.GridColumn
    Friend WithEvents colStock As Columns.GridColumn
    Friend WithEvents GridColumn10 As Columns.GridColumn
    Friend WithEvents GridColumn23 As Columns.GridColumn
    Friend WithEvents GridColumn24 As Columns.GridColumn
    Friend WithEvents GridColumn25 As Columns.GridColumn
    Friend WithEvents GridColumn26 As Columns.GridColumn
    Friend WithEvents GridSplitContainer1 As GridSplitContainer
    Friend WithEvents btnImportar As BarLargeButtonItem
    Friend WithEvents btnCargaMasiva As BarLargeButtonItem
    Friend WithEvents btnOpciones As BarSubItem
    Friend WithEvents btnActAtributos As BarLargeButtonItem
    Friend WithEvents GridColumn27 As Columns.GridColumn
    Friend WithEvents GridColumn28 As Columns.GridColumn
    Friend WithEvents GridColumn29 As Columns.GridColumn
    Friend WithEvents GridColumn30 As Columns.GridColumn
    Friend WithEvents btnImportarSuministros As BarLargeButtonItem
    Friend WithEvents GridColumn31 As Columns.GridColumn
    Friend WithEvents GridColumn32 As Columns.GridColumn
    Friend WithEvents GridColumn33 As Columns.GridColumn
    Friend WithEvents GridColumn34 As Columns.GridColumn

    ''' <summary>
    ''' These tables are created when the form is constructed, so code can use them before loading
    ''' data without a Nothing check.
    ''' </summary>
    Private TB As DataTable = New DataTable()
    Private TB2 As DataTable = New DataTable()
    Private TB_Generar As DataTable = New DataTable()
    Private TBExcel As DataTable = New DataTable()
    Private BEAtributo As Producto_BE = New Producto_BE()
    Private Codigo_Categoria As String
    Private Codigo_Linea As String
    ''' <summary>
    ''' An array, unlike the single category and line codes, so several codes can be held; it stays
    ''' Nothing until assigned.
    ''' </summary>
    Private Codigo_Marca As String()
    Private Filtro As String
    Private Msje_Error As String
    Private filtroGeneral As String
    ''' <summary>
    ''' Holds the enum's zero value until the code assigns one.
    ''' </summary>
    Private TipoBusqueda As eTipoBusqueda
    Private _manProductos As Boolean
    Private _idmodulo As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, managed components are left alone and only the base cleanup
        ' runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called on every path so the form's own resources are always released.
        MyBase.Dispose(disposing)
    End Sub
End Class
