' Holds the state of a DevExpress form: designer-managed controls, business-entity objects,
' DataTables, and many scalar fields, several of which come in pairs that differ only by a _Back
' suffix. Fields declared with New are built by their initializers before the constructor's body,
' so they exist before InitializeComponent runs. Public properties are left for the caller to set.
' Dispose releases the component container and then the base form.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VentaRapidaRetailEditLocal
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these controls, and assigning a new
    ''' object to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents peFoto As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents busGeneral As UC_Buscador_Nuevo
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnVistaPrevia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtDecimal4 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents hideContainerLeft As DevExpress.XtraBars.Docking.AutoHideContainer

    'Declaracion de Clases
    Dim BE_Back As New Documento_Caja_Historial_BE
    ''' <summary>
    ''' Each entity object is created once per form instance and lives as long as the form.
    ''' </summary>
    Dim BE_Kardex As New Kardex_BE
    Dim BE_Mov_CajaVenta As New Movimiento_Caja_Venta_BE
    Dim BE_Mov_CuentaBanco As New Movimiento_Cuenta_Banco_BE
    Dim BE_Central As New Documento_Caja_Sede_Central_BE
    Dim BEGiftCard As New Gift_Card_Sede_Central_BE
    Dim BEDocumento As New Documento_BE
    Dim BECierreCaja As New Cierre_Caja_BE

    ''' <summary>
    ''' Starts as an empty list rather than Nothing, so items can be added without a null check.
    ''' </summary>
    Dim BE_Mov_CajaVenta_Cuotas As New List(Of Movimiento_Caja_Venta_Cuotas_BE)
    Dim BE As New DocumentoVenta_BE

    'Declaracion de Datable
    Dim Tabla As New DataTable
    ''' <summary>
    ''' These tables start with no columns or rows until a schema is defined.
    ''' </summary>
    Dim TablaDescuento As New DataTable
    Dim Tabla_FPV As New DataTable
    Dim Tabla_FPV_Back As New DataTable
    Dim TablaCaja As New DataTable
    Dim Tb_PagoGiftCard As New DataTable
    ''' <summary>
    ''' String fields start as Nothing until assigned.
    ''' </summary>
    Dim Aux_Desc As String
    Dim Aux_Identidad As String
    Dim Aux_Tipo_Identidad As String
    Dim Vend_Desc As String
    Dim Aux_Desc_Back As String
    Dim Aux_Identidad_Back As String
    Dim Vend_Desc_Back As String
    Dim Codigo_Documento_Back As String
    Dim Documento_Back As String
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
    Dim Aux_direccion As String
    Dim Documento_Ref_Back As String
    Dim Nombre_Vendedor As String

    ''' <summary>
    ''' Dates default to Date.MinValue until set.
    ''' </summary>
    Dim fecha_doc_referencia As Date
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
    ''' Decimal fields default to 0, so totals read before any calculation come out as zero.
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
    ''' Integer codes default to 0 until assigned.
    ''' </summary>
    Dim Aux_Codigo As Integer
    Dim Aux_Codigo_Back As Integer
    Dim Vend_Codigo As Integer
    Dim Vend_Codigo_Back As Integer
    Dim Codigo_Movimiento_Caja_Ref_Back As Integer
    Dim Codigo_Transaccion_Ref_Back As Integer
    Dim Codigo_Transaccion_Back As Integer
    Dim Codigo_Gift_Back As Integer
    Dim Numero_Serie As Integer
    Dim Numero_Documento As Integer

    Dim BESerie As New Documento_Serie_BE

    ''' <summary>
    ''' Auto-implemented and defaults to 0.
    ''' </summary>
    Public Property TieneNroVoucher As Integer
    Dim _Codigo_Movimiento_Caja As Integer
    Dim _Cambiar_FPV As Boolean
    Dim _Grabar_Cambio As Boolean
    Dim _codigo_documento As String

    ''' <summary>
    ''' Unlike the private tables, these DataTable properties are not created here and stay Nothing
    ''' until a caller assigns them.
    ''' </summary>
    Public Property TBValesAutomaticos As DataTable

    ''' <summary>
    ''' Defaults to False until a caller sets it.
    ''' </summary>
    Public Property Estado_Caja As Boolean

    Public Property TBTarjeta As DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, not from the finalizer path,
        ' and only when it was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call then releases the form's own handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
