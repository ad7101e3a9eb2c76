' Declares an editing form built on the DevExpress XtraForm. It has a toolbar with save and exit
' buttons, lookup and search controls, text editors and two date editors, each paired with a
' label. The form keeps an entity instance and a set of private values, some of which are exposed
' as public properties. The constructor builds the controls through InitializeComponent, and
' Dispose releases the components container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Man_SRI_Autorizacion_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods elsewhere in the partial class attach to these controls
    ''' through Handles clauses. If a control is reassigned, its handlers move to the new instance.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    ''' <summary>
    ''' busDocumento and cboSucursal use the project's own UC_Buscador_Nuevo control instead of a
    ''' DevExpress editor, so their behaviour comes from that control's code.
    ''' </summary>
    Friend WithEvents busDocumento As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbTipoDoc As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtNroDoc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEstablecimiento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPuntoEmision As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDesde As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtHasta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaEmision As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaCaducidad As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAutorizacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtReferencia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbReferencia As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbPlantilla As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lbPlantilla As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboSucursal As Mantenimientos.Win.UC_Buscador_Nuevo

    ''' <summary>
    ''' The field initializer creates this instance once for each form object, and it does so before
    ''' the constructor body runs.
    ''' </summary>
    Private BE As New TelviZo.BusinessEntities.SRI_Autorizacion_BE
    ''' <summary>
    ''' IdAuditoria, _Establecimiento, _Punto_Emision and _Numero have no public property in this
    ''' declaration. Only code inside the class can set them, and as Integers they start at 0.
    ''' </summary>
    Private IdAuditoria As Integer
    Private _Codigo_Documento As String
    Private _Tipo_Identidad As String
    Private _Numero_Identidad As String
    Private _Id_Registro As String
    Private _Establecimiento As Integer
    Private _Punto_Emision As Integer
    Private _Numero As Integer
    Private _Flag_Empresa As Boolean

    ''' <summary>
    ''' InitializeComponent must run first because every control field stays Nothing until it
    ''' creates and places the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the form holds no container-tracked component, so the check
        ' prevents a null reference. The base Dispose still runs in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' These properties store and return their backing fields with no checks. Nothing and empty
    ''' strings pass through unchanged, and each string property starts as Nothing.
    ''' </summary>
    Public Property Codigo_Documento As String
        Get
            Return _Codigo_Documento
        End Get
        Set(value As String)
            _Codigo_Documento = value
        End Set
    End Property
    ''' <summary>
    ''' Flag_Empresa is a Boolean, so it reads False until something sets it.
    ''' </summary>
    Public Property Flag_Empresa As Boolean
        Get
            Return _Flag_Empresa
        End Get
        Set(value As Boolean)
            _Flag_Empresa = value
        End Set
    End Property
    Public Property Id_Registro As String
        Get
            Return _Id_Registro
        End Get
        Set(value As String)
            _Id_Registro = value
        End Set
    End Property
    Public Property Numero_Identidad As String
        Get
            Return _Numero_Identidad
        End Get
        Set(value As String)
            _Numero_Identidad = value
        End Set
    End Property
    Public Property Tipo_Identidad As String
        Get
            Return _Tipo_Identidad
        End Get
        Set(value As String)
            _Tipo_Identidad = value
        End Set
    End Property
End Class
