' Declares the fields of a DevExpress form: grid columns, in-cell editors, check boxes, a date
' editor, tab pages and lookups, plus the data tables, strings and entity object the form's code
' works with. Every control field is Friend WithEvents, so event handlers in other parts of this
' partial class can attach with Handles clauses. The constructor must call InitializeComponent
' before any control is used. Dispose frees the shared components container, then lets the base
' form release its own resources.
Imports TelviZo.Seguridad
Imports DevExpress.Utils
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Columns
Imports TelviZo.Funciones
Imports SPM

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Man_Almacen_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend exposes these controls to other code in the same assembly, and WithEvents lets
    ''' methods bind to their events with a Handles clause.
    ''' </summary>
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items are editor templates that a grid column can use for in-cell editing; one
    ''' instance can serve several columns.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkNoContable As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblSistemaIntegrado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCodAlmacen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCodigoAlmacen As UC_Buscador_Nuevo
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboFrentes As UC_Buscador_Nuevo
    Friend WithEvents gcFrentes As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvFrentes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkOKTallas As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chNoStock As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chNoReportes As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chRemoto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A DateEdit's value can be empty, so code reading it has to allow for no date being chosen.
    ''' </summary>
    Friend WithEvents deFechaBloqueo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chAlmacenConsignacion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraTabPage8 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcColas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvColas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbTipoCola As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemCheckedComboBoxEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    ''' <summary>
    ''' Lookup repository editors show one field to the user but store another, such as a key, in
    ''' the cell.
    ''' </summary>
    Friend WithEvents cbTipoColas As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents chFlagCola As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colListaPrecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbListaPrecio As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colMayorista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chFlag_Mayorista As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colConcesionario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chFlag_Concesionario As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit

    ''' <summary>
    ''' Created when the form instance is built, so it exists before the constructor body or any
    ''' event handler runs.
    ''' </summary>
    Private BE As New Almacen_BE
    Private IdAuditoria As Integer
    ''' <summary>
    ''' Each table starts empty and is owned by this form instance, so code can add columns or rows
    ''' without first checking for Nothing.
    ''' </summary>
    Private TBMovimientos As New DataTable
    Private TBCategorias As New DataTable
    Private TBUsuarios As New DataTable
    Private TBTipoColas As New DataTable
    Private TBFrente As New DataTable
    Private TBTemp1 As New DataTable
    Private TBtemp2 As New DataTable

    Private TBAlmacenesColas As New DataTable
    Private TBColas As New DataTable

    Private TBAlmacenesUsuarios As New DataTable
    Private TBEmpresas As New DataTable
    Private TBProyectos As New DataTable
    ''' <summary>
    ''' These strings start empty rather than Nothing, so they can be concatenated or compared
    ''' without a null check.
    ''' </summary>
    Private mov As String = ""
    Private cat As String = ""
    Private user As String = ""

    Private BLCaracteristicas As New Caracteristicas_BL
    ''' <summary>
    ''' Holds 0, the Integer default, until some code assigns it.
    ''' </summary>
    Private _IdRegistro As Integer

    ''' <summary>
    ''' Field initializers run before this body, so the tables and entity already exist when
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is freed only on an explicit Dispose, when disposing is True, and only if
        ' it was ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, so the base form always releases its handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
