' Partial declaration of a DevExpress XtraForm that holds the controls and working state for a
' credit-note entry against a referenced sale document. The designer-generated Dispose releases
' the component container before the base form is torn down, and the constructor runs
' InitializeComponent so every WithEvents control exists before any handler uses it. The remaining
' fields are form-scope state: business-entity objects, working DataTables, customer and seller
' data, reference document codes and dates, running totals and loyalty-point values. Being
' form-level, they keep their values across events for the life of one form instance.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Columns
Imports TelviZo.Utilitarios
Imports DevExpress.XtraEditors
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Base
Imports Google.Apis.Drive.v3.Data
Imports RabbitMQ
Imports Newtonsoft.Json.Linq

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VentaRapidaNuevaNCLocal
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, not from a finalizer, and
        ' only when it was created; components stays Nothing if the designer added no non-visual
        ' components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs on both paths so the form's own handle and child controls are still
        ' released when disposing is False.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnEditarCliente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents busGeneral As UC_Buscador_Nuevo
    Friend WithEvents lbGeneral As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbFecha As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnVendedor As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnCliente As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents UcLetras As UC_Letras
    Friend WithEvents popDecimal As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents UcDecimal As UC_Numeros
    Friend WithEvents txtDecimal As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents cbDecimal As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents txtNumero As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents btnVistaPrevia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgTipoNotaCredito As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtEntero As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit

    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' These entity objects are created once per form instance when the form is constructed and are
    ''' then reused, so values written into them by one operation remain visible to the next unless
    ''' overwritten.
    ''' </summary>
    Dim BE_Tipo_Cambio As New Tipo_Cambio_BE
    Dim BE As New DocumentoVenta_BE
    Dim BE_Mov_CuentaBanco As New Movimiento_Cuenta_Banco_BE

    Dim BE_Venta As New DocumentoVenta_BE
    Dim BE_Central As New DocumentoVenta_BE
    Dim BEGiftCard As New Gift_Card_Sede_Central_BE
    Dim BE_Kardex As New Kardex_BE
    Dim BEDocumento As New Documento_BE
    ''' <summary>
    ''' The DataTable fields start as Nothing until assigned, so any code that reads them must fill
    ''' them first or check for Nothing.
    ''' </summary>
    Dim Tabla As DataTable
    Dim TBTemp As DataTable
    Dim TBTemp2 As DataTable
    Dim Tabla_FPV As DataTable
    Dim TBDocumentos As DataTable

    ''' <summary>
    ''' Boolean fields default to False until set.
    ''' </summary>
    Dim flagPreImpreso As Boolean

    Private Aux_Codigo As Integer
    Private Vend_Codigo As Integer
    Private Codigo_Movimiento_Caja_Ref As Integer
    Private Codigo_Transaccion_Ref As Integer
    Private IdMotivo_Manual As Integer

    Dim Aux_Desc As String
    Dim Aux_Identidad As String
    Dim Aux_direccion As String
    Dim Aux_Tipo_Identidad As String
    Dim Vend_Desc As String
    Dim Flag_Venta_Personal As String
    Dim Documento_Manual As String
    Dim sucursal_origen As String
    Dim Documento_NC As String
    Dim Cod_Producto As String
    Dim Descripcion_Motivo As String

    ''' <summary>
    ''' Amounts start at 0D; Decimal keeps currency sums exact, so for example 0.1D + 0.2D equals
    ''' 0.3D with no binary rounding drift.
    ''' </summary>
    Dim S_Total As Decimal
    Dim D_Total As Decimal
    Dim Impuesto As Decimal
    Dim Dcto As Decimal
    Dim Total As Decimal
    Dim T_Afecto As Decimal
    Dim T_Inafecto As Decimal
    Dim IGV As Decimal
    Dim Saldo_NC As Decimal


    ''' <summary>
    ''' Date fields default to Date.MinValue until assigned, which lets code tell an unset date from
    ''' a real one.
    ''' </summary>
    Dim fecha_doc_referencia As Date
    Dim Fecha_DocManual As Date
    Dim Fecha_NC As Date

    ''' <summary>
    ''' String fields in this group default to Nothing rather than an empty string, so comparisons
    ''' must allow for Nothing.
    ''' </summary>
    Private _idtransaccion As Integer
    Private _Flag_DocManual_Ref As String
    Private _Documento_Ref As String
    Private _Codigo_Documento_Ref As String
    Private _Codigo_Doc As String
    Private _flag_padre As String
    Private _flag_origen_nc As String
    Private _origen_nc As String
    Private documento_ref_sucursal As String
    Private Flag_DocManual As String

    ' VARIABLES PUNTOS
    Public Property serie_Ref As String ' Serie de documento de Referencia
    Public Property tipo_doc_Ref As String ' Tipo de Documento de Referencia ( 02 para  boletas, 03 para facturas)
    Dim puntos_ganados As Decimal ' Puntos ganados al realizar una venta. solo para boletas
    Dim puntos_aplicados As Decimal ' puntos aplicados para los productos
    Dim importe_descuento As Decimal ' Importe de descuento por los puntos
    Dim porcentaje_puntos As Decimal ' Porcentaje que se utiliza cuando hay descuento por puntos
    ''' <summary>
    ''' Created eagerly with the form, so it is never Nothing when read.
    ''' </summary>
    Dim BEParametrosPuntos As New ParametrosPuntos_BE ' para obtener el porcentaje de puntos que se descuenta
    Dim importe_total_venta As Decimal


    'Ticket recaudacion
    Dim BETicketRecaudacion As New TicketRecaudacion_BE
    Dim BLTicketRecaudacion As New TicketRecaudacion_BL

    ''' <summary>
    ''' InitializeComponent must run before any other setup so that all designer controls and their
    ''' event wiring exist.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
