' Declares the shared state of a DevExpress XtraForm that is split across a partial class: the
' controls placed on it and the form-level fields its other code reads and writes. The controls
' include a master grid and a detail grid inside split containers, a toolbar with generate, export
' and exit buttons, a marquee progress indicator, an alert control, and date, lookup, radio and
' text editors, plus several UC_Buscador_Nuevo search controls. Alongside them sit DataTables,
' Decimal running totals, a Pedidos_BL instance and several entity objects. On construction, the
' field initializers run first and InitializeComponent runs after them.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GuiasPedidos
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, when disposing is
        ' True. On the finalizer path disposing is False, and the container, being a managed
        ' object itself, must not be touched. The IsNot Nothing test covers a form whose container
        ' was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not a container existed, so the form's handle and child
        ' controls are still released.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control below is declared WithEvents, so any Handles clause on it binds when the field
    ''' is assigned and unbinds when the field is reassigned or set to Nothing. The control fields
    ''' are therefore Nothing, with no handlers attached, until they are assigned.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' A BackgroundWorker raises DoWork on a thread-pool thread, so code run there must not touch
    ''' these controls directly. hiloDatos and BackgroundWorker1 are separate workers, and each
    ''' allows one run at a time: calling RunWorkerAsync while one is busy throws
    ''' InvalidOperationException.
    ''' </summary>
    Friend WithEvents hiloDatos As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnGenerar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    ''' <summary>
    ''' A BarEditItem shows its value through a repository item; here that is the marquee progress
    ''' bar declared next, which animates continuously and shows no percentage.
    ''' </summary>
    Friend WithEvents beProgreso As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblProgreso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents busCliente2 As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporteTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImporteDescuento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImporteImpuesto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImporteNeto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAlmacenDestino As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    ''' <summary>
    ''' The numbered GridColumn fields say nothing about their data. Each column's FieldName decides
    ''' which DataTable column it displays, not the field name here.
    ''' </summary>
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkOK As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdenCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcDetalle As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDetalle As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items are not controls on the form. They are shared editor templates that grid
    ''' columns use for in-place editing, so a change to one affects every column that uses it.
    ''' </summary>
    Friend WithEvents cbEmpresa As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents cboMarcas As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents cboEstablecimientos As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents lblEstablecimientos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboAlmacenDestino As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgImpresion As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaTraslado As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaEmision As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cboSucursal As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents lblSucursal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObs As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cbAlmacen As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblDireccionEntrega As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDireccionEntrega As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNumero_documento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboSeries As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTransportista As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSerie As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busTransportista As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents rgTPersona As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents busAuxiliar As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents lblRazonSocial As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busMovimiento As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObsxxx As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboEmpresas As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Each table below is created empty, with no columns or rows, when the form is constructed.
    ''' Code can therefore read Rows or Columns on them without a Nothing check.
    ''' </summary>
    Private TB As New DataTable
    Private TBDet As New DataTable
    Private TBMotivos As New DataTable

    Private TB_Serie As New DataTable
    Private TBFormaPago As New DataTable
    Private TBSeries As New DataTable
    Private TBDocumento As New DataTable
    Private TBconfigMov As New DataTable

    ''' <summary>
    ''' A class-level Dim is Private. These Decimal totals start at 0 and keep their values between
    ''' calls, so any recalculation that adds into them must reset them first or earlier sums carry
    ''' over.
    ''' </summary>
    Dim total As Decimal
    Dim subtotal As Decimal
    Dim impuesto As Decimal
    Dim total_descuento As Decimal
    Dim descuento_global As Decimal
    Dim total_inafecto As Decimal
    Dim descuento_importe As Decimal

    ''' <summary>
    ''' Starts as Nothing rather than an empty string. String.IsNullOrEmpty treats both cases alike,
    ''' but reading .Length on it throws until it is assigned.
    ''' </summary>
    Dim msg_error As String

    Dim IGV As Decimal
    Dim numero_actual As Decimal
    Dim BL As Pedidos_BL = New Pedidos_BL()
    Dim init As Boolean = False

    Dim BE_Kardex As New Kardex_BE
    Dim BE As New Documento_Transaccion_BE
    Dim BE_Vou As New Voucher_BE
    ''' <summary>
    ''' The list starts empty rather than Nothing, so Count or a For Each over it is valid from
    ''' construction.
    ''' </summary>
    Dim BEmovimiento As New List(Of Documento_Transaccion_BE.MovimientoBE)

    ''' <summary>
    ''' Unlike the neighbouring fields, BEMovInverso has no New. It is Nothing until assigned, and
    ''' any member access before that throws NullReferenceException.
    ''' </summary>
    Dim BEMovInverso As Kardex_BE
    Dim BEGuia As New Kardex_BE

    ''' <summary>
    ''' VB runs MyBase.New and then every field initializer above before the first statement here.
    ''' The DataTables, totals and entity objects therefore already exist when InitializeComponent
    ''' runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
