' Declares the form's Windows Forms Designer fields, disposal, constructor and exit handler as
' part of a partial class. The field initializers create empty DataTables and business-entity
' objects for each instance before the constructor calls InitializeComponent. The exit button
' handler closes the form.
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors.Controls
Imports System.Windows.Forms
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Transferencias_Parametro
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' With disposing False (finalizer path) only the base class runs, and the Nothing check
        ' covers a form that has no designer components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so the form's own handles are released either way.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class attach event handlers to these controls, and
    ''' Friend exposes them to the rest of the assembly.
    ''' </summary>
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sePeriodoRol As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents totalL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents total As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcMarca As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvMarca As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView

    ''' <summary>
    ''' Each DataTable is created per form instance and starts with no columns and no rows.
    ''' </summary>
    Dim TBListaMarca As New DataTable
    'Declaraciones
    Dim TBListaMarcas As New DataTable

    Dim TBCategorias As New DataTable
    Dim TBLineas As New DataTable
    Dim TBCategoria As New DataTable
    Dim TBLineasPorCategoria As New DataTable
    Dim TBListaBlanca As New DataTable
    Dim TBListaBlancaToRol As New DataTable
    Dim TBRolPedido As New DataTable

    Dim BE As New ReposicionesParametros_BE
    Dim BECategorias As New ReposicionesParametros_BE.Categoria
    Dim BELineas As New ReposicionesParametros_BE.Linea
    ''' <summary>
    ''' flag_nuevo starts as False and idListaBlanca as 0 until the class assigns them.
    ''' </summary>
    Dim flag_nuevo As Boolean
    Dim idListaBlanca As Integer

    ''' <summary>
    ''' Field initializers run before this body, so the tables and entities exist before
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Close raises the closing events, and a form shown modelessly is also disposed by it.
        Me.Close()
    End Sub
End Class
