' Declares a DevExpress form for editing a product record, with its grids, grid columns, check-box
' repository items, lookup controls, text editors, buttons and a tab page. It also holds the
' form's working state: product business entities, an audit id and a sequence number, cached
' DataTables, a Caracteristicas_BL instance, and string ids. Dispose releases the designer's
' component container before the base form cleans up. The constructor only calls
' InitializeComponent, so the controls exist once construction finishes, while the state fields
' are set by their own initializers.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessLogic.Utils
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Producto_PT_Edit_fenmedex
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose, not during finalization, and only
        ' when it exists. Without the Nothing check, a form with no container-owned components
        ' would throw here.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own window resources are released even
        ' when there is no container or the call comes from finalization.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These are declared Friend WithEvents so that other code in the assembly can reach the
    ''' controls and Handles clauses can bind to their events. Reassigning one of them moves its
    ''' event handlers to the new instance.
    ''' </summary>
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTallas As UC_Buscador_Nuevo
    Friend WithEvents cboColores As UC_Buscador_Nuevo
    Friend WithEvents gcTallas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTallas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' In DevExpress, repository items are editor templates assigned to grid columns. One instance
    ''' draws and edits the check box in every row of its column; it is not a standalone control on
    ''' the form.
    ''' </summary>
    Friend WithEvents chkOKColores As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chkOKTallas As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents cboTemporada As UC_Buscador_Nuevo
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTejido As UC_Buscador_Nuevo
    Friend WithEvents cboGrupo As UC_Buscador_Nuevo
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboEmpaque As UC_Buscador_Nuevo
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboHecho As UC_Buscador_Nuevo
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboProveedor As UC_Buscador_Nuevo
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcHijos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvHijos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboProducto As UC_Buscador_Nuevo
    Friend WithEvents cboCoordinado As UC_Buscador_Nuevo
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEliminar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcPrecios As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrecios As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDescuento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPrecio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboTipoPrecio As UC_Buscador_Nuevo
    Friend WithEvents cboListaPrecios As UC_Buscador_Nuevo
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' These three entities are created by field initializers, which run before the constructor
    ''' body. They are therefore never Nothing once the form is built, and each is an independent
    ''' New instance.
    ''' </summary>
    Dim BE As New Producto_BE
    Dim BECompra As New Producto_BE.CompraBE
    Dim BECaracteristicas As New Producto_BE.CaracteristicasBE
    ''' <summary>
    ''' Both integers start at 0 until code assigns them.
    ''' </summary>
    Dim IdAuditoria As Integer
    Dim Secuencia_Producto As Integer

    ''' <summary>
    ''' Each table starts with no columns and no rows. Code that reads a table before it is filled
    ''' finds zero rows, and column lookups by name fail.
    ''' </summary>
    Dim TB_Categoria As New DataTable
    Dim TB_Linea As New DataTable
    Dim TB_SubLinea As New DataTable
    Dim TBListaPrecios As New DataTable
    Dim TBCaracteristicas As New DataTable
    Dim TBColores As New DataTable
    Dim TBTallas As New DataTable
    Dim TBMarcas As New DataTable
    Dim TBCodigos As New DataTable
    Dim BLCaracteristicas As New Caracteristicas_BL
    ''' <summary>
    ''' These strings start as Nothing. Calling an instance method such as Length or Trim on one
    ''' before it is assigned throws a NullReferenceException.
    ''' </summary>
    Dim codigo_generico As String
    Private _Id_Registro As String
    Private _idclonar As String
    Private _codigo_padre As String

    ''' <summary>
    ''' InitializeComponent must run before any WithEvents field is used. Until it does, every
    ''' control field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
