' Declares an editing form for a document-type record, with a toolbar holding save and exit
' buttons, text fields for description, abbreviation and tax code, a set of flag check boxes and a
' radio group. It also holds a validation provider and an alert control. Alongside the controls it
' keeps per-form state: a Documento_BE instance, an audit integer and a record identifier that
' callers read and write through Id_Registro. The constructor builds the controls before anything
' else, and Dispose frees the component container before the base form cleans up.
Imports System
Imports System.ComponentModel

Imports DevExpress.Utils
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository

Imports System.Windows.Forms

Imports Utilitarios
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Man_Documento_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose call (disposing True) and only if
        ' it was created, since components stays Nothing when no component needed it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own resources are freed even when
        ' components is Nothing or disposing is False.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The bar manager owns Bar1 and Bar3 and lays them out through the four barDockControl areas
    ''' declared below it.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents lbFPV As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents txtAbrev As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDesc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents chEstado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chSerie As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rgDH As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chCredito As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chVenta As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chAlmacen As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chNotaCredito As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chRPH As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chOS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chPercepcion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chCotizacion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chPOS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chOPago As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chPagoAdelantado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chRetencion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chCompra As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chLetraCobrar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chLetra As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chGasto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chIGV As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtCodTributario As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' A new Documento_BE is created with each form instance, so state held in it is not shared
    ''' between open forms.
    ''' </summary>
    Dim BE As New Documento_BE
    ''' <summary>
    ''' Stays at the Integer default of 0 until something assigns it.
    ''' </summary>
    Dim IdAuditoria As Integer
    Dim _Id_Registro As String

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field is Nothing until
    ''' it does.
    ''' </summary>
    Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub
    ''' <summary>
    ''' Plain pass-through to _Id_Registro with no checks: it returns Nothing until set, and any
    ''' string, including an empty one, is stored as given.
    ''' </summary>
    Public Property Id_Registro As String
        Get
            Return _Id_Registro
        End Get
        Set(value As String)
            _Id_Registro = value
        End Set
    End Property
End Class
