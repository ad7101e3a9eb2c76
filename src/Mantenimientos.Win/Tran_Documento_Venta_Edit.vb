' Declares the state for a DevExpress editing form built around a Documento_Transaccion_BE, with
' its Kardex_BE and Voucher_BE entities, a list of MovimientoBE rows, running Decimal totals and
' several DataTables. The constructor only runs InitializeComponent, so every field here is
' already set to its declared initial value before the form's controls are built.
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Documento_Venta_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, and only when the container was
        ' ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed on both paths, whether or not the container existed.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnDocumentosAlmacen As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents txtPorcPercepcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPorcPercepcion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImportePercepcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblImportePercepcion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgPromociones As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkConsignacion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents cbIGV As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCanal As UC_Buscador_Nuevo
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOC As DevExpress.XtraEditors.TextEdit

    Dim BE As New Documento_Transaccion_BE
    Dim BE_Kardex As New Kardex_BE
    Dim BE_Vou As New Voucher_BE
    Dim BEConsignacion As New Kardex_BE

    Dim BEmovimiento As New List(Of Documento_Transaccion_BE.MovimientoBE)

    ''' <summary>
    ''' These totals are shared across the form's methods and start at zero; Decimal keeps the sums
    ''' free of binary floating-point rounding.
    ''' </summary>
    Dim TotalPU, SubTotal, Impuesto, DescuentoItem, Descuento, Inafecto, Total, Gratuito_SubTotal, Gratuito_Total As Decimal
    ''' <summary>
    ''' In Visual Basic, "As New" in a multi-name Dim gives each name its own empty DataTable, so
    ''' none of these share an instance.
    ''' </summary>
    Dim TB, TBCopia, TBPadre, Tabla_FPV, TBplantillas, TB_Serie As New DataTable

    Dim TBPresentaciones, TBFormaPago, TBMotivos, TBPercepciones, TBMonedas, TBAlmacenes As New DataTable

    ''' <summary>
    ''' These ids stay zero until some code assigns them.
    ''' </summary>
    Dim IdAuditoria, IdKardex, IdVoucher As Integer
    Dim agregarVarios As Boolean = False
    ''' <summary>
    ''' Declared without New, so this stays Nothing until assigned and must be checked before use.
    ''' </summary>
    Dim BECanalCliente As Persona_BE.ClienteCanalVenta

    Dim numero_actual As Integer

    Dim BESucursal As New Sucursal_BE

    Dim BEHDocumento As New HDocumentoBE


    ''' <summary>
    ''' Defaults to False.
    ''' </summary>
    Dim init As Boolean
    Dim base_percepcion As Decimal
    Dim descuento_promociones As Decimal

    Private _Id_Registro As Integer
    Private _idvendedor As Integer
    Private _idordenDistribucion As Integer
    Private _codigo_documento As String
    Private _detalles As New DataTable
    Private _flag_consignacion As String   'Se usa para ver si voy hacer conversion de Consignacion a venta efectiva
    Private _codigo_moneda As String
    Private _idcliente As Integer
    Private _flagMueveInventarios As String
    Private _numero_serie As Integer
    Private _codigo_motivo As String
    Private _seguridad As Boolean

    Sub New()
        Me.InitializeComponent()

    End Sub

End Class
