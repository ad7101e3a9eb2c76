' Declares the controls and form-level state of a DevExpress edit form for an asset record: a grid
' with lookup and text repository editors, a bar with add, delete, save and exit buttons, search
' controls for client, seller, distribution order and document, a date, a series lookup, a timer
' and an alert control. Alongside them sit DataTables, integer ids and one Comodato_BE instance
' that every member of the class shares. The constructor runs InitializeComponent before anything
' else touches these controls.
Imports Notificaciones.Notificaciones
Imports DevExpress.XtraEditors.Controls

Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic
Imports System.Threading
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ControlActivosEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only when disposing is True, meaning a call through
        ' Dispose rather than the finalizer. The container is Nothing if no designer component
        ' needed one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths, so the base form always frees its own handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this partial class bind to these controls, and
    ''' assigning a new instance to a field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items are shared editor definitions that grid columns use to edit cells, so one
    ''' item can serve several columns.
    ''' </summary>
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
    Friend WithEvents cboClientes As Mantenimientos.Win.UC_Buscador_Nuevo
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
    Friend WithEvents cboVendedor As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ColCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboOrdenDistribucion As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents txtNumero_documento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboSeries As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSerie As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busDocumento As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' This stays Nothing until something assigns it, so any use before that raises a
    ''' NullReferenceException.
    ''' </summary>
    Dim formProductos As ProductosInvetarios

    ''' <summary>
    ''' These tables are created with the form and start with no columns and no rows.
    ''' </summary>
    Dim TB As New DataTable
    Dim TB_UM As New DataTable
    Dim TBPresentaciones As New DataTable
    Dim TBSeries As New DataTable

    Dim TBDocumento As New DataTable
    ''' <summary>
    ''' Integer fields default to 0 in Visual Basic, so total_items, _idcomodato,
    ''' _idOrdenDistribucion and _idtransaccion start at 0, just like the fields initialized
    ''' explicitly.
    ''' </summary>
    Dim total_items As Integer
    Dim _idcomodato As Integer
    Dim _idauditoria As Integer = 0
    Dim _idvendedor As Integer = 0
    Dim _idcliente As Integer = 0

    Dim _idOrdenDistribucion As Integer
    Dim _idtransaccion As Integer

    ''' <summary>
    ''' A single entity is created per form instance, so its values persist across every method of
    ''' the form for that form's lifetime.
    ''' </summary>
    Dim be As New Comodato_BE

    ''' <summary>
    ''' InitializeComponent must run first, since every Friend control field is Nothing until it has
    ''' run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
