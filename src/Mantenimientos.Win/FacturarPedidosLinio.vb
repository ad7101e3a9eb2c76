' Holds the state and designer-declared controls of a DevExpress form whose editors gather header
' data (series, number, currency, exchange rate, payment form, reason, movement, warehouse,
' emission, due and range dates) and show totals, with grid columns that use in-place lookup and
' check editors. Working data lives in form-level DataTables and Decimal accumulators, and the
' business-logic objects are created once per form instance and reused. The constructor only calls
' InitializeComponent, and Dispose releases the designer's components container before handing off
' to the base form.
#Region " Importaciones "
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports Newtonsoft.Json
Imports DevExpress.Utils
Imports Google.Apis.Drive.v3
Imports System.Net.Mail
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports TelviZo.BusinessEntities.Documento_Transaccion_BE
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting

#End Region
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FacturarPedidosLinio
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Atributos y Propiedades "

    ''' <summary>
    ''' The DataTable fields below are allocated when the form is constructed, so they are never
    ''' Nothing, but each starts with no columns or rows until code fills it.
    ''' </summary>
    Private TB As New DataTable
    Private TBDet As New DataTable
    Dim TBMotivos As New DataTable
    Dim TBMonedas As New DataTable
    Private Tabla_FPV As New DataTable
    Private TB_Serie As New DataTable
    Private TBFormaPago As New DataTable
    Private TBFormaPagoVenta As New DataTable
    Private TBSeries As New DataTable
    Private TBDocumento As New DataTable

    Private TBPercepciones As New DataTable

    ''' <summary>
    ''' These Decimal accumulators start at zero for every new form instance and keep their values
    ''' between operations until code resets them.
    ''' </summary>
    Dim total As Decimal
    Dim subtotal As Decimal
    Dim impuesto As Decimal
    Dim total_descuento As Decimal
    Dim descuento_global As Decimal
    Dim total_inafecto As Decimal
    Dim descuento_importe As Decimal
    ''' <summary>
    ''' Unlike the numeric fields, this String starts as Nothing rather than an empty string.
    ''' </summary>
    Dim msg_error As String
    Dim IGV As Decimal
    ''' <summary>
    ''' Declared as Decimal rather than an integer type, so a value read into it keeps its exact
    ''' numeric form and arithmetic on it does not overflow at the Int32 limit.
    ''' </summary>
    Dim numero_actual As Decimal
    ''' <summary>
    ''' Declared without New, so this stays Nothing until assigned and must be checked before any
    ''' member is read.
    ''' </summary>
    Private BECanalCliente As Persona_BE.ClienteCanalVenta
    Dim BL As New Pedidos_BL
    ''' <summary>
    ''' Created with the form and shared by every call on this instance rather than built per
    ''' operation.
    ''' </summary>
    Dim BLFormaPagoComercial As New FormaPagoComercial_BL
    ''' <summary>
    ''' Given False explicitly, which is also the Boolean default, so it reads as unset until code
    ''' flips it.
    ''' </summary>
    Private init As Boolean = False
    Dim BE_Kardex As New Kardex_BE
    Dim BE As New Documento_Transaccion_BE
    Dim BE_Vou As New Voucher_BE
    ''' <summary>
    ''' Starts at zero, so any percentage applied to it yields zero until a base is assigned.
    ''' </summary>
    Private base_percepcion As Decimal

    ''' <summary>
    ''' Created as an empty list, so code can add to it or loop over it without a null check.
    ''' </summary>
    Dim BEmovimiento As New List(Of MovimientoBE)
    ''' <summary>
    ''' Defaults to False until assigned.
    ''' </summary>
    Dim flag_agente_percepcion As Boolean

#End Region

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and reassigning a field moves those
    ''' handlers to the new instance.
    ''' </summary>
    Friend WithEvents cbMovimiento As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMotivo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A single-selection LookUpEdit, unlike cbAlmacen further down, which is a CheckedComboBoxEdit
    ''' and can return several checked items.
    ''' </summary>
    Friend WithEvents busAlmacen As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboVendedor As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNumero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbSerie As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblAlmacen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaEmision As DevExpress.XtraEditors.DateEdit
    Friend WithEvents busDocumento As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbMoneda As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaVencimiento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cbFormaPago As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnCliente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents busCliente As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporteTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImporteDescuento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImporteImpuesto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImporteNeto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an in-place editor for grid cells, distinct from the standalone
    ''' cboEmpresas editor declared just after it.
    ''' </summary>
    Friend WithEvents cbEmpresa As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents cboEmpresas As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPorcPercepcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPorcPercepcion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImportePercepcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblImportePercepcion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaFin As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Like cbEmpresa, cboOferta, chkTitulo and cboTitulo are repository items, edited inside grid
    ''' cells rather than placed directly on the form.
    ''' </summary>
    Friend WithEvents cboOferta As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkTitulo As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboTitulo As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridSplitContainer2 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents colFlag_cola As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorc_descuento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMetodo_pago As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayment_gateway As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIdOrder As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVales As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbAlmacen As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A DevExpress wait indicator shown inside the form while work runs.
    ''' </summary>
    Friend WithEvents ProgressPanel As DevExpress.XtraWaitForm.ProgressPanel

    ''' <summary>
    ''' InitializeComponent has to run before any control field is touched, because WithEvents
    ''' fields hold Nothing until they are assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call, not finalization, and components
        ' can be Nothing when the designer added no components, hence both checks.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case, so the base form still releases its own resources even when there is
        ' no components container to dispose.
        MyBase.Dispose(disposing)
    End Sub

End Class
