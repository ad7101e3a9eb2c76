' Holds the designer half of a DevExpress form for a quick retail sale. It releases the designer's
' component container when the form is disposed, and it keeps references to the ribbon, grid and
' editor controls. It also keeps the state the form's methods share: business entities, working
' DataTables, running totals, and a parallel set of "_Back" header values. The constructor builds
' the controls before any of this state is used.
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.Data.OleDb
Imports System.Data.Sql
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Security.Cryptography
Imports System.Media
Imports Utilitarios
Imports SPM.Negocio.Almacen
Imports SPM.Negocio
Imports SPM.Entidades

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VentaRapidaRetailEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is disposed only on an explicit Dispose call. The finalizer
        ' path passes disposing as False, so other managed objects are not touched there.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so the form's window handle and child controls are
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents EditorRow11 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents peFoto As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents busGeneral As UC_Buscador_Nuevo
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnVistaPrevia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtDecimal4 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit

    'Declaracion de Entidades
    Dim BE_Back As New Documento_Caja_Historial_BE
    ''' <summary>
    ''' These entity objects are created once with the form and reused. Values written during one
    ''' operation remain until something overwrites them.
    ''' </summary>
    Dim BE_Kardex As New Kardex_BE
    Dim BE_Mov_CajaVenta As New Movimiento_Caja_Venta_BE
    Dim BE_Mov_CuentaBanco As New Movimiento_Cuenta_Banco_BE
    Dim BE_Central As New Documento_Caja_Sede_Central_BE
    Dim BEGiftCard As New Gift_Card_Sede_Central_BE
    Dim BEDocumento As New Documento_BE
    Dim BECierreCaja As New Cierre_Caja_BE
    Dim BE_Mov_CajaVenta_Cuotas As New List(Of Movimiento_Caja_Venta_Cuotas_BE)

    ''' <summary>
    ''' The DataTables start with no columns. Each one needs its schema filled before its rows can
    ''' be read.
    ''' </summary>
    Dim BE As New DocumentoVenta_BE
    Dim Tabla As New DataTable
    Dim TablaDescuento As New DataTable
    Dim Tabla_FPV As New DataTable
    Dim Tabla_FPV_Back As New DataTable
    Dim TablaCaja As New DataTable
    Dim Tb_PagoGiftCard As New DataTable
    Dim Aux_Desc As String
    Dim Aux_Identidad As String
    Dim Aux_Tipo_Identidad As String
    Dim Vend_Desc As String

    'Back

    Dim Aux_Desc_Back As String
    ''' <summary>
    ''' The _Back fields form a separate set of header values next to working fields such as
    ''' Aux_Desc and Vend_Codigo. Nothing in this class keeps the two sets in step.
    ''' </summary>
    Dim Aux_Identidad_Back As String

    Dim Vend_Desc_Back As String

    Dim Codigo_Documento_Back As String
    Dim Documento_Back As String
    ''' <summary>
    ''' These flags are stored as String rather than Boolean, so comparisons against them are text
    ''' comparisons.
    ''' </summary>
    Dim Flag_OtroLocal_Back As String

    Dim Codigo_Moneda_Back As String
    Dim Codigo_Estado_Back As String
    Dim Motivo_Anulacion_Back As String

    Dim Flag_Adelanto_Back As String
    Dim Flag_Venta_Personal_Back As String

    Dim Flag_Enviado_Back As String
    Dim Flag_Delivery_Back As String
    Dim Flag_DocManual_Back As String

    Dim Codigo_Documento_Ref_Back As String
    Dim Documento_Ref_Back As String
    Dim Aux_direccion As String
    ''' <summary>
    ''' Date fields hold their default minimum value until assigned.
    ''' </summary>
    Dim fecha_doc_referencia As DateTime
    Dim Fecha_Back As Date
    Dim Tipo_Cambio_Back As Decimal
    Dim IGV_Back As Decimal
    Dim IGV_Adelantado_Back As Decimal
    Dim Importe_SubTotal_Back As Decimal
    Dim Importe_Impuesto_Back As Decimal
    Dim Importe_Descuento_Back As Decimal
    Dim Importe_Total_Back As Decimal
    Dim Importe_ACuenta_Back As Decimal

    ''' <summary>
    ''' The Decimal totals begin at zero and hold base-10 amounts exactly. For example, adding 0.10
    ''' three times gives exactly 0.30.
    ''' </summary>
    Dim S_Total As Decimal
    Dim D_Total As Decimal
    Dim Dcto As Decimal
    Dim Total As Decimal
    Dim T_Afecto As Decimal
    Dim T_Inafecto As Decimal
    Dim Impuesto As Decimal
    Dim IGV_Adelantado As Decimal
    Dim Imp_Adelantado As Decimal
    Dim Dcto_inafecto As Decimal
    Dim SPago As Decimal
    Dim SCambio As Decimal
    Dim P_Efectivo As Decimal
    Dim P_NC As Decimal
    Dim P_Gift As Decimal

    ''' <summary>
    ''' Integer codes default to 0, so an unassigned code looks the same as a real code of 0.
    ''' </summary>
    Dim Aux_Codigo As Integer
    Dim Aux_IdCanal As Integer
    Dim Aux_Codigo_Back As Integer
    Dim Vend_Codigo As Integer
    Dim Vend_Codigo_Back As Integer
    Dim Codigo_Movimiento_Caja_Ref_Back As Integer

    Dim Codigo_Transaccion_Ref_Back As Integer
    Dim Codigo_Transaccion_Back As Integer
    Dim Codigo_Gift_Back As Integer

    Dim Numero_Serie As Integer 'Para tomar la Serie del Documento
    Dim Numero_Documento As Integer 'Para tomar el Numero del Documento
    Dim BESerie As New Documento_Serie_BE
    Public Property TieneNroVoucher As Integer


    ''' <summary>
    ''' Public properties are set from outside the form. TBValesAutomaticos and TBTarjeta stay
    ''' Nothing until assigned, unlike the private tables created here.
    ''' </summary>
    Public Property TBValesAutomaticos As DataTable
    Public Property Estado_Caja As Boolean

    Public Property esNotaCredito As Boolean
    Public Property TBTarjeta As DataTable

    ''' <summary>
    ''' InitializeComponent must run first, because every control field above stays Nothing until it
    ''' does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
