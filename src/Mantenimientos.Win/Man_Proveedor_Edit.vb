' Declares part of a DevExpress XtraForm whose controls are grid columns, repository lookup, text
' and check editors, bar buttons, labels, text edits, radio groups and a search button. The
' constructor builds those controls, and Dispose releases the component container together with
' the form. Private fields hold per-instance state: a Persona_BE object, two DataTables, an audit
' id, search and edit flags, and registration fields. Every field is created or defaulted with the
' form instance and is not shared between forms.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Man_Proveedor_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not during finalization, and
        ' components stays Nothing when the designer adds no non-visual components, so both checks
        ' are needed before disposing it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, including finalization, so the base form always frees its own window
        ' handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events, and Friend lets code
    ''' anywhere in the assembly reach them.
    ''' </summary>
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txt_ctabco As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents check_ctabco As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents cb_Banco As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents cb_Moneda As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents XtraGridBlending2 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents txtNombreComercial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ch_ctabco As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbTipoCuenta As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboFormaPago As UC_Buscador_Nuevo
    Friend WithEvents txtMiniCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgCalificacion As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents rgFrecuencia As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnBuscarRuc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkFlagCompras As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkComprasBanco As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Each form instance gets its own new Persona_BE, so edits made in one open form never reach
    ''' another.
    ''' </summary>
    Private BE As New Persona_BE
    ''' <summary>
    ''' Both tables start empty with no columns, so columns must be defined or data loaded before
    ''' rows are added or bound.
    ''' </summary>
    Dim TB_Cont As New DataTable
    Dim TB_CtaBco As New DataTable
    ''' <summary>
    ''' These fields start at their defaults: IdAuditoria is 0, Flag_PNatural is Nothing, and both
    ''' Boolean flags are False.
    ''' </summary>
    Dim IdAuditoria As Integer
    Dim Flag_PNatural As String
    Dim Buscar_NroDoc As Boolean
    Dim Editar As Boolean

    ''' <summary>
    ''' These fields also start at their defaults: both Booleans are False and _Id_Registro is 0.
    ''' </summary>
    Private _foco_contactos As Boolean
    Private _Id_Registro As Integer
    Private _Persona_Natural As Boolean

    ''' <summary>
    ''' InitializeComponent must run first, since the WithEvents fields stay Nothing until it
    ''' creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
