' Declares the controls and private state of a DevExpress XtraForm built around a Comodato_BE
' instance: a grid with lookup and text repository editors, a bar manager holding add, delete,
' save and exit buttons, search controls, and header text, date and series editors. The
' constructor builds all of these through InitializeComponent, and Dispose releases them through
' the components container. The private DataTables and integer ids are per-instance state that any
' member of this partial class can read or replace.
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ComodatoEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is only released when disposing is True, that is, on an explicit Dispose
        ' call rather than during finalization, and only when the designer actually created it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call comes last so the form and its child controls are torn down after the
        ' component container.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses anywhere in this partial class bind to these controls'
    ''' events, and Friend makes each control reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbUM As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents txtDec As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ColCajas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColBotellas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbPartida As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar4 As DevExpress.XtraBars.Bar
    Friend WithEvents btnAgregar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGuardar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents cboClientes As UC_Buscador_Nuevo
    Friend WithEvents txtDireccion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRuc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtReferencia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboVendedor As UC_Buscador_Nuevo
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can touch these controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ColCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboOrdenDistribucion As UC_Buscador_Nuevo
    Friend WithEvents txtNumero_documento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboSeries As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSerie As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busDocumento As UC_Buscador_Nuevo
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl

#Region "Constructor"
    ''' <summary>
    ''' VB runs the field initializers below before this body, so the DataTables and the Comodato_BE
    ''' instance already exist when InitializeComponent runs.
    ''' </summary>
    Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
    End Sub

#End Region

#Region "Variables Privadas"
    ''' <summary>
    ''' No initializer, so this stays Nothing until some member assigns it.
    ''' </summary>
    Private formProductos As ProductosInvetarios
    ''' <summary>
    ''' Every table starts empty rather than Nothing, so code can read Rows or Columns before any
    ''' data is loaded.
    ''' </summary>
    Private TB As DataTable = New DataTable
    Private TB_UM As DataTable = New DataTable
    Private TBPresentaciones As DataTable = New DataTable
    Private TBSeries As DataTable = New DataTable
    Private TBDocumento As DataTable = New DataTable
    Private total_items As Integer
    ''' <summary>
    ''' Integer fields default to 0, so the ids without initializers start at 0 just like the ones
    ''' set explicitly.
    ''' </summary>
    Private _idcomodato As Integer
    Private _idauditoria As Integer = 0
    Private _idOrdenDistribucion As Integer
    Private _idvendedor As Integer = 0
    Private _idcliente As Integer = 0
    Private _idtransaccion As Integer
    ''' <summary>
    ''' A single instance is created per form and lives as long as the form does.
    ''' </summary>
    Private be As New Comodato_BE
#End Region

End Class
