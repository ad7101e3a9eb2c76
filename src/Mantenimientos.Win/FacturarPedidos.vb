' Holds the state of a DevExpress form: empty DataTables, decimal totals, and business-logic and
' entity objects created with the form. The constructor calls InitializeComponent, and Dispose
' releases the designer's component container before the base form.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository
Imports System.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FacturarPedidos
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each DataTable starts empty with no columns, and nothing in this part of the class fills
    ''' them.
    ''' </summary>
    Private TB As New DataTable
    Private TBDet As New DataTable
    Private TBMotivos As New DataTable
    Private TBMonedas As New DataTable
    Private Tabla_FPV As New DataTable
    Private TB_Serie As New DataTable
    Private TBFormaPago As New DataTable
    Private TBFormaPagoVenta As New DataTable
    Private TBSeries As New DataTable
    Private TBDocumento As New DataTable
    Private TBPercepciones As New DataTable
    ''' <summary>
    ''' Decimal keeps sums of base-ten amounts exact where Double would round. Each of these fields
    ''' starts at zero.
    ''' </summary>
    Private total As Decimal
    Private subtotal As Decimal
    Private impuesto As Decimal
    Private total_descuento As Decimal
    Private descuento_global As Decimal
    Private total_inafecto As Decimal
    Private descuento_importe As Decimal
    Private msg_error As String
    Private IGV As Decimal
    Private numero_actual As Decimal
    ''' <summary>
    ''' This field has no New, so it stays Nothing until assigned, unlike the objects below.
    ''' </summary>
    Private BECanalCliente As Persona_BE.ClienteCanalVenta
    Private BL As New Pedidos_BL
    Private BLFormaPagoComercial As New FormaPagoComercial_BL
    Private init As Boolean = False
    Private BE_Kardex As New Kardex_BE
    Private BE As New Documento_Transaccion_BE
    Private BE_Vou As New Voucher_BE
    Private base_percepcion As Decimal
    Private BEmovimiento As New List(Of Documento_Transaccion_BE.MovimientoBE)
    Private flag_agente_percepcion As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check skips a container that was never created, and only an explicit Dispose call
        ' frees it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
