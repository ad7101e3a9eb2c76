' Declares a DevExpress XtraForm partial class. It holds the disposal of its component container,
' the WithEvents bar buttons, check buttons, grid columns and label, and fields for payment
' amounts, document numbers and data tables. The constructor only calls InitializeComponent, which
' must run before any handler uses the control fields.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios
Imports Reportes.Win
Imports System.Drawing.Imaging
Imports DevExpress.XtraEditors
Imports System.Speech.Synthesis
Imports DevExpress.XtraEditors.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VentaRapidaRetailFormaPago
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing is checked so that contained components are released only on an explicit
        ' Dispose call and not during finalization. The null check covers a form that has no
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs whether or not the container existed, so the form's own controls and
        ' handle are always released.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, handlers declared with Handles attach to whatever
    ''' instance is assigned, and they rebind automatically if a field is reassigned.
    ''' </summary>
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnChekes As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVtaPersonal As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnVale As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btmImpresionPreliminar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents btnConcesionario As DevExpress.XtraEditors.CheckButton
    Friend WithEvents lblAlertaNC As LabelControl
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' These three fields are created with New during construction, so members reading them get an
    ''' object rather than Nothing unless they are reassigned.
    ''' </summary>
    Private BE As New DocumentoVenta_BE
    Private BE_Central As New DocumentoVenta_BE
    Private BEGiftCard As New Gift_Card_Sede_Central_BE
    Private Flag_Origen_NC As String
    Private Origen_NC As String
    Private Flag_DocManual_NC As String
    Private Documento_NC As String
    Private Gift_Card As String
    Private Codigo_Forma_PagoVenta As String
    Private Forma_PagoVenta As String
    Private Forma_PagoVenta_Abreviado As String
    Private Codigo_AP As String
    ''' <summary>
    ''' Decimal fields start at zero, so any sum or comparison over them is defined before they are
    ''' assigned.
    ''' </summary>
    Private DPago As Decimal
    Private DCambio As Decimal
    Private SRecibir As Decimal
    Private DRecibir As Decimal
    Private P_NC As Decimal
    Private P_Gift As Decimal
    Private P_TC As Decimal
    Private P_Cheque As Decimal
    Private P_Personal As Decimal
    Private P_Vale As Decimal
    Private Saldo_NC As Decimal
    Private Numero_Serie As Integer
    Private Numero_Documento As Integer
    Private codigo_documento As Integer
    Private Codigo_Movimiento_Caja_Ref As Integer
    Private Codigo_Transaccion_Ref As Integer
    Private Tarjeta_Cuotas As Integer

    Private BEVale As New ValesConsumo_BE
    ''' <summary>
    ''' A Dim at class level is Private, just like the surrounding fields.
    ''' </summary>
    Dim total_vale As Decimal
    Private Fecha_NC As Date

    Private _Codigo_Auxiliar As Integer
    Private _Personal_Codigo As Integer
    Private _S_Total As Decimal
    Private _D_Total As Decimal
    Private _P_Efectivo As Decimal
    Private _SPago As Decimal
    Private _SCambio As Decimal
    Private _Tabla_FPV As DataTable
    Private _Cambiar_FPV As Boolean
    Private _Flag_Venta_Rapida As Boolean
    Private _Tipo_Cambio As Decimal
    Private _Flag_Separacion As Boolean
    Private _preImpreso As Boolean
    Public Property guardar_cambio As Boolean


    ''' <summary>
    ''' Until a caller assigns these auto-implemented properties, the tables are Nothing, the
    ''' strings are Nothing, the Booleans are False and idPersona is 0.
    ''' </summary>
    Public Property TBFormaPagoVenta As DataTable
    Public Property TBTarjeta As DataTable
    Public Property flag_pagaCon As String
    Public Property idPersona As Integer
    Public Property Estado_Caja As Boolean
    Public Property esNotaCredito As Boolean
    Dim solicitaAP As String

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
