' Holds the state and event wiring of a DevExpress XtraForm used to edit a reception document.
' Form-level fields keep business entity instances, four decimal amounts, three DataTables and
' several identifiers, and every routine of the class can read and change them while the form is
' open. Control enters through the Load event and through button and bar item clicks. Each handler
' passes straight to one parameterless routine such as Inicio, Grabar, Procesar or Extornar. The
' constructor has to run InitializeComponent first, because the Handles clauses only take effect
' once the WithEvents control fields are assigned.
Imports Utilitarios.Proceso
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Reportes.Win


Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Data.SqlClient
Imports System.Math
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports Mantenimientos.Win.Tran_Configuracion_Cuentas_Edit
Imports TelviZo.DataAccess

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Documento_Recepcion_Compra_Edit

#Region "Variables"

    Inherits DevExpress.XtraEditors.XtraForm
    'Define las clases para el uso de instancias.
    Private BE As Documento_Recepcion_BE = New Documento_Recepcion_BE
    ''' <summary>
    ''' The entity instances are created when the form is constructed, so they are never Nothing.
    ''' They live as long as the form, which means values written into them by one routine are still
    ''' there for the next routine that runs.
    ''' </summary>
    Private BE_Prov As Provision_BE = New Provision_BE
    Private BE_Vou As Voucher_BE = New Voucher_BE

    ''' <summary>
    ''' These Decimal fields start at 0D. Decimal does exact base-10 arithmetic, so 0.10 + 0.20
    ''' gives exactly 0.30, where Double would give 0.30000000000000004. Sums and comparisons of
    ''' these amounts therefore carry no binary rounding error.
    ''' </summary>
    Private Afecto As Decimal
    Private Inafecto As Decimal
    Private Impuesto As Decimal
    Private Fondo_Garantia As Decimal

    ''' <summary>
    ''' These Integer fields start at 0 and Codigo starts as Nothing. A routine that reads one of
    ''' them before any assignment gets those defaults rather than an error.
    ''' </summary>
    Private IdAuditoria As Integer
    Private IdProvision As Integer
    Private IdVoucher As Integer
    Private Codigo As String
    ''' <summary>
    ''' At class level Dim declares a Private field, just like the lines above. The three tables are
    ''' created empty, with no columns, at construction. Code can bind or fill them without first
    ''' checking for Nothing, but a row lookup before they are filled finds nothing.
    ''' </summary>
    Dim TB As New DataTable
    Dim TB_Det As New DataTable
    Dim TB_Detraccion As New DataTable

    ''' <summary>
    ''' This is the backing field of Id_Registro. It is 0 until a caller sets the property.
    ''' </summary>
    Private _Id_Registro As Integer

    ''' <summary>
    ''' This is the backing field of Codigo_Programacion. It is 0 unless a caller assigns a value.
    ''' </summary>
    Private _Codigo_Programacion As Integer

    ''' <summary>
    ''' This starts as False, because Boolean fields default to False.
    ''' </summary>
    Private _Flag_Reenviar As Boolean

#End Region

    ''' <summary>
    ''' InitializeComponent builds the controls and assigns the WithEvents fields. That assignment
    ''' is what attaches the Handles clauses below, so no click or Load handler can fire before it
    ''' has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' A disposing value of True means the call came through Dispose(). Only then are the
        ' designer's components released. On the finalizer path (False), managed objects are left
        ' alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is disposed on both paths, so the form's own handle and child controls
        ' are always released.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Designer-managed controls follow. Declaring them WithEvents is what lets the Private Sub ...
    ''' Handles clauses further down subscribe to their events.
    ''' </summary>
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents cbTipoDoc As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents txtNumero As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemMarqueeProgressBar3 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbMoneda As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents deFechaRecepcion As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaEmision As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' busProveedor, busDocumento and busProyecto share the UC_Buscador_Nuevo control type. Any
    ''' change to that type's events affects all three fields.
    ''' </summary>
    Friend WithEvents busProveedor As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioUnitario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents busDocumento As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents chCalculoManual As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtImpuesto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAfecto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtInafecto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtValorVenta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNumeroDocumento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSerieDocumento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaVencimiento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbFormaPago As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFondoGarantia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDetraccion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chFondoGarantia As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtPorcFondoGarantia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPorcDetraccion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbDetraccion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chDetraccion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRechazar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnProcesar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExtornar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReEnviar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnProveedor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents busProyecto As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents lbProyecto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnVerAsiento As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents cbMes As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents spAnio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lbPeriodo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNetoPagar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbIGV As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnAgregar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbDetraccion As DevExpress.XtraEditors.LookUpEdit

    ''' <summary>
    ''' The property wraps _Codigo_Programacion with no validation, so any Integer, including zero
    ''' or a negative number, is accepted.
    ''' </summary>
    Public Property Codigo_Programacion As Integer
        Get
            Return _Codigo_Programacion
        End Get
        Set(value As Integer)
            _Codigo_Programacion = value
        End Set
    End Property
    ''' <summary>
    ''' The property wraps _Id_Registro directly. Load runs Inicio, so a caller that wants Inicio to
    ''' see a value here must set it before the form is first shown.
    ''' </summary>
    Public Property Id_Registro As Integer
        Get
            Return _Id_Registro
        End Get
        Set(value As Integer)
            _Id_Registro = value
        End Set
    End Property

    ''' <summary>
    ''' Load fires once, before the form is first displayed. All setup therefore happens in Inicio
    ''' on that single pass, not on later activations.
    ''' </summary>
    Private Sub Tran_Documento_Recepcion_Compra_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    ''' <summary>
    ''' Both sender and the event args are ignored here. Grabar works entirely from the controls and
    ''' form-level fields, so it behaves the same however the click is raised.
    ''' </summary>
    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' Simple buttons raise Click with plain EventArgs, while the bar items raise ItemClick. Each
    ''' handler does nothing beyond passing control to its routine.
    ''' </summary>
    Private Sub btnProcesar_Click(sender As Object, e As EventArgs) Handles btnProcesar.Click
        Procesar()
    End Sub

    Private Sub btnRechazar_Click(sender As Object, e As EventArgs) Handles btnRechazar.Click
        Rechazar()
    End Sub

    Private Sub btnExtornar_Click(sender As Object, e As EventArgs) Handles btnExtornar.Click
        Extornar()
    End Sub

    Private Sub btnReEnviar_Click(sender As Object, e As EventArgs) Handles btnReEnviar.Click
        ReEnviar()
    End Sub

    Private Sub btnProveedor_Click(sender As Object, e As EventArgs) Handles btnProveedor.Click
        Proveedor()
    End Sub

    ''' <summary>
    ''' Printing and viewing the accounting entry are reached only through bar items, and each
    ''' handler passes straight to its own routine.
    ''' </summary>
    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    Private Sub btnVerAsiento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerAsiento.ItemClick
        Ver_Asiento()
    End Sub

    ''' <summary>
    ''' btnSalir and cmdSalir both close the form in the same way. Close raises FormClosing first,
    ''' so a cancelling handler there would stop either exit.
    ''' </summary>
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' This button does the same as btnSalir. When the form was opened with ShowDialog, Close only
    ''' hides it and the caller has to dispose it. Otherwise Close also disposes it.
    ''' </summary>
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
End Class
