' Declares a DevExpress XtraForm holding controls and instance fields. The controls are a toolbar
' with three large bar buttons, two grids, a tab control with three pages, six toggle check
' buttons, and text, date and lookup editors. The fields hold decimal amounts, integer references,
' strings, a date and two data tables. The constructor calls InitializeComponent, and Dispose
' releases the components container before handing off to the base form. Every field is
' per-instance, so each open form keeps its own amounts and tables.
Imports DevExpress
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Popup
Imports DevExpress.Utils
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PedidoCobranza
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events. The BarManager, its bars and
    ''' the four dock controls work as a set, with bars docking into the dock controls along the
    ''' form's edges.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnGuardar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents gcTarjetas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTarjeta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lb_moneda_mn As DevExpress.XtraEditors.LabelControl
    Friend WithEvents d_cambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents s_pago As DevExpress.XtraEditors.TextEdit
    Friend WithEvents d_recibir As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents s_recibir As DevExpress.XtraEditors.TextEdit
    Friend WithEvents d_pago As DevExpress.XtraEditors.TextEdit
    Friend WithEvents s_cambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lb_moneda_me As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcCobranza As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvCobranza As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' Repository check editors are in-place editors that grid columns can reference. Declaring
    ''' them does not by itself attach them to any column.
    ''' </summary>
    Friend WithEvents chkEstado As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chkFlag As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabTarjetas As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabNotaCredito As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' A CheckButton keeps a pressed state, so each of these six buttons can show an on/off
    ''' selection rather than only a one-shot click.
    ''' </summary>
    Friend WithEvents btnChekes As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnGiftCard As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnNotaCredito As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnTarjetaCredito As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnEfectivoDolares As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnEfectivoSoles As DevExpress.XtraEditors.CheckButton
    Friend WithEvents lbTarjeta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFormaPago As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEliminaPago As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tabCheque As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaCobranzaCheque As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaEmisionCheque As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtNumeroCheque As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBanco As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImporteNC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Typed as the project's own UC_Buscador_Nuevo control.
    ''' </summary>
    Friend WithEvents busDocRef As UC_Buscador_Nuevo
    Friend WithEvents cbMonedaCheque As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Fields declared with Dim at class level are Private. BE is typed Object, so any member
    ''' access on it is late-bound and fails only at run time if the object lacks that member.
    ''' </summary>
    Dim BE As Object
    ''' <summary>
    ''' Created empty when the form is constructed, so it is never Nothing, though it has no columns
    ''' until code adds them.
    ''' </summary>
    Dim TBTarjetas As New DataTable
    ''' <summary>
    ''' Each form instance creates its own FormaPagoComercial_BL object as part of construction,
    ''' before the constructor body runs.
    ''' </summary>
    Dim BL As New TelviZo.BusinessLogic.FormaPagoComercial_BL

    ''' <summary>
    ''' These string fields start as Nothing until assigned.
    ''' </summary>
    Dim Flag_Origen_NC As String
    Dim Origen_NC As String
    Dim Flag_DocManual_NC As String
    Dim Documento_NC As String
    Dim Gift_Card As String

    Dim Codigo_Forma_PagoVenta As String
    Dim Forma_PagoVenta As String
    Dim Forma_PagoVenta_Abreviado As String
    ''' <summary>
    ''' Decimal fields start at 0. For example, P_NC, P_Gift and P_TC left unassigned add up to 0.
    ''' </summary>
    Dim DPago As Decimal
    Dim DCambio As Decimal
    Dim SRecibir As Decimal
    Dim DRecibir As Decimal
    Dim P_NC As Decimal
    Dim P_Gift As Decimal
    Dim P_TC As Decimal
    Dim P_Cheque As Decimal
    Dim P_Personal As Decimal
    Dim P_Vale As Decimal
    Dim Saldo_NC As Decimal

    ''' <summary>
    ''' Integer fields start at 0, and Fecha_NC starts at Date.MinValue until set.
    ''' </summary>
    Dim Numero_Serie As Integer
    Dim Numero_Documento As Integer
    Dim Codigo_Movimiento_Caja_Ref As Integer
    Dim Codigo_Transaccion_Ref As Integer
    Dim Tarjeta_Cuotas As Integer
    Dim Fecha_NC As Date

    ''' <summary>
    ''' Private fields hold an id, codes, totals in two currencies and a flag. _preImpreso starts as
    ''' False.
    ''' </summary>
    Private _id As Integer
    Private _Codigo_Auxiliar As Integer
    Private _Personal_Codigo As Integer
    Private _S_Total As Decimal
    Private _D_Total As Decimal
    Private _P_Efectivo As Decimal
    Private _SPago As Decimal
    Private _SCambio As Decimal
    Private _preImpreso As Boolean
    ''' <summary>
    ''' Public, so a caller can assign this table from outside. Unlike TBTarjetas, it stays Nothing
    ''' until assigned.
    ''' </summary>
    Public TBMonedas As DataTable

    ''' <summary>
    ''' Calls InitializeComponent, which in designer-generated forms creates the controls assigned
    ''' to the WithEvents fields. Until it runs, those fields are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True when reached through Dispose() rather than finalization. The Nothing
        ' check covers forms whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whichever branch was taken, so the base form always releases its own handle and
        ' child controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
