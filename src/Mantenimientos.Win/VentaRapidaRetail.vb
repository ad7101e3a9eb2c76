' Declares the state of a DevExpress XtraForm: designer-created controls, promotion lists,
' customer and seller fields, decimal totals, per-payment-type amounts, and public data tables.
' Until some code assigns them, every reference field is Nothing, numbers are zero and flags are
' False.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Math
Imports Notificaciones
Imports System.Threading
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports Reportes.Win


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class handle these controls' events through Handles clauses,
    ''' and Friend makes the controls reachable from the rest of the assembly.
    ''' </summary>
    Friend WithEvents btn2doProducto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtoc As DevExpress.XtraEditors.TextEdit

    '----------- DOCUMENTO ----------------

    Dim PromocionesActivas As List(Of MotorPromociones_BE)
    ''' <summary>
    ''' Each list is Nothing until it is assigned, so it must be filled before code iterates over it
    ''' or counts it.
    ''' </summary>
    Dim PromocionesOnomastico As List(Of MotorPromociones_BE)
    Dim CantidadTickes As List(Of MotorPromociones_BE)

    Dim Tabla1 As DataSet

    Dim Flag_Dinero_Sep As Boolean

    Dim flagPreImpreso As Boolean
    ''' <summary>
    ''' An unset Date field holds Date.MinValue (year 1) rather than Nothing.
    ''' </summary>
    Dim Fecha_Recojo_Sep As Date

    Dim Fecha_DocManual As Date

    ''' <summary>
    ''' A class-level Dim is Private in Visual Basic, so these codes are visible only inside this
    ''' class and start at 0.
    ''' </summary>
    Dim Aux_Codigo As Integer
    Dim Vend_Codigo As Integer
    Dim Personal_Codigo As Integer
    Dim Codigo_Movimiento_Sep As Integer

    Dim idtarjeta As Integer
    Dim nro_movimientos As Integer
    Dim idmotivo_vale As Integer

    Dim IdMotivo_Manual As Integer

    Dim Aux_Desc As String
    Dim Aux_Identidad As String
    Dim Aux_Tipo_Identidad_SUNAT As String
    Dim Aux_Tipo_Identidad As String
    Dim Aux_Telefono As String
    Dim Aux_Direccion As String
    Dim Aux_EMail As String

    Dim Vend_Desc As String

    Dim Codigo_Documento As String
    Dim Documento_Manual As String

    Dim Flag_Dscto_Precio As String
    Dim credencial As String

    Dim flag_dscto_primera_compra As String

    Dim descripcionMotivo As String

    Dim codigo_amarre As String

    ''' <summary>
    ''' Decimal keeps money exact in base ten: 0.1 + 0.2 sums to exactly 0.3, unlike Double.
    ''' </summary>
    Dim S_Total_Prendas_Vestir As Decimal
    Dim S_Total_Prendas_Vestir2 As Decimal
    Dim S_Total As Decimal
    Dim D_Total As Decimal
    Dim Total As Decimal
    Dim T_Afecto As Decimal
    Dim T_Inafecto As Decimal
    Dim Impuesto As Decimal
    Dim IGV_Adelantado As Decimal
    Dim Imp_Adelantado As Decimal
    Dim IGV As Decimal

    Dim puntos_consumidos As Decimal
    Dim descuento_tarjeta As Decimal
    Dim porc_descuento_adicional As Decimal
    Dim descuento_campania_detalle As Decimal

    Dim porcentaje_puntos As Decimal
    Dim porcentaje_dscto_preferencial As Decimal


    'Puntos de Cierto Cliente

    Dim fecha_emision As Date
    Dim fecha_caducidad As Date

    '---------------------------------
    'Descuentos por LISTA DE PRECIOS

    '----------- DESCUENTOS PREFERENCIALES ----------------



    Dim TBPromocionesCruzadas As DataTable
    Dim TBPromocionesCruzadasClientes As DataTable

    ''' <summary>
    ''' These auto-implemented public properties let a caller set the points settings and the
    ''' promotion, voucher and payment tables before the form uses them.
    ''' </summary>
    Public Property vale_prom_id As Integer
    Public Property IdModulo As Integer
    Public Property vale_prom_activo As Boolean
    Dim TBExcepcionDescuentos As DataTable
    Public Property BEParametrosPuntos As ParametrosPuntos_BE
    Public Property TBFormaPagoVenta As DataTable
    Public Property TBPuntosSucursales As DataTable
    Public Property TBPromociones As DataTable
    Public Property TBTarjeta As DataTable
    Public Property TBLiquidaciones As DataTable
    Public Property codigo_marca_sucursal As Integer
    Public Property TBValesAutomaticos As DataTable
    Public Property TBValesXAplicar As DataTable
    Public Property TBValesXAplicarCategoria As DataTable
    Public Property TBValesXAplicarTemporada As DataTable

    Dim total_vale As Decimal

    Dim SPago As Decimal

    Dim SCambio As Decimal
    ''' <summary>
    ''' These amounts all start at zero.
    ''' </summary>
    Dim P_Efectivo As Decimal
    Dim P_NC As Decimal
    Dim P_Gift As Decimal
    Dim P_TC As Decimal
    Dim P_Cheque As Decimal
    Dim P_Personal As Decimal
    Dim P_Vale As Decimal

    ''' <summary>
    ''' Any member access on this field before it is assigned throws a NullReferenceException.
    ''' </summary>
    Dim BESerie As Documento_Serie_BE
    Dim ValidaImpresion As Boolean


    ''' <summary>
    ''' Because it is public, a caller can supply or read this table from outside the form.
    ''' </summary>
    Public Property TBAnalizadoHD As DataTable

End Class
