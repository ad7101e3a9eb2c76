' Holds the state and the designer-created controls for a DevExpress XtraForm partial class. The
' state is a set of DataTables, Decimal amount fields, business-entity instances and a Pedidos_BL
' instance. The constructor must run InitializeComponent before any of the WithEvents controls are
' used. Dispose releases the designer's component container and then the form itself.
Imports System.ComponentModel
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GeneraDocMasivos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' These DataTable fields are created by their initializers when the form is constructed, so
    ''' they are never Nothing, but they stay empty until filled.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBDet As New DataTable
    Dim TBMotivos As New DataTable
    Dim Tabla_FPV As New DataTable
    Dim TB_Serie As New DataTable
    Dim TBFormaPago As New DataTable
    Dim TBSeries As New DataTable

    ''' <summary>
    ''' The Decimal fields start at 0 until assigned, so a total read before any calculation shows
    ''' zero rather than failing.
    ''' </summary>
    Dim total As Decimal
    Dim subtotal As Decimal
    Dim impuesto As Decimal
    Dim total_descuento As Decimal
    Dim descuento_global As Decimal
    Dim total_inafecto As Decimal
    Dim descuento_importe As Decimal
    ''' <summary>
    ''' msg_error starts as Nothing, not as a string value, so code that reads it must allow for
    ''' Nothing.
    ''' </summary>
    Dim msg_error As String
    Dim IGV As Decimal
    Dim numero_actual As Decimal
    ''' <summary>
    ''' BECanalCliente is declared without New and stays Nothing until assigned, so members must not
    ''' be read from it before then.
    ''' </summary>
    Dim BECanalCliente As Persona_BE.ClienteCanalVenta
    ''' <summary>
    ''' One Pedidos_BL instance is created per form and shared by every method of the class.
    ''' </summary>
    Dim BL As New TelviZo.BusinessLogic.Pedidos_BL

    ''' <summary>
    ''' init is set to False explicitly, matching the Boolean default.
    ''' </summary>
    Dim init As Boolean = False
    Dim BE_Kardex As New Kardex_BE
    Dim BE As New Documento_Transaccion_BE
    Dim BE_Vou As New Voucher_BE
    Dim TBDocumento As New DataTable
    Dim base_percepcion As Decimal
    Dim TBPercepciones As New DataTable
    ''' <summary>
    ''' BEmovimiento starts as an empty list rather than Nothing, so items can be added without
    ''' creating it first.
    ''' </summary>
    Dim BEmovimiento As New List(Of Documento_Transaccion_BE.MovimientoBE)
    Dim flag_agente_percepcion As Boolean
    ''' <summary>
    ''' BEProducto, like BECanalCliente, has no initializer and is Nothing until assigned.
    ''' </summary>
    Dim BEProducto As Producto_BE

    ''' <summary>
    ''' InitializeComponent creates and places the controls declared below, so any setup code that
    ''' touches them must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is checked for Nothing because it is only created when the designer adds
        ' components that need disposing, and it is only released on an explicit Dispose, not
        ' during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whatever the value of disposing, so XtraForm always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these fields, which hold Nothing
    ''' until InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents cboMotivo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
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
    ''' cbEmpresa, cboOferta, chkTitulo and cboTitulo are repository items, which serve as in-place
    ''' editors for grid cells, unlike the standalone cboEmpresas editor.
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
    Friend WithEvents cboOferta As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents chkTitulo As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboTitulo As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridSplitContainer2 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    ''' <summary>
    ''' btnImportar is a bar item, so its actions are wired through ItemClick rather than Click.
    ''' </summary>
    Friend WithEvents btnImportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
End Class
