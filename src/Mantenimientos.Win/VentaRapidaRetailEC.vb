' Declares part of a designer-generated DevExpress XtraForm class. It holds bar, docking and
' grid-column controls declared WithEvents, plus private state that the rest of the class shares:
' lists and tables of promotion entities, customer text fields, integer codes, dates and Decimal
' amounts.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports SPM.Win.Controles

Imports Newtonsoft.Json
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports Mantenimientos.Win.cIniArray


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class bind to these controls, and assigning
    ''' a new instance moves those handlers to it.
    ''' </summary>
    Public WithEvents btnVtaPersonal As DevExpress.XtraBars.BarButtonItem
    Public WithEvents BarAndDockingController2 As DevExpress.XtraBars.BarAndDockingController
    Public WithEvents hideContainerLeft As DevExpress.XtraBars.Docking.AutoHideContainer
    Public WithEvents btnDetalleDescuentoCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' These lists are never created here, so they stay Nothing until another member assigns them.
    ''' </summary>
    Private PromocionesActivas As List(Of MotorPromociones_BE)
    Private PromocionesOnomastico As List(Of MotorPromociones_BE)

    Private CantidadTickes As List(Of MotorPromociones_BE)

    Private Tabla1 As DataSet
    Private Flag_Dinero_Sep As Boolean
    Private flagPreImpreso As Boolean
    ''' <summary>
    ''' Unassigned Date fields hold Date.MinValue, which is 1/1/0001.
    ''' </summary>
    Private Fecha_Recojo_Sep, Fecha_DocManual As Date
    Private Aux_Codigo, Vend_Codigo, Personal_Codigo, Codigo_Movimiento_Sep, idtarjeta, nro_movimientos As Integer
    Private idmotivo_vale, IdMotivo_Manual As Integer
    Private Aux_Desc, Aux_Identidad, Aux_Tipo_Identidad_SUNAT, Aux_Tipo_Identidad As String
    Private Aux_Telefono, Aux_Direccion, Aux_EMail, Vend_Desc, Codigo_Documento, Documento_Manual As String
    Private Flag_Dscto_Precio, credencial, flag_dscto_primera_compra As String
    Private descripcionMotivo As String
    ''' <summary>
    ''' A class-level Dim is Private, the same as the Private fields around it.
    ''' </summary>
    Dim codigo_amarre As String
    ''' <summary>
    ''' Decimal keeps base-ten fractions exact, so 0.1D + 0.2D equals 0.3D, and each field starts at
    ''' 0.
    ''' </summary>
    Private S_Total_Prendas_Vestir, S_Total_Prendas_Vestir2, S_Total, D_Total, Total, T_Afecto, T_Inafecto As Decimal
    Private Impuesto, IGV_Adelantado, Imp_Adelantado As Decimal
    Private IGV As Decimal
    Private puntos_consumidos As Decimal
    Private descuento_tarjeta As Decimal
    Private porc_descuento_adicional, descuento_campania_detalle As Decimal
    Private porcentaje_puntos As Decimal
    Dim porcentaje_dscto_preferencial As Decimal
    Dim SPago, SCambio As Decimal
    Dim P_Efectivo, P_NC, P_Gift, P_TC, P_Cheque, P_Personal, P_Vale, Importe_Residuo As Decimal
    Private BESerie As Documento_Serie_BE
    Private ValidaImpresion As Boolean
    Private fecha_emision, fecha_caducidad As Date
    Private total_vale As Decimal
    ''' <summary>
    ''' Like the lists, these tables are Nothing until assigned.
    ''' </summary>
    Private TBPromocionesCruzadas As DataTable
    Private TBPromocionesCruzadasClientes As DataTable


    Private TBExcepcionDescuentos As DataTable


    ''' <summary>
    ''' Image implements IDisposable.
    ''' </summary>
    Dim logoDonacion As System.Drawing.Image

    ''' <summary>
    ''' Graphics also implements IDisposable.
    ''' </summary>
    Public gfx As Graphics
End Class
