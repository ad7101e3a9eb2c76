' Holds the designer-managed half of a DevExpress editing form: the control fields it handles
' events from, the form-level state it works with, its constructor and its disposal. The controls
' are search boxes of type UC_Buscador_Nuevo, lookups, text edits, labels, and four grid controls
' with four grid views and their columns. Business entities, a characteristics business-logic
' object and several DataTables are created with each form instance, before the constructor body
' runs.
Imports TelviZo
Imports TelviZo.BusinessEntities
Imports TelviZo.FuncionesGenerales
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProductoEdit_PT_talraDor
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose call. When disposing is False, the
        ' call comes from finalization, and other managed objects must not be touched. The Nothing
        ' check covers a form where no component was ever added to the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs after the component cleanup, in both disposing and finalizing
        ' paths. It lets XtraForm release its own controls and handles.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, Handles clauses anywhere in the partial class can
    ''' attach to them. Assigning a new instance to one of these fields moves those handlers to the
    ''' new control. Friend access exposes them to the whole assembly, not just this form.
    ''' </summary>
    Friend WithEvents cboCaracteristicas As UC_Buscador_Nuevo
    Friend WithEvents btnEliminaCaracteristica As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbMarca As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbTipoProducto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtAbreviadoLinea As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAbreviadoSublinea As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAbreviadoMarca As DevExpress.XtraEditors.TextEdit
    Friend WithEvents gcColores As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvColores As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkOKColores As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTallas As UC_Buscador_Nuevo
    Friend WithEvents cboColores As UC_Buscador_Nuevo
    Friend WithEvents gcTallas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTallas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkOKTallas As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCodDiseno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCantidad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCodigo As UC_Buscador_Nuevo
    Friend WithEvents gcReceta As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvReceta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAgregarReceta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEliminarReceta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtAbreviadoTipoTela As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcHijos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvHijos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbUnidad As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Both entity objects exist as soon as the form is constructed, so code reading them never
    ''' meets Nothing. IdAuditoria and Secuencia_Producto start at 0 until assigned.
    ''' </summary>
    Dim BE As New Producto_BE
    Dim BECompra As New Producto_BE.CompraBE
    Dim IdAuditoria As Integer
    Dim Secuencia_Producto As Integer

    ''' <summary>
    ''' Each table begins empty with no columns. Any code that binds or fills them gets a
    ''' non-Nothing DataTable even before data is loaded.
    ''' </summary>
    Dim TB_Categoria As New DataTable
    Dim TB_Linea As New DataTable
    Dim TB_SubLinea As New DataTable
    Dim TBCaracteristicas As New DataTable
    Dim TBColores As New DataTable
    Dim TBTallas As New DataTable
    Dim TBReceta As New DataTable
    Dim TBUnidad As New DataTable
    Dim BLCaracteristicas As New TelviZo.BusinessLogic.Caracteristicas_BL
    Dim TBCodigos As New DataTable
    ''' <summary>
    ''' One As clause types all three names as String. Each starts as Nothing, not an empty string,
    ''' until set.
    ''' </summary>
    Dim _Id_Registro, _idclonar, _codigo_padre As String

    ''' <summary>
    ''' VB runs the field initializers above before this body. The tables, entities and
    ''' business-logic object therefore already exist when InitializeComponent is called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
