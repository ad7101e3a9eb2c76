' Holds the state and the designer-created controls of a DevExpress XtraForm. The constructor
' builds the controls, and the Dispose override releases them. The business-entity, business-logic
' and DataTable fields are created empty for each form instance, and every method of the class
' shares them.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.ReposicionesLocal_BE

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class MaestroRepo
    Inherits DevExpress.XtraEditors.XtraForm

    Dim dt As New DataTable
    Dim iditem_temporada As Integer
    Dim iditem_temporada_temp As Integer
    Dim codigo_marca As Integer
    Dim idLocalTienda As Integer
    Dim idlinea As Integer
    Dim idcategoria As Integer
    ''' <summary>
    ''' safety_stock and outline_max_linea are kept as strings, so any numeric use has to convert
    ''' them first.
    ''' </summary>
    Dim safety_stock As String
    Dim outline_max_linea As String
    Dim flag_nuevo As Boolean
    ''' <summary>
    ''' conteo begins at zero for each new form instance.
    ''' </summary>
    Dim conteo As Integer = 0
    ''' <summary>
    ''' These entity and logic objects are created once with the form. The same instances are reused
    ''' on each call rather than rebuilt.
    ''' </summary>
    Dim BE As New TelviZo.BusinessEntities.ReposicionesLocal_BE
    Dim BL As New TelviZo.BusinessLogic.Reposiciones_Repo_BL
    Dim BETemporadas As New TelviZo.BusinessEntities.ReposicionesLocal_BE.TemporadasBE
    Dim BECategorias As New TelviZo.BusinessEntities.ReposicionesLocal_BE.CategoriasBE
    Dim BELineas As New TelviZo.BusinessEntities.ReposicionesLocal_BE.LineasBE
    Dim BESucursal As New Sucursal_BE
    Dim IdAuditoria As Integer

    ''' <summary>
    ''' Each of these tables starts with no columns or rows until code in the class fills it.
    ''' </summary>
    Dim TBTemporadas As New DataTable
    Dim TBMarcas As New DataTable
    Dim TBTienda As New DataTable
    Dim TBCategorias As New DataTable
    Dim TBLineas As New DataTable

    Dim TBRepoTemp As New DataTable
    Dim TBRepoMarcaProd As New DataTable
    Dim TBRepoLocal As New DataTable
    Dim TBRepoCategorias As New DataTable
    Dim TBRepoLinea As New DataTable

#Disable Warning IDE1006 ' Estilos de nomenclatura
    ''' <summary>
    ''' idlocal can be set by code outside the form and stays 0 until it is set.
    ''' </summary>
    Public Property idlocal As Integer
#Enable Warning IDE1006 ' Estilos de nomenclatura

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field stays Nothing
    ''' until it has assigned them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer container may be Nothing when no components were added to it, so it is
        ' disposed only on an explicit dispose.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own resources are released even when
        ' there is no container.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new instance moves
    ''' those handlers to it.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents pMarcarTodos As System.Windows.Forms.Panel
    Friend WithEvents btnMarcarTodasLineas As System.Windows.Forms.Button
    Friend WithEvents pLinea As System.Windows.Forms.Panel
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcLineas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvLineas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idlocallinea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idcategorialinea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idlineaLinea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit8 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    ''' <summary>
    ''' This is a repository editor used in place inside a grid column, unlike the standalone
    ''' TextEdit controls declared below it.
    ''' </summary>
    Friend WithEvents txtoutline_max_linea As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents txtOUTL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSafe As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents btnClonarTienda As System.Windows.Forms.Button

End Class
